Partial Class CalteLor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalteLor))
        Me.XcloseBtn = New System.Windows.Forms.Label()
        Me.usernamebox = New System.Windows.Forms.TextBox()
        Me.passwordbox = New System.Windows.Forms.TextBox()
        Me.LoginPanel = New System.Windows.Forms.Panel()
        Me.LoginLbl = New System.Windows.Forms.Label()
        Me.PasswordLbl = New System.Windows.Forms.Label()
        Me.UsernameLbl = New System.Windows.Forms.Label()
        Me.LoginBtn = New System.Windows.Forms.Button()
        Me.nameLbl = New System.Windows.Forms.Label()
        Me.PrcntageLbl = New System.Windows.Forms.Label()
        Me.TotalSaveGamesLbl = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.progressinfotxt = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.DevModePnl = New System.Windows.Forms.Panel()
        Me.UserIDLbl = New System.Windows.Forms.Label()
        Me.SecretPassLbl = New System.Windows.Forms.Label()
        Me.TheServerRegSaveLocLbl2 = New System.Windows.Forms.Label()
        Me.TheServerRegSaveLocLbl = New System.Windows.Forms.Label()
        Me.ActiveRegSaveChk = New System.Windows.Forms.CheckBox()
        Me.DelayButtons = New System.Windows.Forms.CheckBox()
        Me.FirstActFileInstChk = New System.Windows.Forms.CheckBox()
        Me.DirectStartChk = New System.Windows.Forms.CheckBox()
        Me.VisibleChk = New System.Windows.Forms.CheckBox()
        Me.ActivityNotifChk = New System.Windows.Forms.CheckBox()
        Me.RunREGfirstChk = New System.Windows.Forms.CheckBox()
        Me.RunCMDfirstChk = New System.Windows.Forms.CheckBox()
        Me.devchk = New System.Windows.Forms.CheckBox()
        Me.CaseSensitiveChk = New System.Windows.Forms.CheckBox()
        Me.GameIDLbl = New System.Windows.Forms.Label()
        Me.ActiveSavePathChk = New System.Windows.Forms.CheckBox()
        Me.FolderChk3 = New System.Windows.Forms.CheckBox()
        Me.FolderChk2 = New System.Windows.Forms.CheckBox()
        Me.FolderChk1 = New System.Windows.Forms.CheckBox()
        Me.FileLiknerisActive = New System.Windows.Forms.CheckBox()
        Me.PCclientsNotPublicChk = New System.Windows.Forms.CheckBox()
        Me.LicenseBox = New System.Windows.Forms.ComboBox()
        Me.GameHashIDsCmbx = New System.Windows.Forms.ComboBox()
        Me.GSsrvDbPathLbl = New System.Windows.Forms.Label()
        Me.LastUserLbl = New System.Windows.Forms.Label()
        Me.TheServerActSaveLocLbl = New System.Windows.Forms.Label()
        Me.RunGamePathLbl = New System.Windows.Forms.Label()
        Me.NoItemsLbl = New System.Windows.Forms.Label()
        Me.newinstanceLbl = New System.Windows.Forms.Label()
        Me.ArgumentsLbl = New System.Windows.Forms.Label()
        Me.GameAppLbl = New System.Windows.Forms.Label()
        Me.GameDirectoryLbl = New System.Windows.Forms.Label()
        Me.GameTitlelbl = New System.Windows.Forms.Label()
        Me.LastPlayed = New System.Windows.Forms.Label()
        Me.rlbl = New System.Windows.Forms.Label()
        Me.DefaultThemeLbl = New System.Windows.Forms.Label()
        Me.GameHashIDLbl = New System.Windows.Forms.Label()
        Me.MemberLvl = New System.Windows.Forms.Label()
        Me.TotalGenGameLbl = New System.Windows.Forms.Label()
        Me.loginStatus = New System.Windows.Forms.Label()
        Me.SettingsPanel = New System.Windows.Forms.Panel()
        Me.AccSetSubBtn = New System.Windows.Forms.Button()
        Me.Settings = New System.Windows.Forms.Button()
        Me.SaveSetSubBtn = New System.Windows.Forms.Button()
        Me.ProgressPanel = New System.Windows.Forms.Panel()
        Me.ProgressTitle = New System.Windows.Forms.Label()
        Me.InitialGenSBkgWkr = New System.ComponentModel.BackgroundWorker()
        Me.MsgLbl = New System.Windows.Forms.Label()
        Me.LogoutBtn = New System.Windows.Forms.Button()
        Me.SettingsBtn = New System.Windows.Forms.Button()
        Me.RegisterBtn = New System.Windows.Forms.Button()
        Me.Delay = New System.Windows.Forms.Timer(Me.components)
        Me.LannovoLauncherV2 = New System.Windows.Forms.Label()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker3 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GenList = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ActivateBtn = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.LannoVoMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowHideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LockScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RegExportTimer = New System.Windows.Forms.Timer(Me.components)
        Me.XminBtn = New System.Windows.Forms.Label()
        Me.StatusPn = New System.Windows.Forms.Panel()
        Me.TimeDisplayLbl = New System.Windows.Forms.Label()
        Me.MaxProgressLbl = New System.Windows.Forms.Label()
        Me.PointsPerCompleteLbl = New System.Windows.Forms.Label()
        Me.SpeedBoostLbl = New System.Windows.Forms.Label()
        Me.ProgressBar2ForeColor = New System.Windows.Forms.Panel()
        Me.ProgressBar2BackColor = New System.Windows.Forms.Panel()
        Me.ProgressBar1ForeColor = New System.Windows.Forms.Panel()
        Me.ProgressBar1BackColor = New System.Windows.Forms.Panel()
        Me.SystemPointsLbl = New System.Windows.Forms.Label()
        Me.LevelLbl = New System.Windows.Forms.Label()
        Me.RankLbl = New System.Windows.Forms.Label()
        Me.PointSystemProgressLbl = New System.Windows.Forms.Label()
        Me.PointSystemPercentLbl = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ItemShopLocationPn = New System.Windows.Forms.Panel()
        Me.TOPLbl = New System.Windows.Forms.Label()
        Me.TopPn = New System.Windows.Forms.Panel()
        Me.StorePn = New System.Windows.Forms.Panel()
        Me.ShopLbl = New System.Windows.Forms.Label()
        Me.BagLbl = New System.Windows.Forms.Label()
        Me.BagPn = New System.Windows.Forms.Panel()
        Me.KickThisOnlineCmb = New System.Windows.Forms.ComboBox()
        Me.MenuPn = New System.Windows.Forms.Panel()
        Me.SPINLbl = New System.Windows.Forms.Label()
        Me.DailySpinPn = New System.Windows.Forms.Panel()
        Me.GuideLbl = New System.Windows.Forms.Label()
        Me.GameMenuLbl = New System.Windows.Forms.Label()
        Me.GuidePan = New System.Windows.Forms.Panel()
        Me.GameMenuPn = New System.Windows.Forms.Panel()
        Me.CPUPrioBW = New System.ComponentModel.BackgroundWorker()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LoginPanel.SuspendLayout()
        Me.DevModePnl.SuspendLayout()
        Me.SettingsPanel.SuspendLayout()
        Me.ProgressPanel.SuspendLayout()
        Me.LannoVoMenu.SuspendLayout()
        Me.StatusPn.SuspendLayout()
        Me.ItemShopLocationPn.SuspendLayout()
        Me.MenuPn.SuspendLayout()
        Me.SuspendLayout()
        '
        'XcloseBtn
        '
        Me.XcloseBtn.AutoSize = True
        Me.XcloseBtn.BackColor = System.Drawing.Color.Transparent
        Me.XcloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.XcloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XcloseBtn.ForeColor = System.Drawing.Color.Gray
        Me.XcloseBtn.Location = New System.Drawing.Point(232, 2)
        Me.XcloseBtn.Name = "XcloseBtn"
        Me.XcloseBtn.Size = New System.Drawing.Size(16, 15)
        Me.XcloseBtn.TabIndex = 0
        Me.XcloseBtn.Text = "X"
        Me.XcloseBtn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'usernamebox
        '
        Me.usernamebox.BackColor = System.Drawing.Color.Black
        Me.usernamebox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.usernamebox.Font = New System.Drawing.Font("Arial Narrow", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usernamebox.ForeColor = System.Drawing.Color.Silver
        Me.usernamebox.Location = New System.Drawing.Point(28, 39)
        Me.usernamebox.Margin = New System.Windows.Forms.Padding(0)
        Me.usernamebox.Name = "usernamebox"
        Me.usernamebox.Size = New System.Drawing.Size(165, 18)
        Me.usernamebox.TabIndex = 1
        Me.usernamebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'passwordbox
        '
        Me.passwordbox.BackColor = System.Drawing.Color.Black
        Me.passwordbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.passwordbox.Font = New System.Drawing.Font("Arial Narrow", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.passwordbox.ForeColor = System.Drawing.Color.Silver
        Me.passwordbox.Location = New System.Drawing.Point(28, 74)
        Me.passwordbox.Margin = New System.Windows.Forms.Padding(0)
        Me.passwordbox.Name = "passwordbox"
        Me.passwordbox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.passwordbox.Size = New System.Drawing.Size(165, 18)
        Me.passwordbox.TabIndex = 2
        Me.passwordbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LoginPanel
        '
        Me.LoginPanel.BackColor = System.Drawing.Color.Transparent
        Me.LoginPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LoginPanel.Controls.Add(Me.LoginLbl)
        Me.LoginPanel.Controls.Add(Me.usernamebox)
        Me.LoginPanel.Controls.Add(Me.passwordbox)
        Me.LoginPanel.Controls.Add(Me.PasswordLbl)
        Me.LoginPanel.Controls.Add(Me.UsernameLbl)
        Me.LoginPanel.Location = New System.Drawing.Point(14, 106)
        Me.LoginPanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LoginPanel.Name = "LoginPanel"
        Me.LoginPanel.Size = New System.Drawing.Size(222, 113)
        Me.LoginPanel.TabIndex = 0
        Me.LoginPanel.Visible = False
        '
        'LoginLbl
        '
        Me.LoginLbl.BackColor = System.Drawing.Color.Transparent
        Me.LoginLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoginLbl.Enabled = False
        Me.LoginLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoginLbl.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LoginLbl.Location = New System.Drawing.Point(171, 20)
        Me.LoginLbl.Margin = New System.Windows.Forms.Padding(0)
        Me.LoginLbl.Name = "LoginLbl"
        Me.LoginLbl.Size = New System.Drawing.Size(48, 75)
        Me.LoginLbl.TabIndex = 9
        Me.LoginLbl.Text = "→]"
        Me.LoginLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoginLbl.Visible = False
        '
        'PasswordLbl
        '
        Me.PasswordLbl.BackColor = System.Drawing.Color.Transparent
        Me.PasswordLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PasswordLbl.Font = New System.Drawing.Font("Calibri", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PasswordLbl.Location = New System.Drawing.Point(29, 57)
        Me.PasswordLbl.Name = "PasswordLbl"
        Me.PasswordLbl.Size = New System.Drawing.Size(95, 14)
        Me.PasswordLbl.TabIndex = 6
        Me.PasswordLbl.Text = "Password"
        Me.PasswordLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PasswordLbl.Visible = False
        '
        'UsernameLbl
        '
        Me.UsernameLbl.BackColor = System.Drawing.Color.Transparent
        Me.UsernameLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UsernameLbl.Font = New System.Drawing.Font("Calibri", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsernameLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UsernameLbl.Location = New System.Drawing.Point(29, 22)
        Me.UsernameLbl.Name = "UsernameLbl"
        Me.UsernameLbl.Size = New System.Drawing.Size(95, 14)
        Me.UsernameLbl.TabIndex = 5
        Me.UsernameLbl.Text = "Username"
        Me.UsernameLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UsernameLbl.Visible = False
        '
        'LoginBtn
        '
        Me.LoginBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LoginBtn.BackColor = System.Drawing.Color.Transparent
        Me.LoginBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LoginBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoginBtn.Enabled = False
        Me.LoginBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.LoginBtn.FlatAppearance.BorderSize = 0
        Me.LoginBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.LoginBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.LoginBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoginBtn.Font = New System.Drawing.Font("Arial", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginBtn.ForeColor = System.Drawing.Color.Black
        Me.LoginBtn.Location = New System.Drawing.Point(69, 222)
        Me.LoginBtn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LoginBtn.Name = "LoginBtn"
        Me.LoginBtn.Size = New System.Drawing.Size(117, 30)
        Me.LoginBtn.TabIndex = 3
        Me.LoginBtn.TabStop = False
        Me.LoginBtn.Text = "LOGIN"
        Me.LoginBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LoginBtn.UseVisualStyleBackColor = False
        Me.LoginBtn.Visible = False
        '
        'nameLbl
        '
        Me.nameLbl.BackColor = System.Drawing.Color.Transparent
        Me.nameLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nameLbl.ForeColor = System.Drawing.Color.SteelBlue
        Me.nameLbl.Location = New System.Drawing.Point(0, 0)
        Me.nameLbl.Name = "nameLbl"
        Me.nameLbl.Size = New System.Drawing.Size(240, 20)
        Me.nameLbl.TabIndex = 0
        Me.nameLbl.Text = "[Public]"
        Me.nameLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrcntageLbl
        '
        Me.PrcntageLbl.AutoSize = True
        Me.PrcntageLbl.BackColor = System.Drawing.Color.Transparent
        Me.PrcntageLbl.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrcntageLbl.ForeColor = System.Drawing.Color.Gray
        Me.PrcntageLbl.Location = New System.Drawing.Point(185, 17)
        Me.PrcntageLbl.Name = "PrcntageLbl"
        Me.PrcntageLbl.Size = New System.Drawing.Size(34, 14)
        Me.PrcntageLbl.TabIndex = 0
        Me.PrcntageLbl.Text = "100%"
        '
        'TotalSaveGamesLbl
        '
        Me.TotalSaveGamesLbl.AutoSize = True
        Me.TotalSaveGamesLbl.BackColor = System.Drawing.Color.Transparent
        Me.TotalSaveGamesLbl.ForeColor = System.Drawing.Color.Lime
        Me.TotalSaveGamesLbl.Location = New System.Drawing.Point(2, 20)
        Me.TotalSaveGamesLbl.Name = "TotalSaveGamesLbl"
        Me.TotalSaveGamesLbl.Size = New System.Drawing.Size(67, 13)
        Me.TotalSaveGamesLbl.TabIndex = 0
        Me.TotalSaveGamesLbl.Text = "Total Games"
        Me.TotalSaveGamesLbl.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Gray
        Me.ProgressBar1.Location = New System.Drawing.Point(5, 21)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(180, 5)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 0
        '
        'progressinfotxt
        '
        Me.progressinfotxt.AutoSize = True
        Me.progressinfotxt.BackColor = System.Drawing.Color.Transparent
        Me.progressinfotxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressinfotxt.ForeColor = System.Drawing.Color.Gray
        Me.progressinfotxt.Location = New System.Drawing.Point(5, 4)
        Me.progressinfotxt.Name = "progressinfotxt"
        Me.progressinfotxt.Size = New System.Drawing.Size(100, 13)
        Me.progressinfotxt.TabIndex = 0
        Me.progressinfotxt.Text = "Setting Save Profile"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'DevModePnl
        '
        Me.DevModePnl.BackColor = System.Drawing.Color.Black
        Me.DevModePnl.Controls.Add(Me.UserIDLbl)
        Me.DevModePnl.Controls.Add(Me.SecretPassLbl)
        Me.DevModePnl.Controls.Add(Me.TheServerRegSaveLocLbl2)
        Me.DevModePnl.Controls.Add(Me.TheServerRegSaveLocLbl)
        Me.DevModePnl.Controls.Add(Me.ActiveRegSaveChk)
        Me.DevModePnl.Controls.Add(Me.DelayButtons)
        Me.DevModePnl.Controls.Add(Me.FirstActFileInstChk)
        Me.DevModePnl.Controls.Add(Me.DirectStartChk)
        Me.DevModePnl.Controls.Add(Me.VisibleChk)
        Me.DevModePnl.Controls.Add(Me.ActivityNotifChk)
        Me.DevModePnl.Controls.Add(Me.RunREGfirstChk)
        Me.DevModePnl.Controls.Add(Me.RunCMDfirstChk)
        Me.DevModePnl.Controls.Add(Me.devchk)
        Me.DevModePnl.Controls.Add(Me.CaseSensitiveChk)
        Me.DevModePnl.Controls.Add(Me.GameIDLbl)
        Me.DevModePnl.Controls.Add(Me.ActiveSavePathChk)
        Me.DevModePnl.Controls.Add(Me.FolderChk3)
        Me.DevModePnl.Controls.Add(Me.FolderChk2)
        Me.DevModePnl.Controls.Add(Me.FolderChk1)
        Me.DevModePnl.Controls.Add(Me.FileLiknerisActive)
        Me.DevModePnl.Controls.Add(Me.PCclientsNotPublicChk)
        Me.DevModePnl.Controls.Add(Me.LicenseBox)
        Me.DevModePnl.Controls.Add(Me.GameHashIDsCmbx)
        Me.DevModePnl.Controls.Add(Me.GSsrvDbPathLbl)
        Me.DevModePnl.Controls.Add(Me.LastUserLbl)
        Me.DevModePnl.Controls.Add(Me.TheServerActSaveLocLbl)
        Me.DevModePnl.Controls.Add(Me.RunGamePathLbl)
        Me.DevModePnl.Controls.Add(Me.NoItemsLbl)
        Me.DevModePnl.Controls.Add(Me.newinstanceLbl)
        Me.DevModePnl.Controls.Add(Me.ArgumentsLbl)
        Me.DevModePnl.Controls.Add(Me.GameAppLbl)
        Me.DevModePnl.Controls.Add(Me.GameDirectoryLbl)
        Me.DevModePnl.Controls.Add(Me.GameTitlelbl)
        Me.DevModePnl.Controls.Add(Me.LastPlayed)
        Me.DevModePnl.Controls.Add(Me.rlbl)
        Me.DevModePnl.Controls.Add(Me.DefaultThemeLbl)
        Me.DevModePnl.Controls.Add(Me.GameHashIDLbl)
        Me.DevModePnl.Controls.Add(Me.MemberLvl)
        Me.DevModePnl.Controls.Add(Me.TotalGenGameLbl)
        Me.DevModePnl.Controls.Add(Me.loginStatus)
        Me.DevModePnl.Controls.Add(Me.TotalSaveGamesLbl)
        Me.DevModePnl.Location = New System.Drawing.Point(311, 12)
        Me.DevModePnl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DevModePnl.Name = "DevModePnl"
        Me.DevModePnl.Size = New System.Drawing.Size(500, 500)
        Me.DevModePnl.TabIndex = 0
        '
        'UserIDLbl
        '
        Me.UserIDLbl.AutoSize = True
        Me.UserIDLbl.ForeColor = System.Drawing.Color.Lime
        Me.UserIDLbl.Location = New System.Drawing.Point(297, 215)
        Me.UserIDLbl.Name = "UserIDLbl"
        Me.UserIDLbl.Size = New System.Drawing.Size(0, 13)
        Me.UserIDLbl.TabIndex = 44
        '
        'SecretPassLbl
        '
        Me.SecretPassLbl.AutoSize = True
        Me.SecretPassLbl.ForeColor = System.Drawing.Color.Lime
        Me.SecretPassLbl.Location = New System.Drawing.Point(303, 246)
        Me.SecretPassLbl.Name = "SecretPassLbl"
        Me.SecretPassLbl.Size = New System.Drawing.Size(0, 13)
        Me.SecretPassLbl.TabIndex = 43
        '
        'TheServerRegSaveLocLbl2
        '
        Me.TheServerRegSaveLocLbl2.AutoSize = True
        Me.TheServerRegSaveLocLbl2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TheServerRegSaveLocLbl2.ForeColor = System.Drawing.Color.Lime
        Me.TheServerRegSaveLocLbl2.Location = New System.Drawing.Point(208, 217)
        Me.TheServerRegSaveLocLbl2.Name = "TheServerRegSaveLocLbl2"
        Me.TheServerRegSaveLocLbl2.Size = New System.Drawing.Size(0, 15)
        Me.TheServerRegSaveLocLbl2.TabIndex = 42
        '
        'TheServerRegSaveLocLbl
        '
        Me.TheServerRegSaveLocLbl.AutoSize = True
        Me.TheServerRegSaveLocLbl.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TheServerRegSaveLocLbl.ForeColor = System.Drawing.Color.Lime
        Me.TheServerRegSaveLocLbl.Location = New System.Drawing.Point(208, 206)
        Me.TheServerRegSaveLocLbl.Name = "TheServerRegSaveLocLbl"
        Me.TheServerRegSaveLocLbl.Size = New System.Drawing.Size(0, 15)
        Me.TheServerRegSaveLocLbl.TabIndex = 41
        '
        'ActiveRegSaveChk
        '
        Me.ActiveRegSaveChk.AutoSize = True
        Me.ActiveRegSaveChk.Checked = True
        Me.ActiveRegSaveChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActiveRegSaveChk.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveRegSaveChk.ForeColor = System.Drawing.Color.Lime
        Me.ActiveRegSaveChk.Location = New System.Drawing.Point(204, 184)
        Me.ActiveRegSaveChk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ActiveRegSaveChk.Name = "ActiveRegSaveChk"
        Me.ActiveRegSaveChk.Size = New System.Drawing.Size(109, 19)
        Me.ActiveRegSaveChk.TabIndex = 40
        Me.ActiveRegSaveChk.TabStop = False
        Me.ActiveRegSaveChk.Text = "ActiveRegSavePath"
        Me.ActiveRegSaveChk.UseVisualStyleBackColor = True
        '
        'DelayButtons
        '
        Me.DelayButtons.AutoSize = True
        Me.DelayButtons.ForeColor = System.Drawing.Color.Lime
        Me.DelayButtons.Location = New System.Drawing.Point(392, 96)
        Me.DelayButtons.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DelayButtons.Name = "DelayButtons"
        Me.DelayButtons.Size = New System.Drawing.Size(32, 17)
        Me.DelayButtons.TabIndex = 0
        Me.DelayButtons.TabStop = False
        Me.DelayButtons.Text = "0"
        Me.DelayButtons.UseVisualStyleBackColor = True
        '
        'FirstActFileInstChk
        '
        Me.FirstActFileInstChk.AutoSize = True
        Me.FirstActFileInstChk.ForeColor = System.Drawing.Color.Lime
        Me.FirstActFileInstChk.Location = New System.Drawing.Point(392, 31)
        Me.FirstActFileInstChk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FirstActFileInstChk.Name = "FirstActFileInstChk"
        Me.FirstActFileInstChk.Size = New System.Drawing.Size(132, 17)
        Me.FirstActFileInstChk.TabIndex = 39
        Me.FirstActFileInstChk.TabStop = False
        Me.FirstActFileInstChk.Text = "FirstActiveFileInstance"
        Me.FirstActFileInstChk.UseVisualStyleBackColor = True
        '
        'DirectStartChk
        '
        Me.DirectStartChk.AutoSize = True
        Me.DirectStartChk.ForeColor = System.Drawing.Color.Lime
        Me.DirectStartChk.Location = New System.Drawing.Point(392, 52)
        Me.DirectStartChk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DirectStartChk.Name = "DirectStartChk"
        Me.DirectStartChk.Size = New System.Drawing.Size(76, 17)
        Me.DirectStartChk.TabIndex = 39
        Me.DirectStartChk.TabStop = False
        Me.DirectStartChk.Text = "DirectStart"
        Me.DirectStartChk.UseVisualStyleBackColor = True
        '
        'VisibleChk
        '
        Me.VisibleChk.AutoSize = True
        Me.VisibleChk.Location = New System.Drawing.Point(447, 9)
        Me.VisibleChk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VisibleChk.Name = "VisibleChk"
        Me.VisibleChk.Size = New System.Drawing.Size(15, 14)
        Me.VisibleChk.TabIndex = 38
        Me.VisibleChk.TabStop = False
        Me.VisibleChk.UseVisualStyleBackColor = True
        '
        'ActivityNotifChk
        '
        Me.ActivityNotifChk.AutoSize = True
        Me.ActivityNotifChk.ForeColor = System.Drawing.Color.Lime
        Me.ActivityNotifChk.Location = New System.Drawing.Point(393, 168)
        Me.ActivityNotifChk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ActivityNotifChk.Name = "ActivityNotifChk"
        Me.ActivityNotifChk.Size = New System.Drawing.Size(101, 17)
        Me.ActivityNotifChk.TabIndex = 37
        Me.ActivityNotifChk.TabStop = False
        Me.ActivityNotifChk.Text = "ActivityNotifChk"
        Me.ActivityNotifChk.UseVisualStyleBackColor = True
        '
        'RunREGfirstChk
        '
        Me.RunREGfirstChk.AutoSize = True
        Me.RunREGfirstChk.ForeColor = System.Drawing.Color.Lime
        Me.RunREGfirstChk.Location = New System.Drawing.Point(392, 149)
        Me.RunREGfirstChk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RunREGfirstChk.Name = "RunREGfirstChk"
        Me.RunREGfirstChk.Size = New System.Drawing.Size(85, 17)
        Me.RunREGfirstChk.TabIndex = 37
        Me.RunREGfirstChk.TabStop = False
        Me.RunREGfirstChk.Text = "RunREGfirst"
        Me.RunREGfirstChk.UseVisualStyleBackColor = True
        '
        'RunCMDfirstChk
        '
        Me.RunCMDfirstChk.AutoSize = True
        Me.RunCMDfirstChk.ForeColor = System.Drawing.Color.Lime
        Me.RunCMDfirstChk.Location = New System.Drawing.Point(392, 132)
        Me.RunCMDfirstChk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RunCMDfirstChk.Name = "RunCMDfirstChk"
        Me.RunCMDfirstChk.Size = New System.Drawing.Size(86, 17)
        Me.RunCMDfirstChk.TabIndex = 37
        Me.RunCMDfirstChk.TabStop = False
        Me.RunCMDfirstChk.Text = "RunCMDfirst"
        Me.RunCMDfirstChk.UseVisualStyleBackColor = True
        '
        'devchk
        '
        Me.devchk.AutoSize = True
        Me.devchk.ForeColor = System.Drawing.Color.Lime
        Me.devchk.Location = New System.Drawing.Point(392, 115)
        Me.devchk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.devchk.Name = "devchk"
        Me.devchk.Size = New System.Drawing.Size(15, 14)
        Me.devchk.TabIndex = 37
        Me.devchk.TabStop = False
        Me.devchk.UseVisualStyleBackColor = True
        Me.devchk.Visible = False
        '
        'CaseSensitiveChk
        '
        Me.CaseSensitiveChk.AutoSize = True
        Me.CaseSensitiveChk.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaseSensitiveChk.ForeColor = System.Drawing.Color.Lime
        Me.CaseSensitiveChk.Location = New System.Drawing.Point(161, 260)
        Me.CaseSensitiveChk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CaseSensitiveChk.Name = "CaseSensitiveChk"
        Me.CaseSensitiveChk.Size = New System.Drawing.Size(136, 19)
        Me.CaseSensitiveChk.TabIndex = 0
        Me.CaseSensitiveChk.TabStop = False
        Me.CaseSensitiveChk.Text = "Case Sensitive User/Pass"
        Me.CaseSensitiveChk.UseVisualStyleBackColor = True
        '
        'GameIDLbl
        '
        Me.GameIDLbl.AutoSize = True
        Me.GameIDLbl.ForeColor = System.Drawing.Color.Lime
        Me.GameIDLbl.Location = New System.Drawing.Point(23, 46)
        Me.GameIDLbl.Name = "GameIDLbl"
        Me.GameIDLbl.Size = New System.Drawing.Size(13, 13)
        Me.GameIDLbl.TabIndex = 0
        Me.GameIDLbl.Text = "0"
        '
        'ActiveSavePathChk
        '
        Me.ActiveSavePathChk.AutoSize = True
        Me.ActiveSavePathChk.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveSavePathChk.ForeColor = System.Drawing.Color.Lime
        Me.ActiveSavePathChk.Location = New System.Drawing.Point(6, 184)
        Me.ActiveSavePathChk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ActiveSavePathChk.Name = "ActiveSavePathChk"
        Me.ActiveSavePathChk.Size = New System.Drawing.Size(92, 19)
        Me.ActiveSavePathChk.TabIndex = 0
        Me.ActiveSavePathChk.TabStop = False
        Me.ActiveSavePathChk.Text = "ActiveSavePath"
        Me.ActiveSavePathChk.UseVisualStyleBackColor = True
        '
        'FolderChk3
        '
        Me.FolderChk3.AutoSize = True
        Me.FolderChk3.ForeColor = System.Drawing.Color.Lime
        Me.FolderChk3.Location = New System.Drawing.Point(6, 165)
        Me.FolderChk3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FolderChk3.Name = "FolderChk3"
        Me.FolderChk3.Size = New System.Drawing.Size(74, 17)
        Me.FolderChk3.TabIndex = 0
        Me.FolderChk3.TabStop = False
        Me.FolderChk3.Text = "SvFolder3"
        Me.FolderChk3.UseVisualStyleBackColor = True
        '
        'FolderChk2
        '
        Me.FolderChk2.AutoSize = True
        Me.FolderChk2.ForeColor = System.Drawing.Color.Lime
        Me.FolderChk2.Location = New System.Drawing.Point(6, 148)
        Me.FolderChk2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FolderChk2.Name = "FolderChk2"
        Me.FolderChk2.Size = New System.Drawing.Size(74, 17)
        Me.FolderChk2.TabIndex = 0
        Me.FolderChk2.TabStop = False
        Me.FolderChk2.Text = "SvFolder2"
        Me.FolderChk2.UseVisualStyleBackColor = True
        '
        'FolderChk1
        '
        Me.FolderChk1.AutoSize = True
        Me.FolderChk1.ForeColor = System.Drawing.Color.Lime
        Me.FolderChk1.Location = New System.Drawing.Point(6, 131)
        Me.FolderChk1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FolderChk1.Name = "FolderChk1"
        Me.FolderChk1.Size = New System.Drawing.Size(74, 17)
        Me.FolderChk1.TabIndex = 0
        Me.FolderChk1.TabStop = False
        Me.FolderChk1.Text = "SvFolder1"
        Me.FolderChk1.UseVisualStyleBackColor = True
        '
        'FileLiknerisActive
        '
        Me.FileLiknerisActive.AutoSize = True
        Me.FileLiknerisActive.ForeColor = System.Drawing.Color.Lime
        Me.FileLiknerisActive.Location = New System.Drawing.Point(392, 73)
        Me.FileLiknerisActive.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FileLiknerisActive.Name = "FileLiknerisActive"
        Me.FileLiknerisActive.Size = New System.Drawing.Size(108, 17)
        Me.FileLiknerisActive.TabIndex = 0
        Me.FileLiknerisActive.TabStop = False
        Me.FileLiknerisActive.Text = "isFileLiknerActive"
        Me.FileLiknerisActive.UseVisualStyleBackColor = True
        '
        'PCclientsNotPublicChk
        '
        Me.PCclientsNotPublicChk.AutoSize = True
        Me.PCclientsNotPublicChk.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCclientsNotPublicChk.ForeColor = System.Drawing.Color.Lime
        Me.PCclientsNotPublicChk.Location = New System.Drawing.Point(7, 225)
        Me.PCclientsNotPublicChk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PCclientsNotPublicChk.Name = "PCclientsNotPublicChk"
        Me.PCclientsNotPublicChk.Size = New System.Drawing.Size(171, 19)
        Me.PCclientsNotPublicChk.TabIndex = 0
        Me.PCclientsNotPublicChk.TabStop = False
        Me.PCclientsNotPublicChk.Text = "PCclients instead of Public Account"
        Me.PCclientsNotPublicChk.UseVisualStyleBackColor = True
        '
        'LicenseBox
        '
        Me.LicenseBox.BackColor = System.Drawing.Color.Black
        Me.LicenseBox.ForeColor = System.Drawing.Color.Lime
        Me.LicenseBox.FormattingEnabled = True
        Me.LicenseBox.Location = New System.Drawing.Point(245, 4)
        Me.LicenseBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LicenseBox.Name = "LicenseBox"
        Me.LicenseBox.Size = New System.Drawing.Size(149, 21)
        Me.LicenseBox.TabIndex = 0
        Me.LicenseBox.TabStop = False
        '
        'GameHashIDsCmbx
        '
        Me.GameHashIDsCmbx.BackColor = System.Drawing.Color.Black
        Me.GameHashIDsCmbx.ForeColor = System.Drawing.Color.Lime
        Me.GameHashIDsCmbx.FormattingEnabled = True
        Me.GameHashIDsCmbx.Location = New System.Drawing.Point(95, 4)
        Me.GameHashIDsCmbx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GameHashIDsCmbx.Name = "GameHashIDsCmbx"
        Me.GameHashIDsCmbx.Size = New System.Drawing.Size(145, 21)
        Me.GameHashIDsCmbx.TabIndex = 0
        Me.GameHashIDsCmbx.TabStop = False
        '
        'GSsrvDbPathLbl
        '
        Me.GSsrvDbPathLbl.AutoSize = True
        Me.GSsrvDbPathLbl.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GSsrvDbPathLbl.ForeColor = System.Drawing.Color.Lime
        Me.GSsrvDbPathLbl.Location = New System.Drawing.Point(86, 281)
        Me.GSsrvDbPathLbl.Name = "GSsrvDbPathLbl"
        Me.GSsrvDbPathLbl.Size = New System.Drawing.Size(63, 15)
        Me.GSsrvDbPathLbl.TabIndex = 0
        Me.GSsrvDbPathLbl.Text = "GSsrvDbPath"
        '
        'LastUserLbl
        '
        Me.LastUserLbl.AutoSize = True
        Me.LastUserLbl.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastUserLbl.ForeColor = System.Drawing.Color.Lime
        Me.LastUserLbl.Location = New System.Drawing.Point(4, 262)
        Me.LastUserLbl.Name = "LastUserLbl"
        Me.LastUserLbl.Size = New System.Drawing.Size(56, 15)
        Me.LastUserLbl.TabIndex = 0
        Me.LastUserLbl.Text = "LastUserLbl"
        '
        'TheServerActSaveLocLbl
        '
        Me.TheServerActSaveLocLbl.AutoSize = True
        Me.TheServerActSaveLocLbl.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TheServerActSaveLocLbl.ForeColor = System.Drawing.Color.Lime
        Me.TheServerActSaveLocLbl.Location = New System.Drawing.Point(11, 206)
        Me.TheServerActSaveLocLbl.Name = "TheServerActSaveLocLbl"
        Me.TheServerActSaveLocLbl.Size = New System.Drawing.Size(0, 15)
        Me.TheServerActSaveLocLbl.TabIndex = 0
        '
        'RunGamePathLbl
        '
        Me.RunGamePathLbl.AutoSize = True
        Me.RunGamePathLbl.ForeColor = System.Drawing.Color.Lime
        Me.RunGamePathLbl.Location = New System.Drawing.Point(4, 115)
        Me.RunGamePathLbl.Name = "RunGamePathLbl"
        Me.RunGamePathLbl.Size = New System.Drawing.Size(91, 13)
        Me.RunGamePathLbl.TabIndex = 0
        Me.RunGamePathLbl.Text = "RunGamePathLbl"
        '
        'NoItemsLbl
        '
        Me.NoItemsLbl.AutoSize = True
        Me.NoItemsLbl.ForeColor = System.Drawing.Color.Lime
        Me.NoItemsLbl.Location = New System.Drawing.Point(404, 9)
        Me.NoItemsLbl.Name = "NoItemsLbl"
        Me.NoItemsLbl.Size = New System.Drawing.Size(13, 13)
        Me.NoItemsLbl.TabIndex = 0
        Me.NoItemsLbl.Text = "0"
        '
        'newinstanceLbl
        '
        Me.newinstanceLbl.AutoSize = True
        Me.newinstanceLbl.ForeColor = System.Drawing.Color.Lime
        Me.newinstanceLbl.Location = New System.Drawing.Point(4, 46)
        Me.newinstanceLbl.Name = "newinstanceLbl"
        Me.newinstanceLbl.Size = New System.Drawing.Size(13, 13)
        Me.newinstanceLbl.TabIndex = 0
        Me.newinstanceLbl.Text = "0"
        '
        'ArgumentsLbl
        '
        Me.ArgumentsLbl.AutoSize = True
        Me.ArgumentsLbl.ForeColor = System.Drawing.Color.Lime
        Me.ArgumentsLbl.Location = New System.Drawing.Point(4, 102)
        Me.ArgumentsLbl.Name = "ArgumentsLbl"
        Me.ArgumentsLbl.Size = New System.Drawing.Size(71, 13)
        Me.ArgumentsLbl.TabIndex = 0
        Me.ArgumentsLbl.Text = "ArgumentsLbl"
        '
        'GameAppLbl
        '
        Me.GameAppLbl.AutoSize = True
        Me.GameAppLbl.ForeColor = System.Drawing.Color.Lime
        Me.GameAppLbl.Location = New System.Drawing.Point(4, 89)
        Me.GameAppLbl.Name = "GameAppLbl"
        Me.GameAppLbl.Size = New System.Drawing.Size(68, 13)
        Me.GameAppLbl.TabIndex = 0
        Me.GameAppLbl.Text = "GameAppLbl"
        '
        'GameDirectoryLbl
        '
        Me.GameDirectoryLbl.AutoSize = True
        Me.GameDirectoryLbl.ForeColor = System.Drawing.Color.Lime
        Me.GameDirectoryLbl.Location = New System.Drawing.Point(4, 74)
        Me.GameDirectoryLbl.Name = "GameDirectoryLbl"
        Me.GameDirectoryLbl.Size = New System.Drawing.Size(91, 13)
        Me.GameDirectoryLbl.TabIndex = 0
        Me.GameDirectoryLbl.Text = "GameDirectoryLbl"
        '
        'GameTitlelbl
        '
        Me.GameTitlelbl.AutoSize = True
        Me.GameTitlelbl.ForeColor = System.Drawing.Color.Lime
        Me.GameTitlelbl.Location = New System.Drawing.Point(4, 61)
        Me.GameTitlelbl.Name = "GameTitlelbl"
        Me.GameTitlelbl.Size = New System.Drawing.Size(65, 13)
        Me.GameTitlelbl.TabIndex = 0
        Me.GameTitlelbl.Text = "GameTitlelbl"
        '
        'LastPlayed
        '
        Me.LastPlayed.AutoSize = True
        Me.LastPlayed.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastPlayed.ForeColor = System.Drawing.Color.Lime
        Me.LastPlayed.Location = New System.Drawing.Point(4, 243)
        Me.LastPlayed.Name = "LastPlayed"
        Me.LastPlayed.Size = New System.Drawing.Size(53, 15)
        Me.LastPlayed.TabIndex = 0
        Me.LastPlayed.Text = "LastPlayed"
        '
        'rlbl
        '
        Me.rlbl.AutoSize = True
        Me.rlbl.ForeColor = System.Drawing.Color.Lime
        Me.rlbl.Location = New System.Drawing.Point(394, 182)
        Me.rlbl.Name = "rlbl"
        Me.rlbl.Size = New System.Drawing.Size(0, 13)
        Me.rlbl.TabIndex = 0
        '
        'DefaultThemeLbl
        '
        Me.DefaultThemeLbl.AutoSize = True
        Me.DefaultThemeLbl.ForeColor = System.Drawing.Color.Lime
        Me.DefaultThemeLbl.Location = New System.Drawing.Point(395, 191)
        Me.DefaultThemeLbl.Name = "DefaultThemeLbl"
        Me.DefaultThemeLbl.Size = New System.Drawing.Size(74, 13)
        Me.DefaultThemeLbl.TabIndex = 0
        Me.DefaultThemeLbl.Text = "DefaultTheme"
        '
        'GameHashIDLbl
        '
        Me.GameHashIDLbl.AutoSize = True
        Me.GameHashIDLbl.ForeColor = System.Drawing.Color.Lime
        Me.GameHashIDLbl.Location = New System.Drawing.Point(4, 6)
        Me.GameHashIDLbl.Name = "GameHashIDLbl"
        Me.GameHashIDLbl.Size = New System.Drawing.Size(85, 13)
        Me.GameHashIDLbl.TabIndex = 0
        Me.GameHashIDLbl.Text = "GameHashIDLbl"
        '
        'MemberLvl
        '
        Me.MemberLvl.AutoSize = True
        Me.MemberLvl.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemberLvl.ForeColor = System.Drawing.Color.Lime
        Me.MemberLvl.Location = New System.Drawing.Point(114, 262)
        Me.MemberLvl.Name = "MemberLvl"
        Me.MemberLvl.Size = New System.Drawing.Size(12, 15)
        Me.MemberLvl.TabIndex = 0
        Me.MemberLvl.Text = "0"
        '
        'TotalGenGameLbl
        '
        Me.TotalGenGameLbl.AutoSize = True
        Me.TotalGenGameLbl.BackColor = System.Drawing.Color.Transparent
        Me.TotalGenGameLbl.ForeColor = System.Drawing.Color.Lime
        Me.TotalGenGameLbl.Location = New System.Drawing.Point(2, 33)
        Me.TotalGenGameLbl.Name = "TotalGenGameLbl"
        Me.TotalGenGameLbl.Size = New System.Drawing.Size(67, 13)
        Me.TotalGenGameLbl.TabIndex = 0
        Me.TotalGenGameLbl.Text = "Total Games"
        Me.TotalGenGameLbl.Visible = False
        '
        'loginStatus
        '
        Me.loginStatus.AutoSize = True
        Me.loginStatus.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loginStatus.ForeColor = System.Drawing.Color.Lime
        Me.loginStatus.Location = New System.Drawing.Point(133, 261)
        Me.loginStatus.Name = "loginStatus"
        Me.loginStatus.Size = New System.Drawing.Size(19, 15)
        Me.loginStatus.TabIndex = 0
        Me.loginStatus.Text = "out"
        '
        'SettingsPanel
        '
        Me.SettingsPanel.BackColor = System.Drawing.Color.Transparent
        Me.SettingsPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SettingsPanel.Controls.Add(Me.AccSetSubBtn)
        Me.SettingsPanel.Controls.Add(Me.Settings)
        Me.SettingsPanel.Controls.Add(Me.SaveSetSubBtn)
        Me.SettingsPanel.Location = New System.Drawing.Point(275, 203)
        Me.SettingsPanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SettingsPanel.Name = "SettingsPanel"
        Me.SettingsPanel.Size = New System.Drawing.Size(116, 92)
        Me.SettingsPanel.TabIndex = 0
        Me.SettingsPanel.Visible = False
        '
        'AccSetSubBtn
        '
        Me.AccSetSubBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AccSetSubBtn.BackColor = System.Drawing.Color.Transparent
        Me.AccSetSubBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AccSetSubBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccSetSubBtn.FlatAppearance.BorderSize = 0
        Me.AccSetSubBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.AccSetSubBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.AccSetSubBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AccSetSubBtn.ForeColor = System.Drawing.Color.Gray
        Me.AccSetSubBtn.Location = New System.Drawing.Point(8, 7)
        Me.AccSetSubBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.AccSetSubBtn.Name = "AccSetSubBtn"
        Me.AccSetSubBtn.Size = New System.Drawing.Size(100, 22)
        Me.AccSetSubBtn.TabIndex = 0
        Me.AccSetSubBtn.Text = "Account Setting"
        Me.AccSetSubBtn.UseVisualStyleBackColor = False
        '
        'Settings
        '
        Me.Settings.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Settings.BackColor = System.Drawing.Color.Transparent
        Me.Settings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Settings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Settings.FlatAppearance.BorderSize = 0
        Me.Settings.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Settings.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Settings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings.ForeColor = System.Drawing.Color.Gray
        Me.Settings.Location = New System.Drawing.Point(8, 34)
        Me.Settings.Margin = New System.Windows.Forms.Padding(0)
        Me.Settings.Name = "Settings"
        Me.Settings.Size = New System.Drawing.Size(100, 22)
        Me.Settings.TabIndex = 1
        Me.Settings.Text = "App Settings"
        Me.Settings.UseVisualStyleBackColor = False
        Me.Settings.Visible = False
        '
        'SaveSetSubBtn
        '
        Me.SaveSetSubBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SaveSetSubBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveSetSubBtn.Enabled = False
        Me.SaveSetSubBtn.FlatAppearance.BorderSize = 0
        Me.SaveSetSubBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SaveSetSubBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.SaveSetSubBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveSetSubBtn.ForeColor = System.Drawing.Color.Gray
        Me.SaveSetSubBtn.Location = New System.Drawing.Point(8, 61)
        Me.SaveSetSubBtn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SaveSetSubBtn.Name = "SaveSetSubBtn"
        Me.SaveSetSubBtn.Size = New System.Drawing.Size(100, 22)
        Me.SaveSetSubBtn.TabIndex = 0
        Me.SaveSetSubBtn.Text = "Save Manager"
        Me.SaveSetSubBtn.UseVisualStyleBackColor = True
        '
        'ProgressPanel
        '
        Me.ProgressPanel.BackColor = System.Drawing.Color.Transparent
        Me.ProgressPanel.Controls.Add(Me.progressinfotxt)
        Me.ProgressPanel.Controls.Add(Me.ProgressTitle)
        Me.ProgressPanel.Controls.Add(Me.PrcntageLbl)
        Me.ProgressPanel.Controls.Add(Me.ProgressBar1)
        Me.ProgressPanel.Location = New System.Drawing.Point(15, 217)
        Me.ProgressPanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProgressPanel.Name = "ProgressPanel"
        Me.ProgressPanel.Size = New System.Drawing.Size(220, 48)
        Me.ProgressPanel.TabIndex = 0
        '
        'ProgressTitle
        '
        Me.ProgressTitle.AutoSize = True
        Me.ProgressTitle.BackColor = System.Drawing.Color.Transparent
        Me.ProgressTitle.Font = New System.Drawing.Font("Candara", 8.25!, System.Drawing.FontStyle.Italic)
        Me.ProgressTitle.ForeColor = System.Drawing.Color.Gray
        Me.ProgressTitle.Location = New System.Drawing.Point(5, 30)
        Me.ProgressTitle.Name = "ProgressTitle"
        Me.ProgressTitle.Size = New System.Drawing.Size(57, 13)
        Me.ProgressTitle.TabIndex = 0
        Me.ProgressTitle.Text = "CalteLor"
        '
        'InitialGenSBkgWkr
        '
        Me.InitialGenSBkgWkr.WorkerReportsProgress = True
        Me.InitialGenSBkgWkr.WorkerSupportsCancellation = True
        '
        'MsgLbl
        '
        Me.MsgLbl.BackColor = System.Drawing.Color.Transparent
        Me.MsgLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MsgLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MsgLbl.Location = New System.Drawing.Point(3, 227)
        Me.MsgLbl.Name = "MsgLbl"
        Me.MsgLbl.Size = New System.Drawing.Size(203, 30)
        Me.MsgLbl.TabIndex = 0
        Me.MsgLbl.Text = "Pls. wait I'm busy..."
        Me.MsgLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MsgLbl.UseWaitCursor = True
        Me.MsgLbl.Visible = False
        '
        'LogoutBtn
        '
        Me.LogoutBtn.AutoSize = True
        Me.LogoutBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LogoutBtn.BackColor = System.Drawing.Color.Transparent
        Me.LogoutBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LogoutBtn.Enabled = False
        Me.LogoutBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.LogoutBtn.FlatAppearance.BorderSize = 0
        Me.LogoutBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.LogoutBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.LogoutBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LogoutBtn.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogoutBtn.ForeColor = System.Drawing.Color.Gray
        Me.LogoutBtn.Location = New System.Drawing.Point(26, 282)
        Me.LogoutBtn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LogoutBtn.Name = "LogoutBtn"
        Me.LogoutBtn.Size = New System.Drawing.Size(79, 25)
        Me.LogoutBtn.TabIndex = 0
        Me.LogoutBtn.TabStop = False
        Me.LogoutBtn.Text = "LOGOUT    "
        Me.LogoutBtn.UseVisualStyleBackColor = False
        Me.LogoutBtn.Visible = False
        '
        'SettingsBtn
        '
        Me.SettingsBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SettingsBtn.BackColor = System.Drawing.Color.Transparent
        Me.SettingsBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SettingsBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SettingsBtn.FlatAppearance.BorderSize = 0
        Me.SettingsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SettingsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.SettingsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsBtn.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.SettingsBtn.Location = New System.Drawing.Point(6, 4)
        Me.SettingsBtn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SettingsBtn.Name = "SettingsBtn"
        Me.SettingsBtn.Size = New System.Drawing.Size(79, 25)
        Me.SettingsBtn.TabIndex = 0
        Me.SettingsBtn.TabStop = False
        Me.SettingsBtn.Text = " SETTINGS"
        Me.SettingsBtn.UseVisualStyleBackColor = False
        Me.SettingsBtn.Visible = False
        '
        'RegisterBtn
        '
        Me.RegisterBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.RegisterBtn.BackColor = System.Drawing.Color.Transparent
        Me.RegisterBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RegisterBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.RegisterBtn.FlatAppearance.BorderSize = 0
        Me.RegisterBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.RegisterBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.RegisterBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RegisterBtn.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegisterBtn.ForeColor = System.Drawing.Color.Gray
        Me.RegisterBtn.Location = New System.Drawing.Point(147, 284)
        Me.RegisterBtn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RegisterBtn.Name = "RegisterBtn"
        Me.RegisterBtn.Size = New System.Drawing.Size(79, 25)
        Me.RegisterBtn.TabIndex = 0
        Me.RegisterBtn.TabStop = False
        Me.RegisterBtn.Text = " REGISTER"
        Me.RegisterBtn.UseVisualStyleBackColor = False
        Me.RegisterBtn.Visible = False
        '
        'Delay
        '
        Me.Delay.Interval = 1000
        '
        'LannovoLauncherV2
        '
        Me.LannovoLauncherV2.BackColor = System.Drawing.Color.Transparent
        Me.LannovoLauncherV2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LannovoLauncherV2.ForeColor = System.Drawing.Color.Gray
        Me.LannovoLauncherV2.Location = New System.Drawing.Point(21, 43)
        Me.LannovoLauncherV2.Name = "LannovoLauncherV2"
        Me.LannovoLauncherV2.Size = New System.Drawing.Size(206, 39)
        Me.LannovoLauncherV2.TabIndex = 4
        Me.LannovoLauncherV2.Text = "AutoSave"
        Me.LannovoLauncherV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GenList
        '
        Me.GenList.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.GenList.BackgroundImageTiled = True
        Me.GenList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader7, Me.ColumnHeader2})
        Me.GenList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenList.FullRowSelect = True
        Me.GenList.GridLines = True
        Me.GenList.HideSelection = False
        Me.GenList.Location = New System.Drawing.Point(26, 366)
        Me.GenList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GenList.MultiSelect = False
        Me.GenList.Name = "GenList"
        Me.GenList.Size = New System.Drawing.Size(10, 10)
        Me.GenList.TabIndex = 0
        Me.GenList.TabStop = False
        Me.GenList.UseCompatibleStateImageBehavior = False
        Me.GenList.View = System.Windows.Forms.View.Details
        Me.GenList.Visible = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "No."
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Link Name"
        Me.ColumnHeader5.Width = 200
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Link Folder"
        Me.ColumnHeader7.Width = 200
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Location Path"
        Me.ColumnHeader2.Width = 334
        '
        'ActivateBtn
        '
        Me.ActivateBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ActivateBtn.BackColor = System.Drawing.Color.Transparent
        Me.ActivateBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActivateBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ActivateBtn.FlatAppearance.BorderSize = 0
        Me.ActivateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ActivateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ActivateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActivateBtn.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivateBtn.ForeColor = System.Drawing.Color.Gray
        Me.ActivateBtn.Location = New System.Drawing.Point(170, 4)
        Me.ActivateBtn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ActivateBtn.Name = "ActivateBtn"
        Me.ActivateBtn.Size = New System.Drawing.Size(79, 25)
        Me.ActivateBtn.TabIndex = 6
        Me.ActivateBtn.TabStop = False
        Me.ActivateBtn.Text = "ABOUT"
        Me.ActivateBtn.UseVisualStyleBackColor = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipText = "I'm here"
        Me.NotifyIcon1.ContextMenuStrip = Me.LannoVoMenu
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Visible = True
        '
        'LannoVoMenu
        '
        Me.LannoVoMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowHideToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ActivateToolStripMenuItem, Me.CheckUpdatesToolStripMenuItem, Me.LockScreenToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.LannoVoMenu.Name = "LannoVoMenu"
        Me.LannoVoMenu.Size = New System.Drawing.Size(171, 136)
        '
        'ShowHideToolStripMenuItem
        '
        Me.ShowHideToolStripMenuItem.Name = "ShowHideToolStripMenuItem"
        Me.ShowHideToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ShowHideToolStripMenuItem.Text = "Show / Hide"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ActivateToolStripMenuItem
        '
        Me.ActivateToolStripMenuItem.Name = "ActivateToolStripMenuItem"
        Me.ActivateToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ActivateToolStripMenuItem.Text = "Activate"
        '
        'CheckUpdatesToolStripMenuItem
        '
        Me.CheckUpdatesToolStripMenuItem.Name = "CheckUpdatesToolStripMenuItem"
        Me.CheckUpdatesToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.CheckUpdatesToolStripMenuItem.Text = "Check for updates"
        '
        'LockScreenToolStripMenuItem
        '
        Me.LockScreenToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LockScreenToolStripMenuItem.Name = "LockScreenToolStripMenuItem"
        Me.LockScreenToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.LockScreenToolStripMenuItem.Text = "Lock Screen"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'RegExportTimer
        '
        Me.RegExportTimer.Interval = 1000
        '
        'XminBtn
        '
        Me.XminBtn.AutoSize = True
        Me.XminBtn.BackColor = System.Drawing.Color.Transparent
        Me.XminBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.XminBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XminBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XminBtn.Location = New System.Drawing.Point(209, 2)
        Me.XminBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.XminBtn.Name = "XminBtn"
        Me.XminBtn.Size = New System.Drawing.Size(16, 13)
        Me.XminBtn.TabIndex = 7
        Me.XminBtn.Text = "▼"
        Me.XminBtn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusPn
        '
        Me.StatusPn.BackColor = System.Drawing.Color.Transparent
        Me.StatusPn.Controls.Add(Me.TimeDisplayLbl)
        Me.StatusPn.Controls.Add(Me.MaxProgressLbl)
        Me.StatusPn.Controls.Add(Me.PointsPerCompleteLbl)
        Me.StatusPn.Controls.Add(Me.SpeedBoostLbl)
        Me.StatusPn.Controls.Add(Me.ProgressBar2ForeColor)
        Me.StatusPn.Controls.Add(Me.ProgressBar2BackColor)
        Me.StatusPn.Controls.Add(Me.ProgressBar1ForeColor)
        Me.StatusPn.Controls.Add(Me.ProgressBar1BackColor)
        Me.StatusPn.Controls.Add(Me.SystemPointsLbl)
        Me.StatusPn.Controls.Add(Me.LevelLbl)
        Me.StatusPn.Controls.Add(Me.RankLbl)
        Me.StatusPn.Controls.Add(Me.PointSystemProgressLbl)
        Me.StatusPn.Controls.Add(Me.PointSystemPercentLbl)
        Me.StatusPn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StatusPn.Location = New System.Drawing.Point(258, 118)
        Me.StatusPn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StatusPn.Name = "StatusPn"
        Me.StatusPn.Size = New System.Drawing.Size(220, 78)
        Me.StatusPn.TabIndex = 8
        Me.StatusPn.Visible = False
        '
        'TimeDisplayLbl
        '
        Me.TimeDisplayLbl.AutoSize = True
        Me.TimeDisplayLbl.BackColor = System.Drawing.Color.Transparent
        Me.TimeDisplayLbl.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeDisplayLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TimeDisplayLbl.Location = New System.Drawing.Point(52, 6)
        Me.TimeDisplayLbl.Name = "TimeDisplayLbl"
        Me.TimeDisplayLbl.Size = New System.Drawing.Size(0, 13)
        Me.TimeDisplayLbl.TabIndex = 15
        '
        'MaxProgressLbl
        '
        Me.MaxProgressLbl.AutoSize = True
        Me.MaxProgressLbl.Font = New System.Drawing.Font("Expressway Rg", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxProgressLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaxProgressLbl.Location = New System.Drawing.Point(95, 39)
        Me.MaxProgressLbl.Name = "MaxProgressLbl"
        Me.MaxProgressLbl.Size = New System.Drawing.Size(43, 13)
        Me.MaxProgressLbl.TabIndex = 14
        Me.MaxProgressLbl.Text = "120/120"
        '
        'PointsPerCompleteLbl
        '
        Me.PointsPerCompleteLbl.AutoSize = True
        Me.PointsPerCompleteLbl.BackColor = System.Drawing.Color.Transparent
        Me.PointsPerCompleteLbl.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointsPerCompleteLbl.ForeColor = System.Drawing.Color.LimeGreen
        Me.PointsPerCompleteLbl.Location = New System.Drawing.Point(6, 58)
        Me.PointsPerCompleteLbl.Name = "PointsPerCompleteLbl"
        Me.PointsPerCompleteLbl.Size = New System.Drawing.Size(0, 13)
        Me.PointsPerCompleteLbl.TabIndex = 14
        '
        'SpeedBoostLbl
        '
        Me.SpeedBoostLbl.AutoSize = True
        Me.SpeedBoostLbl.BackColor = System.Drawing.Color.Transparent
        Me.SpeedBoostLbl.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedBoostLbl.ForeColor = System.Drawing.Color.LimeGreen
        Me.SpeedBoostLbl.Location = New System.Drawing.Point(111, 22)
        Me.SpeedBoostLbl.Name = "SpeedBoostLbl"
        Me.SpeedBoostLbl.Size = New System.Drawing.Size(0, 13)
        Me.SpeedBoostLbl.TabIndex = 14
        Me.SpeedBoostLbl.Visible = False
        '
        'ProgressBar2ForeColor
        '
        Me.ProgressBar2ForeColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProgressBar2ForeColor.Location = New System.Drawing.Point(4, 46)
        Me.ProgressBar2ForeColor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProgressBar2ForeColor.Name = "ProgressBar2ForeColor"
        Me.ProgressBar2ForeColor.Size = New System.Drawing.Size(100, 5)
        Me.ProgressBar2ForeColor.TabIndex = 10
        '
        'ProgressBar2BackColor
        '
        Me.ProgressBar2BackColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ProgressBar2BackColor.Location = New System.Drawing.Point(110, 46)
        Me.ProgressBar2BackColor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProgressBar2BackColor.Name = "ProgressBar2BackColor"
        Me.ProgressBar2BackColor.Size = New System.Drawing.Size(100, 5)
        Me.ProgressBar2BackColor.TabIndex = 11
        '
        'ProgressBar1ForeColor
        '
        Me.ProgressBar1ForeColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProgressBar1ForeColor.Location = New System.Drawing.Point(4, 40)
        Me.ProgressBar1ForeColor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProgressBar1ForeColor.Name = "ProgressBar1ForeColor"
        Me.ProgressBar1ForeColor.Size = New System.Drawing.Size(100, 5)
        Me.ProgressBar1ForeColor.TabIndex = 9
        '
        'ProgressBar1BackColor
        '
        Me.ProgressBar1BackColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ProgressBar1BackColor.Location = New System.Drawing.Point(110, 40)
        Me.ProgressBar1BackColor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProgressBar1BackColor.Name = "ProgressBar1BackColor"
        Me.ProgressBar1BackColor.Size = New System.Drawing.Size(100, 5)
        Me.ProgressBar1BackColor.TabIndex = 10
        '
        'SystemPointsLbl
        '
        Me.SystemPointsLbl.BackColor = System.Drawing.Color.Transparent
        Me.SystemPointsLbl.Font = New System.Drawing.Font("Expressway Rg", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemPointsLbl.ForeColor = System.Drawing.Color.Gray
        Me.SystemPointsLbl.Location = New System.Drawing.Point(1, 54)
        Me.SystemPointsLbl.Name = "SystemPointsLbl"
        Me.SystemPointsLbl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SystemPointsLbl.Size = New System.Drawing.Size(218, 22)
        Me.SystemPointsLbl.TabIndex = 6
        Me.SystemPointsLbl.Text = "0"
        Me.SystemPointsLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LevelLbl
        '
        Me.LevelLbl.AutoSize = True
        Me.LevelLbl.BackColor = System.Drawing.Color.Transparent
        Me.LevelLbl.Font = New System.Drawing.Font("Expressway Rg", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLbl.ForeColor = System.Drawing.Color.Gray
        Me.LevelLbl.Location = New System.Drawing.Point(4, 8)
        Me.LevelLbl.MaximumSize = New System.Drawing.Size(50, 14)
        Me.LevelLbl.MinimumSize = New System.Drawing.Size(25, 14)
        Me.LevelLbl.Name = "LevelLbl"
        Me.LevelLbl.Size = New System.Drawing.Size(38, 14)
        Me.LevelLbl.TabIndex = 5
        Me.LevelLbl.Text = "Lvl.: 14"
        '
        'RankLbl
        '
        Me.RankLbl.BackColor = System.Drawing.Color.Transparent
        Me.RankLbl.Font = New System.Drawing.Font("Agency", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankLbl.ForeColor = System.Drawing.Color.Gray
        Me.RankLbl.Location = New System.Drawing.Point(117, 8)
        Me.RankLbl.Name = "RankLbl"
        Me.RankLbl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RankLbl.Size = New System.Drawing.Size(100, 14)
        Me.RankLbl.TabIndex = 4
        Me.RankLbl.Text = "Rank: Silver"
        Me.RankLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PointSystemProgressLbl
        '
        Me.PointSystemProgressLbl.AutoSize = True
        Me.PointSystemProgressLbl.BackColor = System.Drawing.Color.Transparent
        Me.PointSystemProgressLbl.Font = New System.Drawing.Font("Agency", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointSystemProgressLbl.ForeColor = System.Drawing.Color.Gray
        Me.PointSystemProgressLbl.Location = New System.Drawing.Point(3, 26)
        Me.PointSystemProgressLbl.Name = "PointSystemProgressLbl"
        Me.PointSystemProgressLbl.Size = New System.Drawing.Size(135, 9)
        Me.PointSystemProgressLbl.TabIndex = 1
        Me.PointSystemProgressLbl.Text = "Point System Progress"
        '
        'PointSystemPercentLbl
        '
        Me.PointSystemPercentLbl.BackColor = System.Drawing.Color.Transparent
        Me.PointSystemPercentLbl.Font = New System.Drawing.Font("Expressway Rg", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointSystemPercentLbl.ForeColor = System.Drawing.Color.Gray
        Me.PointSystemPercentLbl.Location = New System.Drawing.Point(167, 22)
        Me.PointSystemPercentLbl.Name = "PointSystemPercentLbl"
        Me.PointSystemPercentLbl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PointSystemPercentLbl.Size = New System.Drawing.Size(50, 14)
        Me.PointSystemPercentLbl.TabIndex = 2
        Me.PointSystemPercentLbl.Text = "0"
        Me.PointSystemPercentLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'ItemShopLocationPn
        '
        Me.ItemShopLocationPn.BackColor = System.Drawing.Color.Transparent
        Me.ItemShopLocationPn.Controls.Add(Me.TOPLbl)
        Me.ItemShopLocationPn.Controls.Add(Me.TopPn)
        Me.ItemShopLocationPn.Controls.Add(Me.StorePn)
        Me.ItemShopLocationPn.Controls.Add(Me.ShopLbl)
        Me.ItemShopLocationPn.Controls.Add(Me.BagLbl)
        Me.ItemShopLocationPn.Controls.Add(Me.BagPn)
        Me.ItemShopLocationPn.Location = New System.Drawing.Point(503, 6)
        Me.ItemShopLocationPn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ItemShopLocationPn.Name = "ItemShopLocationPn"
        Me.ItemShopLocationPn.Size = New System.Drawing.Size(47, 160)
        Me.ItemShopLocationPn.TabIndex = 9
        Me.ItemShopLocationPn.Visible = False
        '
        'TOPLbl
        '
        Me.TOPLbl.AutoSize = True
        Me.TOPLbl.BackColor = System.Drawing.Color.Transparent
        Me.TOPLbl.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOPLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TOPLbl.Location = New System.Drawing.Point(8, 139)
        Me.TOPLbl.Name = "TOPLbl"
        Me.TOPLbl.Size = New System.Drawing.Size(28, 13)
        Me.TOPLbl.TabIndex = 14
        Me.TOPLbl.Text = "TOP"
        '
        'TopPn
        '
        Me.TopPn.BackgroundImage = My.Resources.Resources.TOP
        Me.TopPn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TopPn.Location = New System.Drawing.Point(7, 108)
        Me.TopPn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TopPn.Name = "TopPn"
        Me.TopPn.Size = New System.Drawing.Size(32, 32)
        Me.TopPn.TabIndex = 13
        '
        'StorePn
        '
        Me.StorePn.BackgroundImage = My.Resources.Resources.StoreMini1
        Me.StorePn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StorePn.Location = New System.Drawing.Point(8, 1)
        Me.StorePn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StorePn.Name = "StorePn"
        Me.StorePn.Size = New System.Drawing.Size(35, 32)
        Me.StorePn.TabIndex = 0
        '
        'ShopLbl
        '
        Me.ShopLbl.AutoSize = True
        Me.ShopLbl.BackColor = System.Drawing.Color.Transparent
        Me.ShopLbl.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShopLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShopLbl.Location = New System.Drawing.Point(7, 33)
        Me.ShopLbl.Name = "ShopLbl"
        Me.ShopLbl.Size = New System.Drawing.Size(36, 13)
        Me.ShopLbl.TabIndex = 1
        Me.ShopLbl.Text = "SHOP"
        '
        'BagLbl
        '
        Me.BagLbl.AutoSize = True
        Me.BagLbl.BackColor = System.Drawing.Color.Transparent
        Me.BagLbl.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BagLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BagLbl.Location = New System.Drawing.Point(8, 87)
        Me.BagLbl.Name = "BagLbl"
        Me.BagLbl.Size = New System.Drawing.Size(32, 13)
        Me.BagLbl.TabIndex = 1
        Me.BagLbl.Text = " BAG "
        '
        'BagPn
        '
        Me.BagPn.BackgroundImage = My.Resources.Resources.Fasticon_Surf_Bag_128
        Me.BagPn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BagPn.Location = New System.Drawing.Point(7, 54)
        Me.BagPn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BagPn.Name = "BagPn"
        Me.BagPn.Size = New System.Drawing.Size(32, 34)
        Me.BagPn.TabIndex = 0
        '
        'KickThisOnlineCmb
        '
        Me.KickThisOnlineCmb.FormattingEnabled = True
        Me.KickThisOnlineCmb.Location = New System.Drawing.Point(800, 0)
        Me.KickThisOnlineCmb.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.KickThisOnlineCmb.Name = "KickThisOnlineCmb"
        Me.KickThisOnlineCmb.Size = New System.Drawing.Size(121, 21)
        Me.KickThisOnlineCmb.TabIndex = 12
        Me.KickThisOnlineCmb.Visible = False
        '
        'MenuPn
        '
        Me.MenuPn.BackColor = System.Drawing.Color.Transparent
        Me.MenuPn.Controls.Add(Me.SPINLbl)
        Me.MenuPn.Controls.Add(Me.DailySpinPn)
        Me.MenuPn.Controls.Add(Me.GuideLbl)
        Me.MenuPn.Controls.Add(Me.GameMenuLbl)
        Me.MenuPn.Controls.Add(Me.GuidePan)
        Me.MenuPn.Controls.Add(Me.GameMenuPn)
        Me.MenuPn.Location = New System.Drawing.Point(561, 7)
        Me.MenuPn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MenuPn.Name = "MenuPn"
        Me.MenuPn.Size = New System.Drawing.Size(47, 160)
        Me.MenuPn.TabIndex = 13
        Me.MenuPn.Visible = False
        '
        'SPINLbl
        '
        Me.SPINLbl.AutoSize = True
        Me.SPINLbl.BackColor = System.Drawing.Color.Transparent
        Me.SPINLbl.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPINLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SPINLbl.Location = New System.Drawing.Point(2, 86)
        Me.SPINLbl.Name = "SPINLbl"
        Me.SPINLbl.Size = New System.Drawing.Size(37, 13)
        Me.SPINLbl.TabIndex = 18
        Me.SPINLbl.Text = "   SPIN"
        Me.SPINLbl.Visible = False
        '
        'DailySpinPn
        '
        Me.DailySpinPn.BackgroundImage = CType(resources.GetObject("DailySpinPn.BackgroundImage"), System.Drawing.Image)
        Me.DailySpinPn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DailySpinPn.Location = New System.Drawing.Point(8, 53)
        Me.DailySpinPn.Margin = New System.Windows.Forms.Padding(0)
        Me.DailySpinPn.Name = "DailySpinPn"
        Me.DailySpinPn.Size = New System.Drawing.Size(30, 34)
        Me.DailySpinPn.TabIndex = 17
        Me.DailySpinPn.Visible = False
        '
        'GuideLbl
        '
        Me.GuideLbl.AutoSize = True
        Me.GuideLbl.BackColor = System.Drawing.Color.Transparent
        Me.GuideLbl.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GuideLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GuideLbl.Location = New System.Drawing.Point(4, 139)
        Me.GuideLbl.Name = "GuideLbl"
        Me.GuideLbl.Size = New System.Drawing.Size(39, 13)
        Me.GuideLbl.TabIndex = 16
        Me.GuideLbl.Text = "GUIDE"
        '
        'GameMenuLbl
        '
        Me.GameMenuLbl.AutoSize = True
        Me.GameMenuLbl.BackColor = System.Drawing.Color.Transparent
        Me.GameMenuLbl.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameMenuLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GameMenuLbl.Location = New System.Drawing.Point(2, 33)
        Me.GameMenuLbl.Name = "GameMenuLbl"
        Me.GameMenuLbl.Size = New System.Drawing.Size(42, 13)
        Me.GameMenuLbl.TabIndex = 14
        Me.GameMenuLbl.Text = "GAMES"
        '
        'GuidePan
        '
        Me.GuidePan.BackgroundImage = My.Resources.Resources.GUIDE
        Me.GuidePan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GuidePan.Location = New System.Drawing.Point(6, 106)
        Me.GuidePan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GuidePan.Name = "GuidePan"
        Me.GuidePan.Size = New System.Drawing.Size(34, 34)
        Me.GuidePan.TabIndex = 15
        '
        'GameMenuPn
        '
        Me.GameMenuPn.BackgroundImage = My.Resources.Resources.game
        Me.GameMenuPn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GameMenuPn.Location = New System.Drawing.Point(5, 0)
        Me.GameMenuPn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GameMenuPn.Name = "GameMenuPn"
        Me.GameMenuPn.Size = New System.Drawing.Size(34, 34)
        Me.GameMenuPn.TabIndex = 13
        '
        'Timer3
        '
        Me.Timer3.Interval = 3000
        '
        'LoadTimer
        '
        Me.LoadTimer.Interval = 1500
        '
        'CalteLor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(250, 311)
        Me.ContextMenuStrip = Me.LannoVoMenu
        Me.ControlBox = False
        Me.Controls.Add(Me.MenuPn)
        Me.Controls.Add(Me.KickThisOnlineCmb)
        Me.Controls.Add(Me.ItemShopLocationPn)
        Me.Controls.Add(Me.XminBtn)
        Me.Controls.Add(Me.XcloseBtn)
        Me.Controls.Add(Me.SettingsPanel)
        Me.Controls.Add(Me.ActivateBtn)
        Me.Controls.Add(Me.GenList)
        Me.Controls.Add(Me.LoginBtn)
        Me.Controls.Add(Me.ProgressPanel)
        Me.Controls.Add(Me.LannovoLauncherV2)
        Me.Controls.Add(Me.RegisterBtn)
        Me.Controls.Add(Me.SettingsBtn)
        Me.Controls.Add(Me.LogoutBtn)
        Me.Controls.Add(Me.MsgLbl)
        Me.Controls.Add(Me.DevModePnl)
        Me.Controls.Add(Me.LoginPanel)
        Me.Controls.Add(Me.StatusPn)
        Me.Controls.Add(Me.nameLbl)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CalteLor"
        Me.Opacity = 0.01R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CalteLor"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer))
        Me.LoginPanel.ResumeLayout(False)
        Me.LoginPanel.PerformLayout()
        Me.DevModePnl.ResumeLayout(False)
        Me.DevModePnl.PerformLayout()
        Me.SettingsPanel.ResumeLayout(False)
        Me.ProgressPanel.ResumeLayout(False)
        Me.ProgressPanel.PerformLayout()
        Me.LannoVoMenu.ResumeLayout(False)
        Me.StatusPn.ResumeLayout(False)
        Me.StatusPn.PerformLayout()
        Me.ItemShopLocationPn.ResumeLayout(False)
        Me.ItemShopLocationPn.PerformLayout()
        Me.MenuPn.ResumeLayout(False)
        Me.MenuPn.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
