<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetConfig
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PerPCclientSaveChk = New System.Windows.Forms.CheckBox
        Me.CaseSensitiveChk = New System.Windows.Forms.CheckBox
        Me.LoadGenSVLFChk = New System.Windows.Forms.CheckBox
        Me.ApplyConfigBtn = New System.Windows.Forms.Button
        Me.PublickSaveGameChk = New System.Windows.Forms.CheckBox
        Me.logoutdelay = New System.Windows.Forms.NumericUpDown
        Me.DelayButtons = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ThemesBtn = New System.Windows.Forms.Button
        Me.ActivityNotifChk = New System.Windows.Forms.CheckBox
        Me.MessageImgBoxChk = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.CommonSettings = New System.Windows.Forms.TabPage
        Me.ShowAnnoucementChk = New System.Windows.Forms.CheckBox
        Me.ShowGameMenuChk = New System.Windows.Forms.CheckBox
        Me.SetDirectPlayChk = New System.Windows.Forms.CheckBox
        Me.AutoLogOffShutdownChk = New System.Windows.Forms.CheckBox
        Me.AutoLogOffShutdownPn = New System.Windows.Forms.Panel
        Me.IdleMinutesNum = New System.Windows.Forms.NumericUpDown
        Me.AutoLogShutdownCmb = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.PerPCWallpaperChk = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.LandscapeRdb = New System.Windows.Forms.RadioButton
        Me.PortraitRdb = New System.Windows.Forms.RadioButton
        Me.ChangeableCoverChk = New System.Windows.Forms.CheckBox
        Me.LockScreenChk = New System.Windows.Forms.CheckBox
        Me.LockScreenPan = New System.Windows.Forms.Panel
        Me.ScrsaverChkBx = New System.Windows.Forms.CheckBox
        Me.IdleMinutesNum2 = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.DefaultWPRad = New System.Windows.Forms.RadioButton
        Me.PerPCWPRad = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.WPopacityNum = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.WallPaperTimeNum = New System.Windows.Forms.NumericUpDown
        Me.StratchWPChk = New System.Windows.Forms.CheckBox
        Me.ShowPCNameChk = New System.Windows.Forms.CheckBox
        Me.AutoWallpaperChk = New System.Windows.Forms.CheckBox
        Me.soundswitchChk = New System.Windows.Forms.CheckBox
        Me.PlayerPointSystem = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.PointSystemChk = New System.Windows.Forms.CheckBox
        Me.ResetPlayersPn = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.ResetAccBtn = New System.Windows.Forms.Button
        Me.SystemPointsPan1 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.EnableSpinChargingChk = New System.Windows.Forms.CheckBox
        Me.DailySpinMaxChargeNum = New System.Windows.Forms.NumericUpDown
        Me.DailySpinChk = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.PlyrSendReqCmb = New System.Windows.Forms.ComboBox
        Me.PlayerSendChk = New System.Windows.Forms.CheckBox
        Me.ShowLevelsBtn = New System.Windows.Forms.Button
        Me.ShowRanksBtn = New System.Windows.Forms.Button
        Me.AutoUpdateTimeChk = New System.Windows.Forms.CheckBox
        Me.ReferralChk = New System.Windows.Forms.CheckBox
        Me.ChestRewardsChk = New System.Windows.Forms.CheckBox
        Me.EnableRankDownChk = New System.Windows.Forms.CheckBox
        Me.RankPointsEnabledChk = New System.Windows.Forms.CheckBox
        Me.LevelHardProgressChk = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ProgressBarTimeLimitNum = New System.Windows.Forms.NumericUpDown
        Me.PointsPerCompleteCmb = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ToolsTab = New System.Windows.Forms.TabPage
        Me.CheckMACBtn = New System.Windows.Forms.Button
        Me.AppBlockerBtn = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.CheckMD5 = New System.Windows.Forms.Button
        Me.CandidateTextBox = New System.Windows.Forms.TextBox
        CType(Me.logoutdelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.CommonSettings.SuspendLayout()
        Me.AutoLogOffShutdownPn.SuspendLayout()
        CType(Me.IdleMinutesNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PerPCWallpaperChk.SuspendLayout()
        Me.LockScreenPan.SuspendLayout()
        CType(Me.IdleMinutesNum2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WPopacityNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WallPaperTimeNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlayerPointSystem.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ResetPlayersPn.SuspendLayout()
        Me.SystemPointsPan1.SuspendLayout()
        CType(Me.DailySpinMaxChargeNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarTimeLimitNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolsTab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PerPCclientSaveChk
        '
        Me.PerPCclientSaveChk.AutoSize = True
        Me.PerPCclientSaveChk.Location = New System.Drawing.Point(10, 33)
        Me.PerPCclientSaveChk.Name = "PerPCclientSaveChk"
        Me.PerPCclientSaveChk.Size = New System.Drawing.Size(194, 17)
        Me.PerPCclientSaveChk.TabIndex = 8
        Me.PerPCclientSaveChk.Text = "Per PC SaveGame (If not logged-in)"
        Me.PerPCclientSaveChk.UseVisualStyleBackColor = True
        '
        'CaseSensitiveChk
        '
        Me.CaseSensitiveChk.AutoSize = True
        Me.CaseSensitiveChk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaseSensitiveChk.Location = New System.Drawing.Point(10, 10)
        Me.CaseSensitiveChk.Name = "CaseSensitiveChk"
        Me.CaseSensitiveChk.Size = New System.Drawing.Size(218, 17)
        Me.CaseSensitiveChk.TabIndex = 5
        Me.CaseSensitiveChk.Text = "Case Sensitive Username And Password"
        Me.CaseSensitiveChk.UseVisualStyleBackColor = True
        '
        'LoadGenSVLFChk
        '
        Me.LoadGenSVLFChk.AutoSize = True
        Me.LoadGenSVLFChk.Location = New System.Drawing.Point(10, 79)
        Me.LoadGenSVLFChk.Name = "LoadGenSVLFChk"
        Me.LoadGenSVLFChk.Size = New System.Drawing.Size(230, 17)
        Me.LoadGenSVLFChk.TabIndex = 9
        Me.LoadGenSVLFChk.Text = "Load General Save Folder Links on Startup"
        Me.LoadGenSVLFChk.UseVisualStyleBackColor = True
        '
        'ApplyConfigBtn
        '
        Me.ApplyConfigBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ApplyConfigBtn.Location = New System.Drawing.Point(253, 354)
        Me.ApplyConfigBtn.Name = "ApplyConfigBtn"
        Me.ApplyConfigBtn.Size = New System.Drawing.Size(94, 34)
        Me.ApplyConfigBtn.TabIndex = 10
        Me.ApplyConfigBtn.Text = "Apply"
        Me.ApplyConfigBtn.UseVisualStyleBackColor = True
        '
        'PublickSaveGameChk
        '
        Me.PublickSaveGameChk.AutoSize = True
        Me.PublickSaveGameChk.Location = New System.Drawing.Point(10, 56)
        Me.PublickSaveGameChk.Name = "PublickSaveGameChk"
        Me.PublickSaveGameChk.Size = New System.Drawing.Size(233, 17)
        Me.PublickSaveGameChk.TabIndex = 11
        Me.PublickSaveGameChk.Text = "Public Account SaveGame (If not logged-in)"
        Me.PublickSaveGameChk.UseVisualStyleBackColor = True
        '
        'logoutdelay
        '
        Me.logoutdelay.Enabled = False
        Me.logoutdelay.Location = New System.Drawing.Point(182, 146)
        Me.logoutdelay.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.logoutdelay.Name = "logoutdelay"
        Me.logoutdelay.Size = New System.Drawing.Size(37, 20)
        Me.logoutdelay.TabIndex = 13
        Me.logoutdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.logoutdelay.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'DelayButtons
        '
        Me.DelayButtons.AutoSize = True
        Me.DelayButtons.Location = New System.Drawing.Point(10, 148)
        Me.DelayButtons.Name = "DelayButtons"
        Me.DelayButtons.Size = New System.Drawing.Size(170, 17)
        Me.DelayButtons.TabIndex = 14
        Me.DelayButtons.Text = "Logout and Close button delay"
        Me.DelayButtons.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(222, 150)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "seconds"
        '
        'ThemesBtn
        '
        Me.ThemesBtn.BackColor = System.Drawing.Color.White
        Me.ThemesBtn.Location = New System.Drawing.Point(165, 194)
        Me.ThemesBtn.Name = "ThemesBtn"
        Me.ThemesBtn.Size = New System.Drawing.Size(162, 39)
        Me.ThemesBtn.TabIndex = 19
        Me.ThemesBtn.Text = "Themes Skins and Buttons"
        Me.ThemesBtn.UseVisualStyleBackColor = False
        '
        'ActivityNotifChk
        '
        Me.ActivityNotifChk.AutoSize = True
        Me.ActivityNotifChk.Location = New System.Drawing.Point(10, 102)
        Me.ActivityNotifChk.Name = "ActivityNotifChk"
        Me.ActivityNotifChk.Size = New System.Drawing.Size(146, 17)
        Me.ActivityNotifChk.TabIndex = 14
        Me.ActivityNotifChk.Text = "Show Activity Notification"
        Me.ActivityNotifChk.UseVisualStyleBackColor = True
        '
        'MessageImgBoxChk
        '
        Me.MessageImgBoxChk.AutoSize = True
        Me.MessageImgBoxChk.Location = New System.Drawing.Point(13, 214)
        Me.MessageImgBoxChk.Name = "MessageImgBoxChk"
        Me.MessageImgBoxChk.Size = New System.Drawing.Size(129, 17)
        Me.MessageImgBoxChk.TabIndex = 14
        Me.MessageImgBoxChk.Text = "Themed MessageBox"
        Me.MessageImgBoxChk.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.CommonSettings)
        Me.TabControl1.Controls.Add(Me.PerPCWallpaperChk)
        Me.TabControl1.Controls.Add(Me.PlayerPointSystem)
        Me.TabControl1.Controls.Add(Me.ToolsTab)
        Me.TabControl1.Location = New System.Drawing.Point(5, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(343, 343)
        Me.TabControl1.TabIndex = 20
        '
        'CommonSettings
        '
        Me.CommonSettings.Controls.Add(Me.ShowAnnoucementChk)
        Me.CommonSettings.Controls.Add(Me.ShowGameMenuChk)
        Me.CommonSettings.Controls.Add(Me.SetDirectPlayChk)
        Me.CommonSettings.Controls.Add(Me.Label1)
        Me.CommonSettings.Controls.Add(Me.ActivityNotifChk)
        Me.CommonSettings.Controls.Add(Me.DelayButtons)
        Me.CommonSettings.Controls.Add(Me.logoutdelay)
        Me.CommonSettings.Controls.Add(Me.AutoLogOffShutdownChk)
        Me.CommonSettings.Controls.Add(Me.AutoLogOffShutdownPn)
        Me.CommonSettings.Controls.Add(Me.CaseSensitiveChk)
        Me.CommonSettings.Controls.Add(Me.PerPCclientSaveChk)
        Me.CommonSettings.Controls.Add(Me.LoadGenSVLFChk)
        Me.CommonSettings.Controls.Add(Me.PublickSaveGameChk)
        Me.CommonSettings.Location = New System.Drawing.Point(4, 22)
        Me.CommonSettings.Name = "CommonSettings"
        Me.CommonSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.CommonSettings.Size = New System.Drawing.Size(335, 317)
        Me.CommonSettings.TabIndex = 0
        Me.CommonSettings.Text = "Common Settings"
        Me.CommonSettings.UseVisualStyleBackColor = True
        '
        'ShowAnnoucementChk
        '
        Me.ShowAnnoucementChk.AutoSize = True
        Me.ShowAnnoucementChk.Location = New System.Drawing.Point(10, 193)
        Me.ShowAnnoucementChk.Name = "ShowAnnoucementChk"
        Me.ShowAnnoucementChk.Size = New System.Drawing.Size(128, 17)
        Me.ShowAnnoucementChk.TabIndex = 27
        Me.ShowAnnoucementChk.Text = "Show Announcement"
        Me.ShowAnnoucementChk.UseVisualStyleBackColor = True
        '
        'ShowGameMenuChk
        '
        Me.ShowGameMenuChk.AutoSize = True
        Me.ShowGameMenuChk.Location = New System.Drawing.Point(10, 170)
        Me.ShowGameMenuChk.Name = "ShowGameMenuChk"
        Me.ShowGameMenuChk.Size = New System.Drawing.Size(111, 17)
        Me.ShowGameMenuChk.TabIndex = 26
        Me.ShowGameMenuChk.Text = "Show GameMenu"
        Me.ShowGameMenuChk.UseVisualStyleBackColor = True
        '
        'SetDirectPlayChk
        '
        Me.SetDirectPlayChk.AutoSize = True
        Me.SetDirectPlayChk.Location = New System.Drawing.Point(10, 125)
        Me.SetDirectPlayChk.Name = "SetDirectPlayChk"
        Me.SetDirectPlayChk.Size = New System.Drawing.Size(181, 17)
        Me.SetDirectPlayChk.TabIndex = 16
        Me.SetDirectPlayChk.Text = "Direct Play after clicking the icon"
        Me.SetDirectPlayChk.UseVisualStyleBackColor = True
        '
        'AutoLogOffShutdownChk
        '
        Me.AutoLogOffShutdownChk.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AutoLogOffShutdownChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoLogOffShutdownChk.Location = New System.Drawing.Point(10, 220)
        Me.AutoLogOffShutdownChk.Name = "AutoLogOffShutdownChk"
        Me.AutoLogOffShutdownChk.Size = New System.Drawing.Size(315, 18)
        Me.AutoLogOffShutdownChk.TabIndex = 25
        Me.AutoLogOffShutdownChk.Text = "Enable Auto-Log Off / Auto-Shutdown ( for idle PC )"
        Me.AutoLogOffShutdownChk.UseVisualStyleBackColor = False
        '
        'AutoLogOffShutdownPn
        '
        Me.AutoLogOffShutdownPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AutoLogOffShutdownPn.Controls.Add(Me.IdleMinutesNum)
        Me.AutoLogOffShutdownPn.Controls.Add(Me.AutoLogShutdownCmb)
        Me.AutoLogOffShutdownPn.Controls.Add(Me.Label9)
        Me.AutoLogOffShutdownPn.Controls.Add(Me.Label10)
        Me.AutoLogOffShutdownPn.Enabled = False
        Me.AutoLogOffShutdownPn.Location = New System.Drawing.Point(6, 217)
        Me.AutoLogOffShutdownPn.Name = "AutoLogOffShutdownPn"
        Me.AutoLogOffShutdownPn.Size = New System.Drawing.Size(323, 65)
        Me.AutoLogOffShutdownPn.TabIndex = 23
        '
        'IdleMinutesNum
        '
        Me.IdleMinutesNum.Location = New System.Drawing.Point(91, 29)
        Me.IdleMinutesNum.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.IdleMinutesNum.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.IdleMinutesNum.Name = "IdleMinutesNum"
        Me.IdleMinutesNum.Size = New System.Drawing.Size(36, 20)
        Me.IdleMinutesNum.TabIndex = 0
        Me.IdleMinutesNum.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'AutoLogShutdownCmb
        '
        Me.AutoLogShutdownCmb.AutoCompleteCustomSource.AddRange(New String() {"0.25", "0.5", "0.75", "1", "1.25", "1.5", "1.75", "2"})
        Me.AutoLogShutdownCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AutoLogShutdownCmb.FormatString = "N2"
        Me.AutoLogShutdownCmb.Items.AddRange(New Object() {"Logout", "Shutdown"})
        Me.AutoLogShutdownCmb.Location = New System.Drawing.Point(235, 28)
        Me.AutoLogShutdownCmb.MaxLength = 10
        Me.AutoLogShutdownCmb.Name = "AutoLogShutdownCmb"
        Me.AutoLogShutdownCmb.Size = New System.Drawing.Size(76, 21)
        Me.AutoLogShutdownCmb.Sorted = True
        Me.AutoLogShutdownCmb.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(4, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "If client is idle for"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(127, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "mins, the user PC will"
        '
        'PerPCWallpaperChk
        '
        Me.PerPCWallpaperChk.Controls.Add(Me.Label12)
        Me.PerPCWallpaperChk.Controls.Add(Me.LandscapeRdb)
        Me.PerPCWallpaperChk.Controls.Add(Me.PortraitRdb)
        Me.PerPCWallpaperChk.Controls.Add(Me.ChangeableCoverChk)
        Me.PerPCWallpaperChk.Controls.Add(Me.LockScreenChk)
        Me.PerPCWallpaperChk.Controls.Add(Me.LockScreenPan)
        Me.PerPCWallpaperChk.Controls.Add(Me.ThemesBtn)
        Me.PerPCWallpaperChk.Controls.Add(Me.soundswitchChk)
        Me.PerPCWallpaperChk.Controls.Add(Me.MessageImgBoxChk)
        Me.PerPCWallpaperChk.Location = New System.Drawing.Point(4, 22)
        Me.PerPCWallpaperChk.Name = "PerPCWallpaperChk"
        Me.PerPCWallpaperChk.Padding = New System.Windows.Forms.Padding(3)
        Me.PerPCWallpaperChk.Size = New System.Drawing.Size(335, 317)
        Me.PerPCWallpaperChk.TabIndex = 1
        Me.PerPCWallpaperChk.Text = "Themes and Wallpapers"
        Me.PerPCWallpaperChk.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(199, 159)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 13)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Cover Orientation"
        '
        'LandscapeRdb
        '
        Me.LandscapeRdb.AutoSize = True
        Me.LandscapeRdb.Location = New System.Drawing.Point(241, 172)
        Me.LandscapeRdb.Name = "LandscapeRdb"
        Me.LandscapeRdb.Size = New System.Drawing.Size(78, 17)
        Me.LandscapeRdb.TabIndex = 25
        Me.LandscapeRdb.TabStop = True
        Me.LandscapeRdb.Text = "Landscape"
        Me.LandscapeRdb.UseVisualStyleBackColor = True
        '
        'PortraitRdb
        '
        Me.PortraitRdb.AutoSize = True
        Me.PortraitRdb.Location = New System.Drawing.Point(167, 172)
        Me.PortraitRdb.Name = "PortraitRdb"
        Me.PortraitRdb.Size = New System.Drawing.Size(58, 17)
        Me.PortraitRdb.TabIndex = 25
        Me.PortraitRdb.TabStop = True
        Me.PortraitRdb.Text = "Portrait"
        Me.PortraitRdb.UseVisualStyleBackColor = True
        '
        'ChangeableCoverChk
        '
        Me.ChangeableCoverChk.AutoSize = True
        Me.ChangeableCoverChk.Location = New System.Drawing.Point(13, 165)
        Me.ChangeableCoverChk.Name = "ChangeableCoverChk"
        Me.ChangeableCoverChk.Size = New System.Drawing.Size(111, 17)
        Me.ChangeableCoverChk.TabIndex = 24
        Me.ChangeableCoverChk.Text = "ChangeableCover"
        Me.ChangeableCoverChk.UseVisualStyleBackColor = True
        '
        'LockScreenChk
        '
        Me.LockScreenChk.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LockScreenChk.Location = New System.Drawing.Point(14, 9)
        Me.LockScreenChk.Name = "LockScreenChk"
        Me.LockScreenChk.Size = New System.Drawing.Size(306, 18)
        Me.LockScreenChk.TabIndex = 14
        Me.LockScreenChk.Text = "Enable User Lock Screen"
        Me.LockScreenChk.UseVisualStyleBackColor = False
        '
        'LockScreenPan
        '
        Me.LockScreenPan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LockScreenPan.Controls.Add(Me.ScrsaverChkBx)
        Me.LockScreenPan.Controls.Add(Me.IdleMinutesNum2)
        Me.LockScreenPan.Controls.Add(Me.Label13)
        Me.LockScreenPan.Controls.Add(Me.DefaultWPRad)
        Me.LockScreenPan.Controls.Add(Me.PerPCWPRad)
        Me.LockScreenPan.Controls.Add(Me.Label3)
        Me.LockScreenPan.Controls.Add(Me.WPopacityNum)
        Me.LockScreenPan.Controls.Add(Me.Label2)
        Me.LockScreenPan.Controls.Add(Me.WallPaperTimeNum)
        Me.LockScreenPan.Controls.Add(Me.StratchWPChk)
        Me.LockScreenPan.Controls.Add(Me.ShowPCNameChk)
        Me.LockScreenPan.Controls.Add(Me.AutoWallpaperChk)
        Me.LockScreenPan.Enabled = False
        Me.LockScreenPan.Location = New System.Drawing.Point(10, 5)
        Me.LockScreenPan.Name = "LockScreenPan"
        Me.LockScreenPan.Size = New System.Drawing.Size(314, 148)
        Me.LockScreenPan.TabIndex = 23
        '
        'ScrsaverChkBx
        '
        Me.ScrsaverChkBx.AutoSize = True
        Me.ScrsaverChkBx.Location = New System.Drawing.Point(146, 121)
        Me.ScrsaverChkBx.Name = "ScrsaverChkBx"
        Me.ScrsaverChkBx.Size = New System.Drawing.Size(119, 17)
        Me.ScrsaverChkBx.TabIndex = 26
        Me.ScrsaverChkBx.Text = "run as screen saver"
        Me.ScrsaverChkBx.UseVisualStyleBackColor = True
        '
        'IdleMinutesNum2
        '
        Me.IdleMinutesNum2.Location = New System.Drawing.Point(104, 120)
        Me.IdleMinutesNum2.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.IdleMinutesNum2.Minimum = New Decimal(New Integer() {1, 0, 0, Integer.MinValue})
        Me.IdleMinutesNum2.Name = "IdleMinutesNum2"
        Me.IdleMinutesNum2.Size = New System.Drawing.Size(36, 20)
        Me.IdleMinutesNum2.TabIndex = 23
        Me.IdleMinutesNum2.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(17, 123)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "If client is idle for"
        '
        'DefaultWPRad
        '
        Me.DefaultWPRad.AutoSize = True
        Me.DefaultWPRad.Location = New System.Drawing.Point(158, 74)
        Me.DefaultWPRad.Name = "DefaultWPRad"
        Me.DefaultWPRad.Size = New System.Drawing.Size(149, 17)
        Me.DefaultWPRad.TabIndex = 22
        Me.DefaultWPRad.TabStop = True
        Me.DefaultWPRad.Text = "One Default Wallper for all"
        Me.DefaultWPRad.UseVisualStyleBackColor = True
        '
        'PerPCWPRad
        '
        Me.PerPCWPRad.AutoSize = True
        Me.PerPCWPRad.Location = New System.Drawing.Point(11, 74)
        Me.PerPCWPRad.Name = "PerPCWPRad"
        Me.PerPCWPRad.Size = New System.Drawing.Size(141, 17)
        Me.PerPCWPRad.TabIndex = 22
        Me.PerPCWPRad.TabStop = True
        Me.PerPCWPRad.Text = "Wallpaper Per PC Client "
        Me.PerPCWPRad.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(52, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "% Wallpaper Opacity"
        '
        'WPopacityNum
        '
        Me.WPopacityNum.Location = New System.Drawing.Point(10, 27)
        Me.WPopacityNum.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.WPopacityNum.Name = "WPopacityNum"
        Me.WPopacityNum.Size = New System.Drawing.Size(41, 20)
        Me.WPopacityNum.TabIndex = 20
        Me.WPopacityNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WPopacityNum.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(215, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "seconds"
        '
        'WallPaperTimeNum
        '
        Me.WallPaperTimeNum.Location = New System.Drawing.Point(176, 51)
        Me.WallPaperTimeNum.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.WallPaperTimeNum.Name = "WallPaperTimeNum"
        Me.WallPaperTimeNum.Size = New System.Drawing.Size(37, 20)
        Me.WallPaperTimeNum.TabIndex = 20
        Me.WallPaperTimeNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WallPaperTimeNum.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'StratchWPChk
        '
        Me.StratchWPChk.AutoSize = True
        Me.StratchWPChk.Location = New System.Drawing.Point(177, 28)
        Me.StratchWPChk.Name = "StratchWPChk"
        Me.StratchWPChk.Size = New System.Drawing.Size(111, 17)
        Me.StratchWPChk.TabIndex = 14
        Me.StratchWPChk.Text = "Stretch Wallpaper"
        Me.StratchWPChk.UseVisualStyleBackColor = True
        '
        'ShowPCNameChk
        '
        Me.ShowPCNameChk.AutoSize = True
        Me.ShowPCNameChk.Location = New System.Drawing.Point(11, 100)
        Me.ShowPCNameChk.Name = "ShowPCNameChk"
        Me.ShowPCNameChk.Size = New System.Drawing.Size(108, 17)
        Me.ShowPCNameChk.TabIndex = 14
        Me.ShowPCNameChk.Text = "Show PC number"
        Me.ShowPCNameChk.UseVisualStyleBackColor = True
        '
        'AutoWallpaperChk
        '
        Me.AutoWallpaperChk.AutoSize = True
        Me.AutoWallpaperChk.Location = New System.Drawing.Point(11, 52)
        Me.AutoWallpaperChk.Name = "AutoWallpaperChk"
        Me.AutoWallpaperChk.Size = New System.Drawing.Size(168, 17)
        Me.AutoWallpaperChk.TabIndex = 14
        Me.AutoWallpaperChk.Text = "Auto Change Wallpaper every"
        Me.AutoWallpaperChk.UseVisualStyleBackColor = True
        '
        'soundswitchChk
        '
        Me.soundswitchChk.AutoSize = True
        Me.soundswitchChk.Location = New System.Drawing.Point(13, 190)
        Me.soundswitchChk.Name = "soundswitchChk"
        Me.soundswitchChk.Size = New System.Drawing.Size(98, 17)
        Me.soundswitchChk.TabIndex = 14
        Me.soundswitchChk.Text = "Enable Sounds"
        Me.soundswitchChk.UseVisualStyleBackColor = True
        '
        'PlayerPointSystem
        '
        Me.PlayerPointSystem.Controls.Add(Me.Panel1)
        Me.PlayerPointSystem.Controls.Add(Me.PointSystemChk)
        Me.PlayerPointSystem.Controls.Add(Me.ResetPlayersPn)
        Me.PlayerPointSystem.Controls.Add(Me.SystemPointsPan1)
        Me.PlayerPointSystem.Location = New System.Drawing.Point(4, 22)
        Me.PlayerPointSystem.Name = "PlayerPointSystem"
        Me.PlayerPointSystem.Padding = New System.Windows.Forms.Padding(3)
        Me.PlayerPointSystem.Size = New System.Drawing.Size(335, 317)
        Me.PlayerPointSystem.TabIndex = 2
        Me.PlayerPointSystem.Text = "Point System"
        Me.PlayerPointSystem.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(10, 244)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(121, 66)
        Me.Panel1.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.Color.Gainsboro
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(113, 24)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Dbase Backup"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(30, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 24)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Backup"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PointSystemChk
        '
        Me.PointSystemChk.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PointSystemChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PointSystemChk.Location = New System.Drawing.Point(14, 9)
        Me.PointSystemChk.Name = "PointSystemChk"
        Me.PointSystemChk.Size = New System.Drawing.Size(306, 18)
        Me.PointSystemChk.TabIndex = 7
        Me.PointSystemChk.Text = "Enable Player Point System"
        Me.PointSystemChk.UseVisualStyleBackColor = False
        '
        'ResetPlayersPn
        '
        Me.ResetPlayersPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResetPlayersPn.Controls.Add(Me.Label8)
        Me.ResetPlayersPn.Controls.Add(Me.ResetAccBtn)
        Me.ResetPlayersPn.Location = New System.Drawing.Point(137, 244)
        Me.ResetPlayersPn.Name = "ResetPlayersPn"
        Me.ResetPlayersPn.Size = New System.Drawing.Size(187, 66)
        Me.ResetPlayersPn.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(179, 24)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "RESET ALL PLAYER'S STATUS"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResetAccBtn
        '
        Me.ResetAccBtn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResetAccBtn.Location = New System.Drawing.Point(55, 32)
        Me.ResetAccBtn.Name = "ResetAccBtn"
        Me.ResetAccBtn.Size = New System.Drawing.Size(75, 24)
        Me.ResetAccBtn.TabIndex = 23
        Me.ResetAccBtn.Text = "Reset"
        Me.ResetAccBtn.UseVisualStyleBackColor = True
        '
        'SystemPointsPan1
        '
        Me.SystemPointsPan1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SystemPointsPan1.Controls.Add(Me.Label15)
        Me.SystemPointsPan1.Controls.Add(Me.EnableSpinChargingChk)
        Me.SystemPointsPan1.Controls.Add(Me.DailySpinMaxChargeNum)
        Me.SystemPointsPan1.Controls.Add(Me.DailySpinChk)
        Me.SystemPointsPan1.Controls.Add(Me.Label14)
        Me.SystemPointsPan1.Controls.Add(Me.PlyrSendReqCmb)
        Me.SystemPointsPan1.Controls.Add(Me.PlayerSendChk)
        Me.SystemPointsPan1.Controls.Add(Me.ShowLevelsBtn)
        Me.SystemPointsPan1.Controls.Add(Me.ShowRanksBtn)
        Me.SystemPointsPan1.Controls.Add(Me.AutoUpdateTimeChk)
        Me.SystemPointsPan1.Controls.Add(Me.ReferralChk)
        Me.SystemPointsPan1.Controls.Add(Me.ChestRewardsChk)
        Me.SystemPointsPan1.Controls.Add(Me.EnableRankDownChk)
        Me.SystemPointsPan1.Controls.Add(Me.RankPointsEnabledChk)
        Me.SystemPointsPan1.Controls.Add(Me.LevelHardProgressChk)
        Me.SystemPointsPan1.Controls.Add(Me.Label7)
        Me.SystemPointsPan1.Controls.Add(Me.Label6)
        Me.SystemPointsPan1.Controls.Add(Me.ProgressBarTimeLimitNum)
        Me.SystemPointsPan1.Controls.Add(Me.PointsPerCompleteCmb)
        Me.SystemPointsPan1.Controls.Add(Me.Label4)
        Me.SystemPointsPan1.Controls.Add(Me.Label5)
        Me.SystemPointsPan1.Enabled = False
        Me.SystemPointsPan1.Location = New System.Drawing.Point(10, 5)
        Me.SystemPointsPan1.Name = "SystemPointsPan1"
        Me.SystemPointsPan1.Size = New System.Drawing.Size(314, 233)
        Me.SystemPointsPan1.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(232, 176)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 13)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "Max Charge"
        '
        'EnableSpinChargingChk
        '
        Me.EnableSpinChargingChk.AutoSize = True
        Me.EnableSpinChargingChk.Checked = True
        Me.EnableSpinChargingChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableSpinChargingChk.Location = New System.Drawing.Point(190, 156)
        Me.EnableSpinChargingChk.Name = "EnableSpinChargingChk"
        Me.EnableSpinChargingChk.Size = New System.Drawing.Size(104, 17)
        Me.EnableSpinChargingChk.TabIndex = 31
        Me.EnableSpinChargingChk.Text = "Enable Charging"
        Me.EnableSpinChargingChk.UseVisualStyleBackColor = True
        '
        'DailySpinMaxChargeNum
        '
        Me.DailySpinMaxChargeNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DailySpinMaxChargeNum.Location = New System.Drawing.Point(191, 176)
        Me.DailySpinMaxChargeNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DailySpinMaxChargeNum.Name = "DailySpinMaxChargeNum"
        Me.DailySpinMaxChargeNum.Size = New System.Drawing.Size(35, 16)
        Me.DailySpinMaxChargeNum.TabIndex = 32
        Me.DailySpinMaxChargeNum.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'DailySpinChk
        '
        Me.DailySpinChk.AutoSize = True
        Me.DailySpinChk.Checked = True
        Me.DailySpinChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DailySpinChk.Location = New System.Drawing.Point(173, 134)
        Me.DailySpinChk.Name = "DailySpinChk"
        Me.DailySpinChk.Size = New System.Drawing.Size(106, 17)
        Me.DailySpinChk.TabIndex = 31
        Me.DailySpinChk.Text = "Enable DailySpin"
        Me.DailySpinChk.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(22, 176)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 13)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Rank Required:"
        '
        'PlyrSendReqCmb
        '
        Me.PlyrSendReqCmb.FormattingEnabled = True
        Me.PlyrSendReqCmb.Location = New System.Drawing.Point(25, 192)
        Me.PlyrSendReqCmb.Name = "PlyrSendReqCmb"
        Me.PlyrSendReqCmb.Size = New System.Drawing.Size(108, 21)
        Me.PlyrSendReqCmb.TabIndex = 29
        Me.PlyrSendReqCmb.Text = "16:Gold-I"
        '
        'PlayerSendChk
        '
        Me.PlayerSendChk.AutoSize = True
        Me.PlayerSendChk.Checked = True
        Me.PlayerSendChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PlayerSendChk.Location = New System.Drawing.Point(6, 156)
        Me.PlayerSendChk.Name = "PlayerSendChk"
        Me.PlayerSendChk.Size = New System.Drawing.Size(149, 17)
        Me.PlayerSendChk.TabIndex = 28
        Me.PlayerSendChk.Text = "Allow Player to send Items"
        Me.PlayerSendChk.UseVisualStyleBackColor = True
        '
        'ShowLevelsBtn
        '
        Me.ShowLevelsBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ShowLevelsBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowLevelsBtn.Location = New System.Drawing.Point(151, 198)
        Me.ShowLevelsBtn.Name = "ShowLevelsBtn"
        Me.ShowLevelsBtn.Size = New System.Drawing.Size(73, 27)
        Me.ShowLevelsBtn.TabIndex = 23
        Me.ShowLevelsBtn.Text = "Levels"
        Me.ShowLevelsBtn.UseVisualStyleBackColor = True
        '
        'ShowRanksBtn
        '
        Me.ShowRanksBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ShowRanksBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowRanksBtn.Location = New System.Drawing.Point(230, 198)
        Me.ShowRanksBtn.Name = "ShowRanksBtn"
        Me.ShowRanksBtn.Size = New System.Drawing.Size(73, 27)
        Me.ShowRanksBtn.TabIndex = 23
        Me.ShowRanksBtn.Text = "Ranks"
        Me.ShowRanksBtn.UseVisualStyleBackColor = True
        '
        'AutoUpdateTimeChk
        '
        Me.AutoUpdateTimeChk.AutoSize = True
        Me.AutoUpdateTimeChk.Checked = True
        Me.AutoUpdateTimeChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoUpdateTimeChk.Location = New System.Drawing.Point(6, 132)
        Me.AutoUpdateTimeChk.Name = "AutoUpdateTimeChk"
        Me.AutoUpdateTimeChk.Size = New System.Drawing.Size(106, 17)
        Me.AutoUpdateTimeChk.TabIndex = 27
        Me.AutoUpdateTimeChk.Text = "Auto-update time"
        Me.AutoUpdateTimeChk.UseVisualStyleBackColor = True
        Me.AutoUpdateTimeChk.Visible = False
        '
        'ReferralChk
        '
        Me.ReferralChk.AutoSize = True
        Me.ReferralChk.Checked = True
        Me.ReferralChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ReferralChk.Location = New System.Drawing.Point(173, 111)
        Me.ReferralChk.Name = "ReferralChk"
        Me.ReferralChk.Size = New System.Drawing.Size(99, 17)
        Me.ReferralChk.TabIndex = 26
        Me.ReferralChk.Text = "Enable Referral"
        Me.ReferralChk.UseVisualStyleBackColor = True
        '
        'ChestRewardsChk
        '
        Me.ChestRewardsChk.AutoSize = True
        Me.ChestRewardsChk.Checked = True
        Me.ChestRewardsChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChestRewardsChk.Location = New System.Drawing.Point(173, 88)
        Me.ChestRewardsChk.Name = "ChestRewardsChk"
        Me.ChestRewardsChk.Size = New System.Drawing.Size(134, 17)
        Me.ChestRewardsChk.TabIndex = 26
        Me.ChestRewardsChk.Text = "Enable Chest Rewards"
        Me.ChestRewardsChk.UseVisualStyleBackColor = True
        '
        'EnableRankDownChk
        '
        Me.EnableRankDownChk.AutoSize = True
        Me.EnableRankDownChk.Checked = True
        Me.EnableRankDownChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableRankDownChk.Location = New System.Drawing.Point(6, 111)
        Me.EnableRankDownChk.Name = "EnableRankDownChk"
        Me.EnableRankDownChk.Size = New System.Drawing.Size(117, 17)
        Me.EnableRankDownChk.TabIndex = 26
        Me.EnableRankDownChk.Text = "Enable Rank down"
        Me.EnableRankDownChk.UseVisualStyleBackColor = True
        '
        'RankPointsEnabledChk
        '
        Me.RankPointsEnabledChk.AutoSize = True
        Me.RankPointsEnabledChk.Checked = True
        Me.RankPointsEnabledChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RankPointsEnabledChk.Location = New System.Drawing.Point(6, 89)
        Me.RankPointsEnabledChk.Name = "RankPointsEnabledChk"
        Me.RankPointsEnabledChk.Size = New System.Drawing.Size(139, 17)
        Me.RankPointsEnabledChk.TabIndex = 25
        Me.RankPointsEnabledChk.Text = "Add Rank Bonus Points"
        Me.RankPointsEnabledChk.UseVisualStyleBackColor = True
        '
        'LevelHardProgressChk
        '
        Me.LevelHardProgressChk.AutoSize = True
        Me.LevelHardProgressChk.Checked = True
        Me.LevelHardProgressChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LevelHardProgressChk.Location = New System.Drawing.Point(6, 67)
        Me.LevelHardProgressChk.Name = "LevelHardProgressChk"
        Me.LevelHardProgressChk.Size = New System.Drawing.Size(280, 17)
        Me.LevelHardProgressChk.TabIndex = 24
        Me.LevelHardProgressChk.Text = "Hard Progress: Add 1 minute per Level per completion"
        Me.LevelHardProgressChk.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(126, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Total Points Per Hour:   0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Complete"
        '
        'ProgressBarTimeLimitNum
        '
        Me.ProgressBarTimeLimitNum.Location = New System.Drawing.Point(55, 25)
        Me.ProgressBarTimeLimitNum.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.ProgressBarTimeLimitNum.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ProgressBarTimeLimitNum.Name = "ProgressBarTimeLimitNum"
        Me.ProgressBarTimeLimitNum.Size = New System.Drawing.Size(44, 20)
        Me.ProgressBarTimeLimitNum.TabIndex = 0
        Me.ProgressBarTimeLimitNum.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'PointsPerCompleteCmb
        '
        Me.PointsPerCompleteCmb.AutoCompleteCustomSource.AddRange(New String() {"0.25", "0.5", "0.75", "1", "1.25", "1.5", "1.75", "2"})
        Me.PointsPerCompleteCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PointsPerCompleteCmb.FormatString = "N2"
        Me.PointsPerCompleteCmb.FormattingEnabled = True
        Me.PointsPerCompleteCmb.Items.AddRange(New Object() {"0.05", "0.1", "0.15", "0.2", "0.25", "0.5", "0.75", "1", "1.25", "1.5", "1.75", "2"})
        Me.PointsPerCompleteCmb.Location = New System.Drawing.Point(189, 25)
        Me.PointsPerCompleteCmb.MaxLength = 10
        Me.PointsPerCompleteCmb.Name = "PointsPerCompleteCmb"
        Me.PointsPerCompleteCmb.Size = New System.Drawing.Size(53, 21)
        Me.PointsPerCompleteCmb.Sorted = True
        Me.PointsPerCompleteCmb.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(101, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Minutes to recive"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(245, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Point(s)"
        '
        'ToolsTab
        '
        Me.ToolsTab.Controls.Add(Me.CheckMACBtn)
        Me.ToolsTab.Controls.Add(Me.AppBlockerBtn)
        Me.ToolsTab.Location = New System.Drawing.Point(4, 22)
        Me.ToolsTab.Name = "ToolsTab"
        Me.ToolsTab.Size = New System.Drawing.Size(335, 317)
        Me.ToolsTab.TabIndex = 3
        Me.ToolsTab.Text = "Tools"
        Me.ToolsTab.UseVisualStyleBackColor = True
        '
        'CheckMACBtn
        '
        Me.CheckMACBtn.Location = New System.Drawing.Point(14, 44)
        Me.CheckMACBtn.Name = "CheckMACBtn"
        Me.CheckMACBtn.Size = New System.Drawing.Size(75, 23)
        Me.CheckMACBtn.TabIndex = 0
        Me.CheckMACBtn.Text = "Check MAC"
        Me.CheckMACBtn.UseVisualStyleBackColor = True
        '
        'AppBlockerBtn
        '
        Me.AppBlockerBtn.Location = New System.Drawing.Point(14, 15)
        Me.AppBlockerBtn.Name = "AppBlockerBtn"
        Me.AppBlockerBtn.Size = New System.Drawing.Size(75, 23)
        Me.AppBlockerBtn.TabIndex = 0
        Me.AppBlockerBtn.Text = "App Blocker"
        Me.AppBlockerBtn.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.CheckMD5)
        Me.TabPage1.Controls.Add(Me.CandidateTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(200, 100)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Tools"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox2.Location = New System.Drawing.Point(80, 33)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(246, 20)
        Me.TextBox2.TabIndex = 14
        '
        'CheckMD5
        '
        Me.CheckMD5.Location = New System.Drawing.Point(8, 6)
        Me.CheckMD5.Name = "CheckMD5"
        Me.CheckMD5.Size = New System.Drawing.Size(65, 21)
        Me.CheckMD5.TabIndex = 13
        Me.CheckMD5.Text = "&Select File"
        Me.CheckMD5.UseVisualStyleBackColor = True
        '
        'CandidateTextBox
        '
        Me.CandidateTextBox.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CandidateTextBox.Location = New System.Drawing.Point(80, 7)
        Me.CandidateTextBox.Name = "CandidateTextBox"
        Me.CandidateTextBox.ReadOnly = True
        Me.CandidateTextBox.Size = New System.Drawing.Size(246, 20)
        Me.CandidateTextBox.TabIndex = 12
        '
        'SetConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(353, 393)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ApplyConfigBtn)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetConfig"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.logoutdelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.CommonSettings.ResumeLayout(False)
        Me.CommonSettings.PerformLayout()
        Me.AutoLogOffShutdownPn.ResumeLayout(False)
        Me.AutoLogOffShutdownPn.PerformLayout()
        CType(Me.IdleMinutesNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PerPCWallpaperChk.ResumeLayout(False)
        Me.PerPCWallpaperChk.PerformLayout()
        Me.LockScreenPan.ResumeLayout(False)
        Me.LockScreenPan.PerformLayout()
        CType(Me.IdleMinutesNum2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WPopacityNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WallPaperTimeNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PlayerPointSystem.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResetPlayersPn.ResumeLayout(False)
        Me.SystemPointsPan1.ResumeLayout(False)
        Me.SystemPointsPan1.PerformLayout()
        CType(Me.DailySpinMaxChargeNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarTimeLimitNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolsTab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PerPCclientSaveChk As System.Windows.Forms.CheckBox
    Friend WithEvents CaseSensitiveChk As System.Windows.Forms.CheckBox
    Friend WithEvents LoadGenSVLFChk As System.Windows.Forms.CheckBox
    Friend WithEvents ApplyConfigBtn As System.Windows.Forms.Button
    Friend WithEvents PublickSaveGameChk As System.Windows.Forms.CheckBox
    Friend WithEvents logoutdelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents DelayButtons As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ThemesBtn As System.Windows.Forms.Button
    Friend WithEvents ActivityNotifChk As System.Windows.Forms.CheckBox
    Friend WithEvents MessageImgBoxChk As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents CommonSettings As System.Windows.Forms.TabPage
    Friend WithEvents PerPCWallpaperChk As System.Windows.Forms.TabPage
    Friend WithEvents LockScreenChk As System.Windows.Forms.CheckBox
    Friend WithEvents AutoWallpaperChk As System.Windows.Forms.CheckBox
    Friend WithEvents soundswitchChk As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WallPaperTimeNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents DefaultWPRad As System.Windows.Forms.RadioButton
    Friend WithEvents PerPCWPRad As System.Windows.Forms.RadioButton
    Friend WithEvents LockScreenPan As System.Windows.Forms.Panel
    Friend WithEvents ShowPCNameChk As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents WPopacityNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents StratchWPChk As System.Windows.Forms.CheckBox
    Friend WithEvents SetDirectPlayChk As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerPointSystem As System.Windows.Forms.TabPage
    Friend WithEvents ProgressBarTimeLimitNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PointsPerCompleteCmb As System.Windows.Forms.ComboBox
    Friend WithEvents SystemPointsPan1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PointSystemChk As System.Windows.Forms.CheckBox
    Friend WithEvents ShowRanksBtn As System.Windows.Forms.Button
    Friend WithEvents LevelHardProgressChk As System.Windows.Forms.CheckBox
    Friend WithEvents RankPointsEnabledChk As System.Windows.Forms.CheckBox
    Friend WithEvents EnableRankDownChk As System.Windows.Forms.CheckBox
    Friend WithEvents AutoLogOffShutdownPn As System.Windows.Forms.Panel
    Friend WithEvents IdleMinutesNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents AutoLogShutdownCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ResetPlayersPn As System.Windows.Forms.Panel
    Friend WithEvents ResetAccBtn As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AutoLogOffShutdownChk As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ChangeableCoverChk As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LandscapeRdb As System.Windows.Forms.RadioButton
    Friend WithEvents PortraitRdb As System.Windows.Forms.RadioButton
    Friend WithEvents AutoUpdateTimeChk As System.Windows.Forms.CheckBox
    Friend WithEvents ShowLevelsBtn As System.Windows.Forms.Button
    Friend WithEvents ChestRewardsChk As System.Windows.Forms.CheckBox
    Friend WithEvents ReferralChk As System.Windows.Forms.CheckBox
    Friend WithEvents ShowGameMenuChk As System.Windows.Forms.CheckBox
    Friend WithEvents IdleMinutesNum2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ToolsTab As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckMD5 As System.Windows.Forms.Button
    Friend WithEvents CandidateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AppBlockerBtn As System.Windows.Forms.Button
    Friend WithEvents ScrsaverChkBx As System.Windows.Forms.CheckBox
    Friend WithEvents PlyrSendReqCmb As System.Windows.Forms.ComboBox
    Friend WithEvents PlayerSendChk As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ShowAnnoucementChk As System.Windows.Forms.CheckBox
    Friend WithEvents DailySpinChk As System.Windows.Forms.CheckBox
    Friend WithEvents DailySpinMaxChargeNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents EnableSpinChargingChk As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMACBtn As System.Windows.Forms.Button
End Class
