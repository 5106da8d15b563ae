Partial Class GameList
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SGList = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.GameExeLocBtn = New System.Windows.Forms.Button()
        Me.NewGameBtn = New System.Windows.Forms.Button()
        Me.GameTargetBtn = New System.Windows.Forms.Button()
        Me.GameTitleTx = New System.Windows.Forms.TextBox()
        Me.AddtoListBtn = New System.Windows.Forms.Button()
        Me.RefreshBtn = New System.Windows.Forms.Button()
        Me.EditChkBx = New System.Windows.Forms.CheckBox()
        Me.GetRegDocTxb = New System.Windows.Forms.TextBox()
        Me.GetAppDataTxb = New System.Windows.Forms.TextBox()
        Me.GetLocalAppDataTxb = New System.Windows.Forms.TextBox()
        Me.GetUserSaveGamesTxb = New System.Windows.Forms.TextBox()
        Me.GetCommonAppDataTxb = New System.Windows.Forms.TextBox()
        Me.GetCommonDocumentsTxb = New System.Windows.Forms.TextBox()
        Me.GetLocalLowTxb = New System.Windows.Forms.TextBox()
        Me.GameDirectoryTx = New System.Windows.Forms.TextBox()
        Me.GameAppTx = New System.Windows.Forms.TextBox()
        Me.OriginalSavePathTx2 = New System.Windows.Forms.TextBox()
        Me.SaveFolderTx2 = New System.Windows.Forms.TextBox()
        Me.BrowseOrgSavePathBtn2 = New System.Windows.Forms.Button()
        Me.OriginalSavePathTx3 = New System.Windows.Forms.TextBox()
        Me.SaveFolderTx3 = New System.Windows.Forms.TextBox()
        Me.BrowseOrgSavePathBtn3 = New System.Windows.Forms.Button()
        Me.GroupRegBox = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GetUserDesktopTxb = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BatchFilePathTx = New System.Windows.Forms.TextBox()
        Me.BrowseCMDbtn = New System.Windows.Forms.Button()
        Me.RunCMDBtn = New System.Windows.Forms.Button()
        Me.SvFldrSwitch = New System.Windows.Forms.CheckBox()
        Me.SvFldrSwitch2 = New System.Windows.Forms.CheckBox()
        Me.SvFldrSwitch3 = New System.Windows.Forms.CheckBox()
        Me.SaveFolderPan2 = New System.Windows.Forms.Panel()
        Me.SaveFolderLocBtn2 = New System.Windows.Forms.Button()
        Me.SaveFolderPan3 = New System.Windows.Forms.Panel()
        Me.SaveFolderLocBtn3 = New System.Windows.Forms.Button()
        Me.ActiveSaveFilePan = New System.Windows.Forms.Panel()
        Me.ActiveSavePathTx = New System.Windows.Forms.TextBox()
        Me.ActiveSaveBtn = New System.Windows.Forms.Button()
        Me.BrowseActiveSaveFolderBtn = New System.Windows.Forms.Button()
        Me.RunCMDPan = New System.Windows.Forms.Panel()
        Me.ActiveSaveFileSwitch = New System.Windows.Forms.CheckBox()
        Me.RunCMDFirstChk = New System.Windows.Forms.CheckBox()
        Me.UpdateBtn = New System.Windows.Forms.Button()
        Me.SaveFolderPan1 = New System.Windows.Forms.Panel()
        Me.BrowseOrgSavePathBtn = New System.Windows.Forms.Button()
        Me.SaveFolderLocBtn = New System.Windows.Forms.Button()
        Me.SaveFolderTx = New System.Windows.Forms.TextBox()
        Me.OriginalSavePathTx = New System.Windows.Forms.TextBox()
        Me.argumentTx = New System.Windows.Forms.TextBox()
        Me.IconCreate = New System.Windows.Forms.Button()
        Me.ScreensizeLbl = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.AutoSaveRegBtn = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.AutoSaveRegNum = New System.Windows.Forms.NumericUpDown()
        Me.AutoSaveChk = New System.Windows.Forms.CheckBox()
        Me.RegSaveSwitch = New System.Windows.Forms.CheckBox()
        Me.RunREGPan = New System.Windows.Forms.Panel()
        Me.RunREGBtn = New System.Windows.Forms.Button()
        Me.BrowseREGbtn = New System.Windows.Forms.Button()
        Me.RegistryFilePathTx = New System.Windows.Forms.TextBox()
        Me.RunREGFirstChk = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GameCategoryCbx = New System.Windows.Forms.ComboBox()
        Me.GameTitleLbl = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.RefreshGenListBtn = New System.Windows.Forms.Button()
        Me.TotalGenLinks = New System.Windows.Forms.Label()
        Me.GenDelBtn = New System.Windows.Forms.Button()
        Me.GenList = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GenLinkFolderPan = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GenLinkIDTx = New System.Windows.Forms.TextBox()
        Me.LocationPathTx = New System.Windows.Forms.TextBox()
        Me.AddToGenListBtn = New System.Windows.Forms.Button()
        Me.LinkNameTx = New System.Windows.Forms.TextBox()
        Me.GenLinkLbl = New System.Windows.Forms.Label()
        Me.LinkFolderTx = New System.Windows.Forms.TextBox()
        Me.LinkFolderBtn = New System.Windows.Forms.Button()
        Me.BrowseGenLinkFolderBtn = New System.Windows.Forms.Button()
        Me.GenListGuideLbl = New System.Windows.Forms.Label()
        Me.AddGenLinkBtn = New System.Windows.Forms.Button()
        Me.CoverPictureGbx = New System.Windows.Forms.GroupBox()
        Me.InsertPicPBtn = New System.Windows.Forms.Button()
        Me.InsertPicLBtn = New System.Windows.Forms.Button()
        Me.PanelP = New System.Windows.Forms.Panel()
        Me.PanelL = New System.Windows.Forms.Panel()
        Me.SearchGameCategory = New System.Windows.Forms.ComboBox()
        Me.SearchCatCbx = New System.Windows.Forms.ComboBox()
        Me.TotalGames = New System.Windows.Forms.Label()
        Me.SearchBoxTx = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GAMEID = New System.Windows.Forms.TextBox()
        Me.SaveGameListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrowseServerFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateAllShortcutToDesktopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenGameLocationDBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.GameSaveManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneralFolderLinksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderTypePn = New System.Windows.Forms.Panel()
        Me.FolderTypeBtn = New System.Windows.Forms.Button()
        Me.FileTypePn = New System.Windows.Forms.Panel()
        Me.RegistryPn = New System.Windows.Forms.Panel()
        Me.RegSavePathTx = New System.Windows.Forms.TextBox()
        Me.FileTypeBtn = New System.Windows.Forms.Button()
        Me.RegistryBtn = New System.Windows.Forms.Button()
        Me.GameSavePn = New System.Windows.Forms.Panel()
        Me.GameEnhancementPan = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CPUSet4 = New System.Windows.Forms.RadioButton()
        Me.CPUSet3 = New System.Windows.Forms.RadioButton()
        Me.CPUSet2 = New System.Windows.Forms.RadioButton()
        Me.CPUSet1 = New System.Windows.Forms.RadioButton()
        Me.CPUSet0 = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GPUSet2 = New System.Windows.Forms.RadioButton()
        Me.GPUSet1 = New System.Windows.Forms.RadioButton()
        Me.GPUSet0 = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RunBeforeGameStartsPan = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SkipHashChk = New System.Windows.Forms.CheckBox()
        Me.ShowOnGMChk = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.FileHash = New System.Windows.Forms.TextBox()
        Me.ProgBarGameHash = New System.Windows.Forms.ProgressBar()
        Me.pb = New System.Windows.Forms.PictureBox()
        Me.GenListPn = New System.Windows.Forms.Panel()
        Me.Process1 = New System.Diagnostics.Process()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.GroupRegBox.SuspendLayout()
        Me.SaveFolderPan2.SuspendLayout()
        Me.SaveFolderPan3.SuspendLayout()
        Me.ActiveSaveFilePan.SuspendLayout()
        Me.RunCMDPan.SuspendLayout()
        Me.SaveFolderPan1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AutoSaveRegNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RunREGPan.SuspendLayout()
        Me.GenLinkFolderPan.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CoverPictureGbx.SuspendLayout()
        Me.SaveMenuStrip.SuspendLayout()
        Me.FolderTypePn.SuspendLayout()
        Me.FileTypePn.SuspendLayout()
        Me.RegistryPn.SuspendLayout()
        Me.GameSavePn.SuspendLayout()
        Me.GameEnhancementPan.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.RunBeforeGameStartsPan.SuspendLayout()
        CType(Me.pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GenListPn.SuspendLayout()
        Me.SuspendLayout()
        '
        'SGList
        '
        Me.SGList.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.SGList.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.SGList.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SGList.BackgroundImageTiled = True
        Me.SGList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SGList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader6, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader33})
        Me.SGList.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SGList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SGList.FullRowSelect = True
        Me.SGList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.SGList.HideSelection = False
        Me.SGList.Location = New System.Drawing.Point(0, 50)
        Me.SGList.MultiSelect = False
        Me.SGList.Name = "SGList"
        Me.SGList.Size = New System.Drawing.Size(254, 457)
        Me.SGList.TabIndex = 31
        Me.SGList.UseCompatibleStateImageBehavior = False
        Me.SGList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 0
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Width = 242
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Width = 0
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Width = 0
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Width = 0
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Width = 0
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Width = 0
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Width = 0
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Width = 0
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Width = 0
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Width = 0
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Width = 0
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Width = 0
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Width = 0
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Width = 0
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Width = 0
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Width = 0
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Width = 0
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Width = 0
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Width = 0
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Width = 0
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Width = 0
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Width = 0
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Width = 0
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Width = 0
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Width = 0
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Width = 0
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Width = 0
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Width = 0
        '
        'DeleteBtn
        '
        Me.DeleteBtn.BackColor = System.Drawing.Color.Navy
        Me.DeleteBtn.Enabled = False
        Me.DeleteBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.DeleteBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.DeleteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DeleteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DeleteBtn.Location = New System.Drawing.Point(679, 493)
        Me.DeleteBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(75, 33)
        Me.DeleteBtn.TabIndex = 37
        Me.DeleteBtn.Text = "DELETE"
        Me.DeleteBtn.UseVisualStyleBackColor = False
        '
        'GameExeLocBtn
        '
        Me.GameExeLocBtn.BackColor = System.Drawing.Color.Navy
        Me.GameExeLocBtn.Enabled = False
        Me.GameExeLocBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.GameExeLocBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.GameExeLocBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GameExeLocBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.GameExeLocBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GameExeLocBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GameExeLocBtn.Location = New System.Drawing.Point(347, 56)
        Me.GameExeLocBtn.Name = "GameExeLocBtn"
        Me.GameExeLocBtn.Size = New System.Drawing.Size(78, 22)
        Me.GameExeLocBtn.TabIndex = 63
        Me.GameExeLocBtn.Text = "Browse >"
        Me.GameExeLocBtn.UseVisualStyleBackColor = False
        '
        'NewGameBtn
        '
        Me.NewGameBtn.BackColor = System.Drawing.Color.Navy
        Me.NewGameBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.NewGameBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.NewGameBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.NewGameBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewGameBtn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewGameBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NewGameBtn.Location = New System.Drawing.Point(266, 7)
        Me.NewGameBtn.Name = "NewGameBtn"
        Me.NewGameBtn.Size = New System.Drawing.Size(78, 71)
        Me.NewGameBtn.TabIndex = 61
        Me.NewGameBtn.Text = "ADD GAME"
        Me.NewGameBtn.UseVisualStyleBackColor = False
        '
        'GameTargetBtn
        '
        Me.GameTargetBtn.BackColor = System.Drawing.Color.Navy
        Me.GameTargetBtn.Enabled = False
        Me.GameTargetBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.GameTargetBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.GameTargetBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GameTargetBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.GameTargetBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GameTargetBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GameTargetBtn.Location = New System.Drawing.Point(347, 32)
        Me.GameTargetBtn.Name = "GameTargetBtn"
        Me.GameTargetBtn.Size = New System.Drawing.Size(78, 22)
        Me.GameTargetBtn.TabIndex = 55
        Me.GameTargetBtn.Text = "Game.Exe >"
        Me.GameTargetBtn.UseVisualStyleBackColor = False
        '
        'GameTitleTx
        '
        Me.GameTitleTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GameTitleTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameTitleTx.Enabled = False
        Me.GameTitleTx.ForeColor = System.Drawing.Color.White
        Me.GameTitleTx.Location = New System.Drawing.Point(471, 9)
        Me.GameTitleTx.Name = "GameTitleTx"
        Me.GameTitleTx.Size = New System.Drawing.Size(283, 20)
        Me.GameTitleTx.TabIndex = 59
        '
        'AddtoListBtn
        '
        Me.AddtoListBtn.BackColor = System.Drawing.Color.Navy
        Me.AddtoListBtn.Enabled = False
        Me.AddtoListBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.AddtoListBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AddtoListBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AddtoListBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.AddtoListBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddtoListBtn.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddtoListBtn.ForeColor = System.Drawing.Color.DarkGreen
        Me.AddtoListBtn.Location = New System.Drawing.Point(264, 493)
        Me.AddtoListBtn.Name = "AddtoListBtn"
        Me.AddtoListBtn.Size = New System.Drawing.Size(72, 33)
        Me.AddtoListBtn.TabIndex = 67
        Me.AddtoListBtn.Text = "ADD TO LIST"
        Me.AddtoListBtn.UseVisualStyleBackColor = False
        Me.AddtoListBtn.Visible = False
        '
        'RefreshBtn
        '
        Me.RefreshBtn.BackColor = System.Drawing.Color.Navy
        Me.RefreshBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.RefreshBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.RefreshBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RefreshBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.RefreshBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RefreshBtn.Location = New System.Drawing.Point(421, 493)
        Me.RefreshBtn.Name = "RefreshBtn"
        Me.RefreshBtn.Size = New System.Drawing.Size(72, 33)
        Me.RefreshBtn.TabIndex = 71
        Me.RefreshBtn.Text = "Refresh"
        Me.RefreshBtn.UseVisualStyleBackColor = False
        '
        'EditChkBx
        '
        Me.EditChkBx.AutoSize = True
        Me.EditChkBx.Enabled = False
        Me.EditChkBx.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.EditChkBx.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EditChkBx.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EditChkBx.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.EditChkBx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditChkBx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EditChkBx.Location = New System.Drawing.Point(347, 12)
        Me.EditChkBx.Name = "EditChkBx"
        Me.EditChkBx.Size = New System.Drawing.Size(48, 17)
        Me.EditChkBx.TabIndex = 75
        Me.EditChkBx.Text = "EDIT"
        Me.EditChkBx.UseVisualStyleBackColor = True
        '
        'GetRegDocTxb
        '
        Me.GetRegDocTxb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GetRegDocTxb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetRegDocTxb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GetRegDocTxb.Location = New System.Drawing.Point(4, 63)
        Me.GetRegDocTxb.Name = "GetRegDocTxb"
        Me.GetRegDocTxb.ReadOnly = True
        Me.GetRegDocTxb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GetRegDocTxb.Size = New System.Drawing.Size(216, 20)
        Me.GetRegDocTxb.TabIndex = 78
        '
        'GetAppDataTxb
        '
        Me.GetAppDataTxb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GetAppDataTxb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetAppDataTxb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GetAppDataTxb.Location = New System.Drawing.Point(4, 104)
        Me.GetAppDataTxb.Name = "GetAppDataTxb"
        Me.GetAppDataTxb.ReadOnly = True
        Me.GetAppDataTxb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GetAppDataTxb.Size = New System.Drawing.Size(216, 20)
        Me.GetAppDataTxb.TabIndex = 80
        '
        'GetLocalAppDataTxb
        '
        Me.GetLocalAppDataTxb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GetLocalAppDataTxb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetLocalAppDataTxb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GetLocalAppDataTxb.Location = New System.Drawing.Point(4, 145)
        Me.GetLocalAppDataTxb.Name = "GetLocalAppDataTxb"
        Me.GetLocalAppDataTxb.ReadOnly = True
        Me.GetLocalAppDataTxb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GetLocalAppDataTxb.Size = New System.Drawing.Size(216, 20)
        Me.GetLocalAppDataTxb.TabIndex = 81
        '
        'GetUserSaveGamesTxb
        '
        Me.GetUserSaveGamesTxb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GetUserSaveGamesTxb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetUserSaveGamesTxb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GetUserSaveGamesTxb.Location = New System.Drawing.Point(4, 227)
        Me.GetUserSaveGamesTxb.Name = "GetUserSaveGamesTxb"
        Me.GetUserSaveGamesTxb.ReadOnly = True
        Me.GetUserSaveGamesTxb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GetUserSaveGamesTxb.Size = New System.Drawing.Size(216, 20)
        Me.GetUserSaveGamesTxb.TabIndex = 82
        '
        'GetCommonAppDataTxb
        '
        Me.GetCommonAppDataTxb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GetCommonAppDataTxb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetCommonAppDataTxb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GetCommonAppDataTxb.Location = New System.Drawing.Point(4, 309)
        Me.GetCommonAppDataTxb.Name = "GetCommonAppDataTxb"
        Me.GetCommonAppDataTxb.ReadOnly = True
        Me.GetCommonAppDataTxb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GetCommonAppDataTxb.Size = New System.Drawing.Size(216, 20)
        Me.GetCommonAppDataTxb.TabIndex = 85
        '
        'GetCommonDocumentsTxb
        '
        Me.GetCommonDocumentsTxb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GetCommonDocumentsTxb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetCommonDocumentsTxb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GetCommonDocumentsTxb.Location = New System.Drawing.Point(4, 268)
        Me.GetCommonDocumentsTxb.Name = "GetCommonDocumentsTxb"
        Me.GetCommonDocumentsTxb.ReadOnly = True
        Me.GetCommonDocumentsTxb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GetCommonDocumentsTxb.Size = New System.Drawing.Size(216, 20)
        Me.GetCommonDocumentsTxb.TabIndex = 84
        '
        'GetLocalLowTxb
        '
        Me.GetLocalLowTxb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GetLocalLowTxb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetLocalLowTxb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GetLocalLowTxb.Location = New System.Drawing.Point(4, 186)
        Me.GetLocalLowTxb.Name = "GetLocalLowTxb"
        Me.GetLocalLowTxb.ReadOnly = True
        Me.GetLocalLowTxb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GetLocalLowTxb.Size = New System.Drawing.Size(216, 20)
        Me.GetLocalLowTxb.TabIndex = 83
        '
        'GameDirectoryTx
        '
        Me.GameDirectoryTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GameDirectoryTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameDirectoryTx.Enabled = False
        Me.GameDirectoryTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameDirectoryTx.ForeColor = System.Drawing.Color.White
        Me.GameDirectoryTx.Location = New System.Drawing.Point(429, 56)
        Me.GameDirectoryTx.Name = "GameDirectoryTx"
        Me.GameDirectoryTx.Size = New System.Drawing.Size(325, 21)
        Me.GameDirectoryTx.TabIndex = 86
        '
        'GameAppTx
        '
        Me.GameAppTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GameAppTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameAppTx.Enabled = False
        Me.GameAppTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameAppTx.ForeColor = System.Drawing.Color.White
        Me.GameAppTx.Location = New System.Drawing.Point(429, 33)
        Me.GameAppTx.Name = "GameAppTx"
        Me.GameAppTx.Size = New System.Drawing.Size(75, 21)
        Me.GameAppTx.TabIndex = 87
        '
        'OriginalSavePathTx2
        '
        Me.OriginalSavePathTx2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OriginalSavePathTx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OriginalSavePathTx2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OriginalSavePathTx2.ForeColor = System.Drawing.Color.White
        Me.OriginalSavePathTx2.Location = New System.Drawing.Point(156, 2)
        Me.OriginalSavePathTx2.Name = "OriginalSavePathTx2"
        Me.OriginalSavePathTx2.Size = New System.Drawing.Size(237, 21)
        Me.OriginalSavePathTx2.TabIndex = 93
        '
        'SaveFolderTx2
        '
        Me.SaveFolderTx2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SaveFolderTx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaveFolderTx2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveFolderTx2.ForeColor = System.Drawing.Color.White
        Me.SaveFolderTx2.Location = New System.Drawing.Point(81, 2)
        Me.SaveFolderTx2.Name = "SaveFolderTx2"
        Me.SaveFolderTx2.Size = New System.Drawing.Size(72, 21)
        Me.SaveFolderTx2.TabIndex = 92
        '
        'BrowseOrgSavePathBtn2
        '
        Me.BrowseOrgSavePathBtn2.BackColor = System.Drawing.Color.Navy
        Me.BrowseOrgSavePathBtn2.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.BrowseOrgSavePathBtn2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.BrowseOrgSavePathBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BrowseOrgSavePathBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BrowseOrgSavePathBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseOrgSavePathBtn2.ForeColor = System.Drawing.Color.White
        Me.BrowseOrgSavePathBtn2.Location = New System.Drawing.Point(0, 1)
        Me.BrowseOrgSavePathBtn2.Name = "BrowseOrgSavePathBtn2"
        Me.BrowseOrgSavePathBtn2.Size = New System.Drawing.Size(78, 22)
        Me.BrowseOrgSavePathBtn2.TabIndex = 90
        Me.BrowseOrgSavePathBtn2.Text = "Save Folder2 >"
        Me.BrowseOrgSavePathBtn2.UseVisualStyleBackColor = False
        '
        'OriginalSavePathTx3
        '
        Me.OriginalSavePathTx3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OriginalSavePathTx3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OriginalSavePathTx3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OriginalSavePathTx3.ForeColor = System.Drawing.Color.White
        Me.OriginalSavePathTx3.Location = New System.Drawing.Point(156, 2)
        Me.OriginalSavePathTx3.Name = "OriginalSavePathTx3"
        Me.OriginalSavePathTx3.Size = New System.Drawing.Size(237, 21)
        Me.OriginalSavePathTx3.TabIndex = 97
        '
        'SaveFolderTx3
        '
        Me.SaveFolderTx3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SaveFolderTx3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaveFolderTx3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveFolderTx3.ForeColor = System.Drawing.Color.White
        Me.SaveFolderTx3.Location = New System.Drawing.Point(81, 2)
        Me.SaveFolderTx3.Name = "SaveFolderTx3"
        Me.SaveFolderTx3.Size = New System.Drawing.Size(72, 21)
        Me.SaveFolderTx3.TabIndex = 96
        '
        'BrowseOrgSavePathBtn3
        '
        Me.BrowseOrgSavePathBtn3.BackColor = System.Drawing.Color.Navy
        Me.BrowseOrgSavePathBtn3.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.BrowseOrgSavePathBtn3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.BrowseOrgSavePathBtn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BrowseOrgSavePathBtn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BrowseOrgSavePathBtn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseOrgSavePathBtn3.ForeColor = System.Drawing.Color.White
        Me.BrowseOrgSavePathBtn3.Location = New System.Drawing.Point(0, 1)
        Me.BrowseOrgSavePathBtn3.Name = "BrowseOrgSavePathBtn3"
        Me.BrowseOrgSavePathBtn3.Size = New System.Drawing.Size(78, 22)
        Me.BrowseOrgSavePathBtn3.TabIndex = 94
        Me.BrowseOrgSavePathBtn3.Text = "Save Folder3 >"
        Me.BrowseOrgSavePathBtn3.UseVisualStyleBackColor = False
        '
        'GroupRegBox
        '
        Me.GroupRegBox.Controls.Add(Me.Label10)
        Me.GroupRegBox.Controls.Add(Me.GetUserDesktopTxb)
        Me.GroupRegBox.Controls.Add(Me.Label1)
        Me.GroupRegBox.Controls.Add(Me.Label9)
        Me.GroupRegBox.Controls.Add(Me.Label8)
        Me.GroupRegBox.Controls.Add(Me.Label7)
        Me.GroupRegBox.Controls.Add(Me.Label6)
        Me.GroupRegBox.Controls.Add(Me.Label5)
        Me.GroupRegBox.Controls.Add(Me.Label4)
        Me.GroupRegBox.Controls.Add(Me.Label3)
        Me.GroupRegBox.Controls.Add(Me.Label2)
        Me.GroupRegBox.Controls.Add(Me.GetRegDocTxb)
        Me.GroupRegBox.Controls.Add(Me.GetAppDataTxb)
        Me.GroupRegBox.Controls.Add(Me.GetLocalAppDataTxb)
        Me.GroupRegBox.Controls.Add(Me.GetUserSaveGamesTxb)
        Me.GroupRegBox.Controls.Add(Me.GetLocalLowTxb)
        Me.GroupRegBox.Controls.Add(Me.GetCommonDocumentsTxb)
        Me.GroupRegBox.Controls.Add(Me.GetCommonAppDataTxb)
        Me.GroupRegBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupRegBox.Location = New System.Drawing.Point(13, 81)
        Me.GroupRegBox.Name = "GroupRegBox"
        Me.GroupRegBox.Size = New System.Drawing.Size(226, 389)
        Me.GroupRegBox.TabIndex = 106
        Me.GroupRegBox.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(4, 335)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 13)
        Me.Label10.TabIndex = 114
        Me.Label10.Text = "UserDeskTop"
        '
        'GetUserDesktopTxb
        '
        Me.GetUserDesktopTxb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GetUserDesktopTxb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetUserDesktopTxb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GetUserDesktopTxb.Location = New System.Drawing.Point(4, 349)
        Me.GetUserDesktopTxb.Name = "GetUserDesktopTxb"
        Me.GetUserDesktopTxb.ReadOnly = True
        Me.GetUserDesktopTxb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GetUserDesktopTxb.Size = New System.Drawing.Size(216, 20)
        Me.GetUserDesktopTxb.TabIndex = 113
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(179, 15)
        Me.Label1.TabIndex = 112
        Me.Label1.Text = "WinRegistry Save Location infos"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(6, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(212, 15)
        Me.Label9.TabIndex = 93
        Me.Label9.Text = "(Double Click Text Box to open folder)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(4, 295)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 92
        Me.Label8.Text = "ProgramData"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(4, 254)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 13)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "Public\Documents"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(4, 172)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 13)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "AppData\LocalLow"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(4, 213)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(148, 13)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "Document\Saved Games"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(4, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 13)
        Me.Label4.TabIndex = 88
        Me.Label4.Text = "AppData\Local"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(4, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 13)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "AppData\Roaming"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(4, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "Documents"
        '
        'BatchFilePathTx
        '
        Me.BatchFilePathTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BatchFilePathTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatchFilePathTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatchFilePathTx.ForeColor = System.Drawing.Color.White
        Me.BatchFilePathTx.Location = New System.Drawing.Point(81, 1)
        Me.BatchFilePathTx.Name = "BatchFilePathTx"
        Me.BatchFilePathTx.Size = New System.Drawing.Size(308, 21)
        Me.BatchFilePathTx.TabIndex = 115
        '
        'BrowseCMDbtn
        '
        Me.BrowseCMDbtn.BackColor = System.Drawing.Color.Navy
        Me.BrowseCMDbtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.BrowseCMDbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.BrowseCMDbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BrowseCMDbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BrowseCMDbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseCMDbtn.Location = New System.Drawing.Point(394, 1)
        Me.BrowseCMDbtn.Name = "BrowseCMDbtn"
        Me.BrowseCMDbtn.Size = New System.Drawing.Size(61, 22)
        Me.BrowseCMDbtn.TabIndex = 113
        Me.BrowseCMDbtn.Text = "<-Browse"
        Me.BrowseCMDbtn.UseVisualStyleBackColor = False
        '
        'RunCMDBtn
        '
        Me.RunCMDBtn.BackColor = System.Drawing.Color.Navy
        Me.RunCMDBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.RunCMDBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.RunCMDBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RunCMDBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.RunCMDBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RunCMDBtn.Location = New System.Drawing.Point(0, 1)
        Me.RunCMDBtn.Name = "RunCMDBtn"
        Me.RunCMDBtn.Size = New System.Drawing.Size(78, 22)
        Me.RunCMDBtn.TabIndex = 112
        Me.RunCMDBtn.Text = "Run .CMD >"
        Me.RunCMDBtn.UseVisualStyleBackColor = False
        '
        'SvFldrSwitch
        '
        Me.SvFldrSwitch.AutoSize = True
        Me.SvFldrSwitch.BackColor = System.Drawing.Color.Navy
        Me.SvFldrSwitch.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.SvFldrSwitch.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SvFldrSwitch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SvFldrSwitch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.SvFldrSwitch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SvFldrSwitch.Location = New System.Drawing.Point(5, 12)
        Me.SvFldrSwitch.Name = "SvFldrSwitch"
        Me.SvFldrSwitch.Size = New System.Drawing.Size(12, 11)
        Me.SvFldrSwitch.TabIndex = 120
        Me.SvFldrSwitch.UseVisualStyleBackColor = False
        '
        'SvFldrSwitch2
        '
        Me.SvFldrSwitch2.AutoSize = True
        Me.SvFldrSwitch2.BackColor = System.Drawing.Color.Navy
        Me.SvFldrSwitch2.Enabled = False
        Me.SvFldrSwitch2.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.SvFldrSwitch2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SvFldrSwitch2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SvFldrSwitch2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.SvFldrSwitch2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SvFldrSwitch2.Location = New System.Drawing.Point(5, 35)
        Me.SvFldrSwitch2.Name = "SvFldrSwitch2"
        Me.SvFldrSwitch2.Size = New System.Drawing.Size(12, 11)
        Me.SvFldrSwitch2.TabIndex = 121
        Me.SvFldrSwitch2.UseVisualStyleBackColor = False
        '
        'SvFldrSwitch3
        '
        Me.SvFldrSwitch3.AutoSize = True
        Me.SvFldrSwitch3.BackColor = System.Drawing.Color.Navy
        Me.SvFldrSwitch3.Enabled = False
        Me.SvFldrSwitch3.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.SvFldrSwitch3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SvFldrSwitch3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SvFldrSwitch3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.SvFldrSwitch3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SvFldrSwitch3.Location = New System.Drawing.Point(5, 60)
        Me.SvFldrSwitch3.Name = "SvFldrSwitch3"
        Me.SvFldrSwitch3.Size = New System.Drawing.Size(12, 11)
        Me.SvFldrSwitch3.TabIndex = 122
        Me.SvFldrSwitch3.UseVisualStyleBackColor = False
        '
        'SaveFolderPan2
        '
        Me.SaveFolderPan2.Controls.Add(Me.BrowseOrgSavePathBtn2)
        Me.SaveFolderPan2.Controls.Add(Me.SaveFolderLocBtn2)
        Me.SaveFolderPan2.Controls.Add(Me.SaveFolderTx2)
        Me.SaveFolderPan2.Controls.Add(Me.OriginalSavePathTx2)
        Me.SaveFolderPan2.Location = New System.Drawing.Point(19, 30)
        Me.SaveFolderPan2.Name = "SaveFolderPan2"
        Me.SaveFolderPan2.Size = New System.Drawing.Size(460, 23)
        Me.SaveFolderPan2.TabIndex = 127
        '
        'SaveFolderLocBtn2
        '
        Me.SaveFolderLocBtn2.BackColor = System.Drawing.Color.Navy
        Me.SaveFolderLocBtn2.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.SaveFolderLocBtn2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.SaveFolderLocBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SaveFolderLocBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.SaveFolderLocBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveFolderLocBtn2.ForeColor = System.Drawing.Color.White
        Me.SaveFolderLocBtn2.Location = New System.Drawing.Point(396, 1)
        Me.SaveFolderLocBtn2.Name = "SaveFolderLocBtn2"
        Me.SaveFolderLocBtn2.Size = New System.Drawing.Size(64, 22)
        Me.SaveFolderLocBtn2.TabIndex = 91
        Me.SaveFolderLocBtn2.Text = "< Browse"
        Me.SaveFolderLocBtn2.UseVisualStyleBackColor = False
        '
        'SaveFolderPan3
        '
        Me.SaveFolderPan3.Controls.Add(Me.BrowseOrgSavePathBtn3)
        Me.SaveFolderPan3.Controls.Add(Me.SaveFolderLocBtn3)
        Me.SaveFolderPan3.Controls.Add(Me.SaveFolderTx3)
        Me.SaveFolderPan3.Controls.Add(Me.OriginalSavePathTx3)
        Me.SaveFolderPan3.Location = New System.Drawing.Point(19, 53)
        Me.SaveFolderPan3.Name = "SaveFolderPan3"
        Me.SaveFolderPan3.Size = New System.Drawing.Size(460, 24)
        Me.SaveFolderPan3.TabIndex = 128
        '
        'SaveFolderLocBtn3
        '
        Me.SaveFolderLocBtn3.BackColor = System.Drawing.Color.Navy
        Me.SaveFolderLocBtn3.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.SaveFolderLocBtn3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.SaveFolderLocBtn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SaveFolderLocBtn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.SaveFolderLocBtn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveFolderLocBtn3.ForeColor = System.Drawing.Color.White
        Me.SaveFolderLocBtn3.Location = New System.Drawing.Point(396, 1)
        Me.SaveFolderLocBtn3.Name = "SaveFolderLocBtn3"
        Me.SaveFolderLocBtn3.Size = New System.Drawing.Size(64, 22)
        Me.SaveFolderLocBtn3.TabIndex = 95
        Me.SaveFolderLocBtn3.Text = "< Browse"
        Me.SaveFolderLocBtn3.UseVisualStyleBackColor = False
        '
        'ActiveSaveFilePan
        '
        Me.ActiveSaveFilePan.Controls.Add(Me.ActiveSavePathTx)
        Me.ActiveSaveFilePan.Controls.Add(Me.ActiveSaveBtn)
        Me.ActiveSaveFilePan.Controls.Add(Me.BrowseActiveSaveFolderBtn)
        Me.ActiveSaveFilePan.Location = New System.Drawing.Point(20, 6)
        Me.ActiveSaveFilePan.Name = "ActiveSaveFilePan"
        Me.ActiveSaveFilePan.Size = New System.Drawing.Size(457, 24)
        Me.ActiveSaveFilePan.TabIndex = 128
        '
        'ActiveSavePathTx
        '
        Me.ActiveSavePathTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ActiveSavePathTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActiveSavePathTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveSavePathTx.ForeColor = System.Drawing.Color.White
        Me.ActiveSavePathTx.Location = New System.Drawing.Point(119, 2)
        Me.ActiveSavePathTx.Name = "ActiveSavePathTx"
        Me.ActiveSavePathTx.Size = New System.Drawing.Size(272, 21)
        Me.ActiveSavePathTx.TabIndex = 101
        '
        'ActiveSaveBtn
        '
        Me.ActiveSaveBtn.BackColor = System.Drawing.Color.Navy
        Me.ActiveSaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.ActiveSaveBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.ActiveSaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ActiveSaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ActiveSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActiveSaveBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ActiveSaveBtn.Location = New System.Drawing.Point(0, 1)
        Me.ActiveSaveBtn.Name = "ActiveSaveBtn"
        Me.ActiveSaveBtn.Size = New System.Drawing.Size(116, 22)
        Me.ActiveSaveBtn.TabIndex = 98
        Me.ActiveSaveBtn.Text = "Active Save Files >"
        Me.ActiveSaveBtn.UseVisualStyleBackColor = False
        '
        'BrowseActiveSaveFolderBtn
        '
        Me.BrowseActiveSaveFolderBtn.BackColor = System.Drawing.Color.Navy
        Me.BrowseActiveSaveFolderBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.BrowseActiveSaveFolderBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.BrowseActiveSaveFolderBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BrowseActiveSaveFolderBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BrowseActiveSaveFolderBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseActiveSaveFolderBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BrowseActiveSaveFolderBtn.Location = New System.Drawing.Point(393, 1)
        Me.BrowseActiveSaveFolderBtn.Name = "BrowseActiveSaveFolderBtn"
        Me.BrowseActiveSaveFolderBtn.Size = New System.Drawing.Size(61, 22)
        Me.BrowseActiveSaveFolderBtn.TabIndex = 99
        Me.BrowseActiveSaveFolderBtn.Text = "<-Browse"
        Me.BrowseActiveSaveFolderBtn.UseVisualStyleBackColor = False
        '
        'RunCMDPan
        '
        Me.RunCMDPan.Controls.Add(Me.RunCMDBtn)
        Me.RunCMDPan.Controls.Add(Me.BrowseCMDbtn)
        Me.RunCMDPan.Controls.Add(Me.BatchFilePathTx)
        Me.RunCMDPan.Location = New System.Drawing.Point(22, 9)
        Me.RunCMDPan.Name = "RunCMDPan"
        Me.RunCMDPan.Size = New System.Drawing.Size(458, 24)
        Me.RunCMDPan.TabIndex = 128
        '
        'ActiveSaveFileSwitch
        '
        Me.ActiveSaveFileSwitch.AutoSize = True
        Me.ActiveSaveFileSwitch.BackColor = System.Drawing.Color.Navy
        Me.ActiveSaveFileSwitch.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.ActiveSaveFileSwitch.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ActiveSaveFileSwitch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ActiveSaveFileSwitch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ActiveSaveFileSwitch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActiveSaveFileSwitch.Location = New System.Drawing.Point(7, 15)
        Me.ActiveSaveFileSwitch.Name = "ActiveSaveFileSwitch"
        Me.ActiveSaveFileSwitch.Size = New System.Drawing.Size(12, 11)
        Me.ActiveSaveFileSwitch.TabIndex = 131
        Me.ActiveSaveFileSwitch.UseVisualStyleBackColor = False
        '
        'RunCMDFirstChk
        '
        Me.RunCMDFirstChk.AutoSize = True
        Me.RunCMDFirstChk.BackColor = System.Drawing.Color.Navy
        Me.RunCMDFirstChk.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.RunCMDFirstChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RunCMDFirstChk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RunCMDFirstChk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.RunCMDFirstChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RunCMDFirstChk.Location = New System.Drawing.Point(8, 16)
        Me.RunCMDFirstChk.Name = "RunCMDFirstChk"
        Me.RunCMDFirstChk.Size = New System.Drawing.Size(12, 11)
        Me.RunCMDFirstChk.TabIndex = 133
        Me.RunCMDFirstChk.UseVisualStyleBackColor = False
        '
        'UpdateBtn
        '
        Me.UpdateBtn.BackColor = System.Drawing.Color.Navy
        Me.UpdateBtn.Enabled = False
        Me.UpdateBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.UpdateBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UpdateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UpdateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.UpdateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdateBtn.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateBtn.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.UpdateBtn.Location = New System.Drawing.Point(339, 493)
        Me.UpdateBtn.Name = "UpdateBtn"
        Me.UpdateBtn.Size = New System.Drawing.Size(72, 33)
        Me.UpdateBtn.TabIndex = 68
        Me.UpdateBtn.Text = "UPDATE"
        Me.UpdateBtn.UseVisualStyleBackColor = False
        '
        'SaveFolderPan1
        '
        Me.SaveFolderPan1.Controls.Add(Me.BrowseOrgSavePathBtn)
        Me.SaveFolderPan1.Controls.Add(Me.SaveFolderLocBtn)
        Me.SaveFolderPan1.Controls.Add(Me.SaveFolderTx)
        Me.SaveFolderPan1.Controls.Add(Me.OriginalSavePathTx)
        Me.SaveFolderPan1.Location = New System.Drawing.Point(19, 7)
        Me.SaveFolderPan1.Name = "SaveFolderPan1"
        Me.SaveFolderPan1.Size = New System.Drawing.Size(460, 23)
        Me.SaveFolderPan1.TabIndex = 128
        '
        'BrowseOrgSavePathBtn
        '
        Me.BrowseOrgSavePathBtn.BackColor = System.Drawing.Color.Navy
        Me.BrowseOrgSavePathBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.BrowseOrgSavePathBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.BrowseOrgSavePathBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BrowseOrgSavePathBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BrowseOrgSavePathBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseOrgSavePathBtn.ForeColor = System.Drawing.Color.White
        Me.BrowseOrgSavePathBtn.Location = New System.Drawing.Point(0, 1)
        Me.BrowseOrgSavePathBtn.Name = "BrowseOrgSavePathBtn"
        Me.BrowseOrgSavePathBtn.Size = New System.Drawing.Size(78, 22)
        Me.BrowseOrgSavePathBtn.TabIndex = 90
        Me.BrowseOrgSavePathBtn.Text = "Save Folder1 >"
        Me.BrowseOrgSavePathBtn.UseVisualStyleBackColor = False
        '
        'SaveFolderLocBtn
        '
        Me.SaveFolderLocBtn.BackColor = System.Drawing.Color.Navy
        Me.SaveFolderLocBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.SaveFolderLocBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.SaveFolderLocBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SaveFolderLocBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.SaveFolderLocBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveFolderLocBtn.ForeColor = System.Drawing.Color.White
        Me.SaveFolderLocBtn.Location = New System.Drawing.Point(396, 1)
        Me.SaveFolderLocBtn.Name = "SaveFolderLocBtn"
        Me.SaveFolderLocBtn.Size = New System.Drawing.Size(64, 22)
        Me.SaveFolderLocBtn.TabIndex = 91
        Me.SaveFolderLocBtn.Text = "< Browse"
        Me.SaveFolderLocBtn.UseVisualStyleBackColor = False
        '
        'SaveFolderTx
        '
        Me.SaveFolderTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SaveFolderTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaveFolderTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveFolderTx.ForeColor = System.Drawing.Color.White
        Me.SaveFolderTx.Location = New System.Drawing.Point(81, 2)
        Me.SaveFolderTx.Name = "SaveFolderTx"
        Me.SaveFolderTx.Size = New System.Drawing.Size(72, 21)
        Me.SaveFolderTx.TabIndex = 92
        '
        'OriginalSavePathTx
        '
        Me.OriginalSavePathTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OriginalSavePathTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OriginalSavePathTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OriginalSavePathTx.ForeColor = System.Drawing.Color.White
        Me.OriginalSavePathTx.Location = New System.Drawing.Point(156, 2)
        Me.OriginalSavePathTx.Name = "OriginalSavePathTx"
        Me.OriginalSavePathTx.Size = New System.Drawing.Size(237, 21)
        Me.OriginalSavePathTx.TabIndex = 93
        '
        'argumentTx
        '
        Me.argumentTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.argumentTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.argumentTx.Enabled = False
        Me.argumentTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.argumentTx.ForeColor = System.Drawing.Color.White
        Me.argumentTx.Location = New System.Drawing.Point(568, 33)
        Me.argumentTx.Name = "argumentTx"
        Me.argumentTx.Size = New System.Drawing.Size(186, 21)
        Me.argumentTx.TabIndex = 121
        '
        'IconCreate
        '
        Me.IconCreate.BackColor = System.Drawing.Color.Navy
        Me.IconCreate.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.IconCreate.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.IconCreate.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.IconCreate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.IconCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IconCreate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.IconCreate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.IconCreate.Location = New System.Drawing.Point(264, 402)
        Me.IconCreate.Margin = New System.Windows.Forms.Padding(0)
        Me.IconCreate.Name = "IconCreate"
        Me.IconCreate.Size = New System.Drawing.Size(105, 32)
        Me.IconCreate.TabIndex = 139
        Me.IconCreate.Text = "Create Shortcut →"
        Me.IconCreate.UseVisualStyleBackColor = False
        '
        'ScreensizeLbl
        '
        Me.ScreensizeLbl.AutoSize = True
        Me.ScreensizeLbl.BackColor = System.Drawing.Color.Transparent
        Me.ScreensizeLbl.Location = New System.Drawing.Point(859, 601)
        Me.ScreensizeLbl.Name = "ScreensizeLbl"
        Me.ScreensizeLbl.Size = New System.Drawing.Size(128, 13)
        Me.ScreensizeLbl.TabIndex = 140
        Me.ScreensizeLbl.Text = "Window Size: 1024 x 768"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(8, 38)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(469, 41)
        Me.Label14.TabIndex = 135
        Me.Label14.Text = "This is ActiveFileLinker that monitors file changes. Select the folder where you " & _
            "can find your target savefiles."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.AutoSaveRegBtn)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.AutoSaveRegNum)
        Me.GroupBox1.Controls.Add(Me.AutoSaveChk)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(36, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(436, 53)
        Me.GroupBox1.TabIndex = 143
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Save Option"
        '
        'AutoSaveRegBtn
        '
        Me.AutoSaveRegBtn.BackColor = System.Drawing.Color.Navy
        Me.AutoSaveRegBtn.Enabled = False
        Me.AutoSaveRegBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.AutoSaveRegBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.AutoSaveRegBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AutoSaveRegBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.AutoSaveRegBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoSaveRegBtn.ForeColor = System.Drawing.Color.White
        Me.AutoSaveRegBtn.Location = New System.Drawing.Point(212, 19)
        Me.AutoSaveRegBtn.Name = "AutoSaveRegBtn"
        Me.AutoSaveRegBtn.Size = New System.Drawing.Size(48, 23)
        Me.AutoSaveRegBtn.TabIndex = 142
        Me.AutoSaveRegBtn.Text = "Apply"
        Me.AutoSaveRegBtn.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(269, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 36)
        Me.Label13.TabIndex = 141
        Me.Label13.Text = "This applies to all registry" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "type save games"
        '
        'AutoSaveRegNum
        '
        Me.AutoSaveRegNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AutoSaveRegNum.ForeColor = System.Drawing.Color.White
        Me.AutoSaveRegNum.Location = New System.Drawing.Point(115, 22)
        Me.AutoSaveRegNum.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.AutoSaveRegNum.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.AutoSaveRegNum.Name = "AutoSaveRegNum"
        Me.AutoSaveRegNum.Size = New System.Drawing.Size(40, 20)
        Me.AutoSaveRegNum.TabIndex = 136
        Me.AutoSaveRegNum.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'AutoSaveChk
        '
        Me.AutoSaveChk.AutoSize = True
        Me.AutoSaveChk.BackColor = System.Drawing.Color.Navy
        Me.AutoSaveChk.Checked = True
        Me.AutoSaveChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoSaveChk.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.AutoSaveChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AutoSaveChk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AutoSaveChk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.AutoSaveChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoSaveChk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AutoSaveChk.Location = New System.Drawing.Point(8, 23)
        Me.AutoSaveChk.Name = "AutoSaveChk"
        Me.AutoSaveChk.Size = New System.Drawing.Size(197, 17)
        Me.AutoSaveChk.TabIndex = 140
        Me.AutoSaveChk.Text = "Auto Save Every                  seconds"
        Me.AutoSaveChk.UseVisualStyleBackColor = False
        '
        'RegSaveSwitch
        '
        Me.RegSaveSwitch.AutoSize = True
        Me.RegSaveSwitch.BackColor = System.Drawing.Color.Navy
        Me.RegSaveSwitch.Enabled = False
        Me.RegSaveSwitch.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.RegSaveSwitch.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RegSaveSwitch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RegSaveSwitch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.RegSaveSwitch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RegSaveSwitch.Location = New System.Drawing.Point(5, 9)
        Me.RegSaveSwitch.Name = "RegSaveSwitch"
        Me.RegSaveSwitch.Size = New System.Drawing.Size(110, 17)
        Me.RegSaveSwitch.TabIndex = 139
        Me.RegSaveSwitch.Text = "Registry Save Key"
        Me.RegSaveSwitch.UseVisualStyleBackColor = False
        '
        'RunREGPan
        '
        Me.RunREGPan.Controls.Add(Me.RunREGBtn)
        Me.RunREGPan.Controls.Add(Me.BrowseREGbtn)
        Me.RunREGPan.Controls.Add(Me.RegistryFilePathTx)
        Me.RunREGPan.Location = New System.Drawing.Point(22, 40)
        Me.RunREGPan.Name = "RunREGPan"
        Me.RunREGPan.Size = New System.Drawing.Size(458, 24)
        Me.RunREGPan.TabIndex = 128
        '
        'RunREGBtn
        '
        Me.RunREGBtn.BackColor = System.Drawing.Color.Navy
        Me.RunREGBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.RunREGBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.RunREGBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RunREGBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.RunREGBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RunREGBtn.Location = New System.Drawing.Point(0, 1)
        Me.RunREGBtn.Name = "RunREGBtn"
        Me.RunREGBtn.Size = New System.Drawing.Size(78, 22)
        Me.RunREGBtn.TabIndex = 112
        Me.RunREGBtn.Text = "Run .REG >"
        Me.RunREGBtn.UseVisualStyleBackColor = False
        '
        'BrowseREGbtn
        '
        Me.BrowseREGbtn.BackColor = System.Drawing.Color.Navy
        Me.BrowseREGbtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.BrowseREGbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.BrowseREGbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BrowseREGbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BrowseREGbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseREGbtn.Location = New System.Drawing.Point(394, 1)
        Me.BrowseREGbtn.Name = "BrowseREGbtn"
        Me.BrowseREGbtn.Size = New System.Drawing.Size(61, 22)
        Me.BrowseREGbtn.TabIndex = 113
        Me.BrowseREGbtn.Text = "<-Browse"
        Me.BrowseREGbtn.UseVisualStyleBackColor = False
        '
        'RegistryFilePathTx
        '
        Me.RegistryFilePathTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RegistryFilePathTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RegistryFilePathTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegistryFilePathTx.ForeColor = System.Drawing.Color.White
        Me.RegistryFilePathTx.Location = New System.Drawing.Point(81, 1)
        Me.RegistryFilePathTx.Name = "RegistryFilePathTx"
        Me.RegistryFilePathTx.Size = New System.Drawing.Size(308, 21)
        Me.RegistryFilePathTx.TabIndex = 115
        '
        'RunREGFirstChk
        '
        Me.RunREGFirstChk.AutoSize = True
        Me.RunREGFirstChk.BackColor = System.Drawing.Color.Navy
        Me.RunREGFirstChk.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.RunREGFirstChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RunREGFirstChk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RunREGFirstChk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.RunREGFirstChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RunREGFirstChk.Location = New System.Drawing.Point(8, 47)
        Me.RunREGFirstChk.Name = "RunREGFirstChk"
        Me.RunREGFirstChk.Size = New System.Drawing.Size(12, 11)
        Me.RunREGFirstChk.TabIndex = 133
        Me.RunREGFirstChk.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(265, 437)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(139, 19)
        Me.Label11.TabIndex = 143
        Me.Label11.Text = "Game Menu Category"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GameCategoryCbx
        '
        Me.GameCategoryCbx.BackColor = System.Drawing.Color.Navy
        Me.GameCategoryCbx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GameCategoryCbx.Enabled = False
        Me.GameCategoryCbx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GameCategoryCbx.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameCategoryCbx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GameCategoryCbx.FormattingEnabled = True
        Me.GameCategoryCbx.Items.AddRange(New Object() {"Offline Games", "Mini Games", "Online Games", "Internet", "Applications"})
        Me.GameCategoryCbx.Location = New System.Drawing.Point(265, 458)
        Me.GameCategoryCbx.Name = "GameCategoryCbx"
        Me.GameCategoryCbx.Size = New System.Drawing.Size(139, 28)
        Me.GameCategoryCbx.TabIndex = 142
        '
        'GameTitleLbl
        '
        Me.GameTitleLbl.AutoSize = True
        Me.GameTitleLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GameTitleLbl.Location = New System.Drawing.Point(407, 12)
        Me.GameTitleLbl.Name = "GameTitleLbl"
        Me.GameTitleLbl.Size = New System.Drawing.Size(61, 13)
        Me.GameTitleLbl.TabIndex = 144
        Me.GameTitleLbl.Text = "Game Title:"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.CheckFileExists = False
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.ValidateNames = False
        '
        'RefreshGenListBtn
        '
        Me.RefreshGenListBtn.BackColor = System.Drawing.Color.Navy
        Me.RefreshGenListBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.RefreshGenListBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RefreshGenListBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RefreshGenListBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.RefreshGenListBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshGenListBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshGenListBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RefreshGenListBtn.Location = New System.Drawing.Point(586, 49)
        Me.RefreshGenListBtn.Name = "RefreshGenListBtn"
        Me.RefreshGenListBtn.Size = New System.Drawing.Size(87, 25)
        Me.RefreshGenListBtn.TabIndex = 149
        Me.RefreshGenListBtn.Text = "Refresh List"
        Me.RefreshGenListBtn.UseVisualStyleBackColor = False
        '
        'TotalGenLinks
        '
        Me.TotalGenLinks.AutoSize = True
        Me.TotalGenLinks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalGenLinks.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalGenLinks.Location = New System.Drawing.Point(0, 68)
        Me.TotalGenLinks.Name = "TotalGenLinks"
        Me.TotalGenLinks.Size = New System.Drawing.Size(37, 13)
        Me.TotalGenLinks.TabIndex = 156
        Me.TotalGenLinks.Text = "Total: "
        '
        'GenDelBtn
        '
        Me.GenDelBtn.BackColor = System.Drawing.Color.Navy
        Me.GenDelBtn.Enabled = False
        Me.GenDelBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.GenDelBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GenDelBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GenDelBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.GenDelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GenDelBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenDelBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GenDelBtn.Location = New System.Drawing.Point(677, 49)
        Me.GenDelBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.GenDelBtn.Name = "GenDelBtn"
        Me.GenDelBtn.Size = New System.Drawing.Size(85, 25)
        Me.GenDelBtn.TabIndex = 146
        Me.GenDelBtn.Text = "Delete"
        Me.GenDelBtn.UseVisualStyleBackColor = False
        '
        'GenList
        '
        Me.GenList.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.GenList.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GenList.BackgroundImageTiled = True
        Me.GenList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GenList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader7, Me.ColumnHeader2})
        Me.GenList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GenList.FullRowSelect = True
        Me.GenList.GridLines = True
        Me.GenList.HideSelection = False
        Me.GenList.Location = New System.Drawing.Point(-2, 87)
        Me.GenList.MultiSelect = False
        Me.GenList.Name = "GenList"
        Me.GenList.Size = New System.Drawing.Size(770, 385)
        Me.GenList.TabIndex = 153
        Me.GenList.UseCompatibleStateImageBehavior = False
        Me.GenList.View = System.Windows.Forms.View.Details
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
        'GenLinkFolderPan
        '
        Me.GenLinkFolderPan.Controls.Add(Me.PictureBox1)
        Me.GenLinkFolderPan.Controls.Add(Me.GenLinkIDTx)
        Me.GenLinkFolderPan.Controls.Add(Me.LocationPathTx)
        Me.GenLinkFolderPan.Controls.Add(Me.AddToGenListBtn)
        Me.GenLinkFolderPan.Controls.Add(Me.LinkNameTx)
        Me.GenLinkFolderPan.Controls.Add(Me.GenLinkLbl)
        Me.GenLinkFolderPan.Controls.Add(Me.LinkFolderTx)
        Me.GenLinkFolderPan.Controls.Add(Me.LinkFolderBtn)
        Me.GenLinkFolderPan.Controls.Add(Me.BrowseGenLinkFolderBtn)
        Me.GenLinkFolderPan.Enabled = False
        Me.GenLinkFolderPan.Location = New System.Drawing.Point(87, 21)
        Me.GenLinkFolderPan.Name = "GenLinkFolderPan"
        Me.GenLinkFolderPan.Size = New System.Drawing.Size(676, 54)
        Me.GenLinkFolderPan.TabIndex = 152
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(14, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 157
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'GenLinkIDTx
        '
        Me.GenLinkIDTx.Enabled = False
        Me.GenLinkIDTx.Location = New System.Drawing.Point(3, 28)
        Me.GenLinkIDTx.Name = "GenLinkIDTx"
        Me.GenLinkIDTx.Size = New System.Drawing.Size(55, 20)
        Me.GenLinkIDTx.TabIndex = 156
        Me.GenLinkIDTx.Visible = False
        '
        'LocationPathTx
        '
        Me.LocationPathTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LocationPathTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LocationPathTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationPathTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LocationPathTx.Location = New System.Drawing.Point(239, 1)
        Me.LocationPathTx.Name = "LocationPathTx"
        Me.LocationPathTx.ReadOnly = True
        Me.LocationPathTx.Size = New System.Drawing.Size(367, 21)
        Me.LocationPathTx.TabIndex = 89
        Me.LocationPathTx.Text = "empty"
        '
        'AddToGenListBtn
        '
        Me.AddToGenListBtn.BackColor = System.Drawing.Color.Navy
        Me.AddToGenListBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.AddToGenListBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AddToGenListBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.AddToGenListBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddToGenListBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddToGenListBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AddToGenListBtn.Location = New System.Drawing.Point(408, 28)
        Me.AddToGenListBtn.Name = "AddToGenListBtn"
        Me.AddToGenListBtn.Size = New System.Drawing.Size(87, 25)
        Me.AddToGenListBtn.TabIndex = 147
        Me.AddToGenListBtn.Text = "ADD TO LIST"
        Me.AddToGenListBtn.UseVisualStyleBackColor = False
        '
        'LinkNameTx
        '
        Me.LinkNameTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LinkNameTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkNameTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LinkNameTx.Location = New System.Drawing.Point(142, 29)
        Me.LinkNameTx.Name = "LinkNameTx"
        Me.LinkNameTx.Size = New System.Drawing.Size(260, 20)
        Me.LinkNameTx.TabIndex = 154
        Me.LinkNameTx.Text = "empty"
        '
        'GenLinkLbl
        '
        Me.GenLinkLbl.AutoSize = True
        Me.GenLinkLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GenLinkLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GenLinkLbl.Location = New System.Drawing.Point(79, 32)
        Me.GenLinkLbl.Name = "GenLinkLbl"
        Me.GenLinkLbl.Size = New System.Drawing.Size(61, 13)
        Me.GenLinkLbl.TabIndex = 155
        Me.GenLinkLbl.Text = "Link Name:"
        '
        'LinkFolderTx
        '
        Me.LinkFolderTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LinkFolderTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkFolderTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkFolderTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LinkFolderTx.Location = New System.Drawing.Point(82, 1)
        Me.LinkFolderTx.Name = "LinkFolderTx"
        Me.LinkFolderTx.ReadOnly = True
        Me.LinkFolderTx.Size = New System.Drawing.Size(151, 21)
        Me.LinkFolderTx.TabIndex = 88
        Me.LinkFolderTx.Text = "empty"
        '
        'LinkFolderBtn
        '
        Me.LinkFolderBtn.BackColor = System.Drawing.Color.Navy
        Me.LinkFolderBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.LinkFolderBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LinkFolderBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LinkFolderBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.LinkFolderBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LinkFolderBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LinkFolderBtn.Location = New System.Drawing.Point(0, 1)
        Me.LinkFolderBtn.Name = "LinkFolderBtn"
        Me.LinkFolderBtn.Size = New System.Drawing.Size(78, 22)
        Me.LinkFolderBtn.TabIndex = 56
        Me.LinkFolderBtn.Text = "Link Folder"
        Me.LinkFolderBtn.UseVisualStyleBackColor = False
        '
        'BrowseGenLinkFolderBtn
        '
        Me.BrowseGenLinkFolderBtn.BackColor = System.Drawing.Color.Navy
        Me.BrowseGenLinkFolderBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.BrowseGenLinkFolderBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BrowseGenLinkFolderBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BrowseGenLinkFolderBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BrowseGenLinkFolderBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseGenLinkFolderBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BrowseGenLinkFolderBtn.Location = New System.Drawing.Point(612, 0)
        Me.BrowseGenLinkFolderBtn.Name = "BrowseGenLinkFolderBtn"
        Me.BrowseGenLinkFolderBtn.Size = New System.Drawing.Size(61, 22)
        Me.BrowseGenLinkFolderBtn.TabIndex = 62
        Me.BrowseGenLinkFolderBtn.Text = "<-Browse"
        Me.BrowseGenLinkFolderBtn.UseVisualStyleBackColor = False
        '
        'GenListGuideLbl
        '
        Me.GenListGuideLbl.AutoSize = True
        Me.GenListGuideLbl.BackColor = System.Drawing.Color.Transparent
        Me.GenListGuideLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenListGuideLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GenListGuideLbl.Location = New System.Drawing.Point(-2, 475)
        Me.GenListGuideLbl.Name = "GenListGuideLbl"
        Me.GenListGuideLbl.Size = New System.Drawing.Size(656, 40)
        Me.GenListGuideLbl.TabIndex = 150
        Me.GenListGuideLbl.Text = "General Link Folders. is a public save used to link folders of your choice, witho" & _
            "ut target apps," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "just link the folders you like and automatically create links everyti" & _
            "me this program starts."
        '
        'AddGenLinkBtn
        '
        Me.AddGenLinkBtn.BackColor = System.Drawing.Color.PaleGreen
        Me.AddGenLinkBtn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddGenLinkBtn.Location = New System.Drawing.Point(3, 21)
        Me.AddGenLinkBtn.Name = "AddGenLinkBtn"
        Me.AddGenLinkBtn.Size = New System.Drawing.Size(78, 42)
        Me.AddGenLinkBtn.TabIndex = 91
        Me.AddGenLinkBtn.Text = "ADD LINK FOLDER"
        Me.AddGenLinkBtn.UseVisualStyleBackColor = False
        '
        'CoverPictureGbx
        '
        Me.CoverPictureGbx.Controls.Add(Me.InsertPicPBtn)
        Me.CoverPictureGbx.Controls.Add(Me.InsertPicLBtn)
        Me.CoverPictureGbx.Controls.Add(Me.PanelP)
        Me.CoverPictureGbx.Controls.Add(Me.PanelL)
        Me.CoverPictureGbx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CoverPictureGbx.ForeColor = System.Drawing.Color.White
        Me.CoverPictureGbx.Location = New System.Drawing.Point(410, 302)
        Me.CoverPictureGbx.Name = "CoverPictureGbx"
        Me.CoverPictureGbx.Size = New System.Drawing.Size(344, 185)
        Me.CoverPictureGbx.TabIndex = 153
        Me.CoverPictureGbx.TabStop = False
        Me.CoverPictureGbx.Text = "Cover Picture (Optional)"
        '
        'InsertPicPBtn
        '
        Me.InsertPicPBtn.BackColor = System.Drawing.Color.Navy
        Me.InsertPicPBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.InsertPicPBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.InsertPicPBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsertPicPBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.InsertPicPBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InsertPicPBtn.Location = New System.Drawing.Point(250, 155)
        Me.InsertPicPBtn.Name = "InsertPicPBtn"
        Me.InsertPicPBtn.Size = New System.Drawing.Size(61, 22)
        Me.InsertPicPBtn.TabIndex = 116
        Me.InsertPicPBtn.Text = "Insert ▲"
        Me.InsertPicPBtn.UseVisualStyleBackColor = False
        '
        'InsertPicLBtn
        '
        Me.InsertPicLBtn.BackColor = System.Drawing.Color.Navy
        Me.InsertPicLBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.InsertPicLBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.InsertPicLBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsertPicLBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.InsertPicLBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InsertPicLBtn.Location = New System.Drawing.Point(85, 155)
        Me.InsertPicLBtn.Name = "InsertPicLBtn"
        Me.InsertPicLBtn.Size = New System.Drawing.Size(58, 22)
        Me.InsertPicLBtn.TabIndex = 116
        Me.InsertPicLBtn.Text = "Insert ▲"
        Me.InsertPicLBtn.UseVisualStyleBackColor = False
        '
        'PanelP
        '
        Me.PanelP.BackgroundImage = My.Resources.Resources.Cover_small_P
        Me.PanelP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelP.Location = New System.Drawing.Point(234, 20)
        Me.PanelP.Name = "PanelP"
        Me.PanelP.Size = New System.Drawing.Size(94, 129)
        Me.PanelP.TabIndex = 152
        '
        'PanelL
        '
        Me.PanelL.BackgroundImage = My.Resources.Resources.Cover_small_L
        Me.PanelL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelL.Location = New System.Drawing.Point(12, 20)
        Me.PanelL.Name = "PanelL"
        Me.PanelL.Size = New System.Drawing.Size(205, 129)
        Me.PanelL.TabIndex = 151
        '
        'SearchGameCategory
        '
        Me.SearchGameCategory.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SearchGameCategory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchGameCategory.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SearchGameCategory.FormattingEnabled = True
        Me.SearchGameCategory.Location = New System.Drawing.Point(135, 25)
        Me.SearchGameCategory.Name = "SearchGameCategory"
        Me.SearchGameCategory.Size = New System.Drawing.Size(119, 21)
        Me.SearchGameCategory.TabIndex = 1
        Me.SearchGameCategory.Text = "All"
        '
        'SearchCatCbx
        '
        Me.SearchCatCbx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SearchCatCbx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchCatCbx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SearchCatCbx.FormattingEnabled = True
        Me.SearchCatCbx.Items.AddRange(New Object() {"Game Title", "Game App"})
        Me.SearchCatCbx.Location = New System.Drawing.Point(0, 25)
        Me.SearchCatCbx.Name = "SearchCatCbx"
        Me.SearchCatCbx.Size = New System.Drawing.Size(129, 21)
        Me.SearchCatCbx.TabIndex = 2
        Me.SearchCatCbx.Text = "Game Title"
        '
        'TotalGames
        '
        Me.TotalGames.AutoSize = True
        Me.TotalGames.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalGames.Location = New System.Drawing.Point(3, 515)
        Me.TotalGames.Name = "TotalGames"
        Me.TotalGames.Size = New System.Drawing.Size(64, 13)
        Me.TotalGames.TabIndex = 150
        Me.TotalGames.Text = "TotalGames"
        '
        'SearchBoxTx
        '
        Me.SearchBoxTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SearchBoxTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchBoxTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SearchBoxTx.Location = New System.Drawing.Point(0, 1)
        Me.SearchBoxTx.Name = "SearchBoxTx"
        Me.SearchBoxTx.Size = New System.Drawing.Size(254, 20)
        Me.SearchBoxTx.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(508, 37)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 13)
        Me.Label12.TabIndex = 144
        Me.Label12.Text = "Arguments:"
        '
        'GAMEID
        '
        Me.GAMEID.Enabled = False
        Me.GAMEID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GAMEID.Location = New System.Drawing.Point(204, 25)
        Me.GAMEID.Name = "GAMEID"
        Me.GAMEID.ReadOnly = True
        Me.GAMEID.Size = New System.Drawing.Size(26, 22)
        Me.GAMEID.TabIndex = 58
        Me.GAMEID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GAMEID.Visible = False
        '
        'SaveGameListToolStripMenuItem
        '
        Me.SaveGameListToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SaveGameListToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BrowseServerFolderToolStripMenuItem, Me.ToolStripSeparator2, Me.SettingsToolStripMenuItem, Me.CreateAllShortcutToDesktopToolStripMenuItem, Me.OpenGameLocationDBToolStripMenuItem})
        Me.SaveGameListToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SaveGameListToolStripMenuItem.Name = "SaveGameListToolStripMenuItem"
        Me.SaveGameListToolStripMenuItem.Size = New System.Drawing.Size(61, 19)
        Me.SaveGameListToolStripMenuItem.Text = "Options"
        '
        'BrowseServerFolderToolStripMenuItem
        '
        Me.BrowseServerFolderToolStripMenuItem.Name = "BrowseServerFolderToolStripMenuItem"
        Me.BrowseServerFolderToolStripMenuItem.Size = New System.Drawing.Size(321, 22)
        Me.BrowseServerFolderToolStripMenuItem.Text = "Browse Server Folder"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(318, 6)
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(321, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'CreateAllShortcutToDesktopToolStripMenuItem
        '
        Me.CreateAllShortcutToDesktopToolStripMenuItem.Name = "CreateAllShortcutToDesktopToolStripMenuItem"
        Me.CreateAllShortcutToDesktopToolStripMenuItem.Size = New System.Drawing.Size(321, 22)
        Me.CreateAllShortcutToDesktopToolStripMenuItem.Text = "Create all available game a shortcut to Desktop"
        '
        'OpenGameLocationDBToolStripMenuItem
        '
        Me.OpenGameLocationDBToolStripMenuItem.Name = "OpenGameLocationDBToolStripMenuItem"
        Me.OpenGameLocationDBToolStripMenuItem.Size = New System.Drawing.Size(321, 22)
        Me.OpenGameLocationDBToolStripMenuItem.Text = "Open Game Location Dbase"
        '
        'SaveMenuStrip
        '
        Me.SaveMenuStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SaveMenuStrip.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GameSaveManagerToolStripMenuItem, Me.GeneralFolderLinksToolStripMenuItem, Me.SaveGameListToolStripMenuItem})
        Me.SaveMenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.SaveMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.SaveMenuStrip.Name = "SaveMenuStrip"
        Me.SaveMenuStrip.Size = New System.Drawing.Size(784, 23)
        Me.SaveMenuStrip.TabIndex = 149
        Me.SaveMenuStrip.Text = "MenuStrip1"
        '
        'GameSaveManagerToolStripMenuItem
        '
        Me.GameSaveManagerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GameSaveManagerToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GameSaveManagerToolStripMenuItem.Name = "GameSaveManagerToolStripMenuItem"
        Me.GameSaveManagerToolStripMenuItem.Size = New System.Drawing.Size(125, 19)
        Me.GameSaveManagerToolStripMenuItem.Text = "GameSave Manager"
        '
        'GeneralFolderLinksToolStripMenuItem
        '
        Me.GeneralFolderLinksToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GeneralFolderLinksToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GeneralFolderLinksToolStripMenuItem.Name = "GeneralFolderLinksToolStripMenuItem"
        Me.GeneralFolderLinksToolStripMenuItem.Size = New System.Drawing.Size(238, 19)
        Me.GeneralFolderLinksToolStripMenuItem.Text = "General Folder Links (Autolink on stratup)"
        '
        'FolderTypePn
        '
        Me.FolderTypePn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FolderTypePn.Controls.Add(Me.SaveFolderPan1)
        Me.FolderTypePn.Controls.Add(Me.SvFldrSwitch)
        Me.FolderTypePn.Controls.Add(Me.SvFldrSwitch3)
        Me.FolderTypePn.Controls.Add(Me.SaveFolderPan3)
        Me.FolderTypePn.Controls.Add(Me.SaveFolderPan2)
        Me.FolderTypePn.Controls.Add(Me.SvFldrSwitch2)
        Me.FolderTypePn.Location = New System.Drawing.Point(805, 354)
        Me.FolderTypePn.Name = "FolderTypePn"
        Me.FolderTypePn.Size = New System.Drawing.Size(489, 86)
        Me.FolderTypePn.TabIndex = 144
        '
        'FolderTypeBtn
        '
        Me.FolderTypeBtn.BackColor = System.Drawing.Color.Blue
        Me.FolderTypeBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.FolderTypeBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.FolderTypeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FolderTypeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.FolderTypeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FolderTypeBtn.ForeColor = System.Drawing.Color.White
        Me.FolderTypeBtn.Location = New System.Drawing.Point(265, 84)
        Me.FolderTypeBtn.Name = "FolderTypeBtn"
        Me.FolderTypeBtn.Size = New System.Drawing.Size(148, 22)
        Me.FolderTypeBtn.TabIndex = 116
        Me.FolderTypeBtn.Text = "GameSave Folder Type"
        Me.FolderTypeBtn.UseVisualStyleBackColor = False
        '
        'FileTypePn
        '
        Me.FileTypePn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FileTypePn.Controls.Add(Me.ActiveSaveFilePan)
        Me.FileTypePn.Controls.Add(Me.ActiveSaveFileSwitch)
        Me.FileTypePn.Controls.Add(Me.Label14)
        Me.FileTypePn.Location = New System.Drawing.Point(265, 107)
        Me.FileTypePn.Name = "FileTypePn"
        Me.FileTypePn.Size = New System.Drawing.Size(489, 86)
        Me.FileTypePn.TabIndex = 151
        Me.FileTypePn.Visible = False
        '
        'RegistryPn
        '
        Me.RegistryPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RegistryPn.Controls.Add(Me.GroupBox1)
        Me.RegistryPn.Controls.Add(Me.RegSavePathTx)
        Me.RegistryPn.Controls.Add(Me.RegSaveSwitch)
        Me.RegistryPn.Location = New System.Drawing.Point(805, 255)
        Me.RegistryPn.Name = "RegistryPn"
        Me.RegistryPn.Size = New System.Drawing.Size(489, 86)
        Me.RegistryPn.TabIndex = 152
        Me.RegistryPn.Visible = False
        '
        'RegSavePathTx
        '
        Me.RegSavePathTx.BackColor = System.Drawing.Color.Navy
        Me.RegSavePathTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RegSavePathTx.Enabled = False
        Me.RegSavePathTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegSavePathTx.ForeColor = System.Drawing.Color.White
        Me.RegSavePathTx.Location = New System.Drawing.Point(114, 7)
        Me.RegSavePathTx.Name = "RegSavePathTx"
        Me.RegSavePathTx.Size = New System.Drawing.Size(358, 21)
        Me.RegSavePathTx.TabIndex = 135
        Me.RegSavePathTx.Text = "HKEY_CURRENT_USER\SOFTWARE\FreshGames\Cubis2" & Global.Microsoft.VisualBasic.ChrW(160)
        '
        'FileTypeBtn
        '
        Me.FileTypeBtn.BackColor = System.Drawing.Color.Navy
        Me.FileTypeBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.FileTypeBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.FileTypeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FileTypeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.FileTypeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FileTypeBtn.ForeColor = System.Drawing.Color.White
        Me.FileTypeBtn.Location = New System.Drawing.Point(413, 84)
        Me.FileTypeBtn.Name = "FileTypeBtn"
        Me.FileTypeBtn.Size = New System.Drawing.Size(148, 22)
        Me.FileTypeBtn.TabIndex = 153
        Me.FileTypeBtn.Text = "GameSave File Type"
        Me.FileTypeBtn.UseVisualStyleBackColor = False
        '
        'RegistryBtn
        '
        Me.RegistryBtn.BackColor = System.Drawing.Color.Navy
        Me.RegistryBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.RegistryBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.RegistryBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RegistryBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.RegistryBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RegistryBtn.ForeColor = System.Drawing.Color.White
        Me.RegistryBtn.Location = New System.Drawing.Point(561, 84)
        Me.RegistryBtn.Name = "RegistryBtn"
        Me.RegistryBtn.Size = New System.Drawing.Size(148, 22)
        Me.RegistryBtn.TabIndex = 154
        Me.RegistryBtn.Text = "GameSave Registry Type"
        Me.RegistryBtn.UseVisualStyleBackColor = False
        '
        'GameSavePn
        '
        Me.GameSavePn.Controls.Add(Me.GameEnhancementPan)
        Me.GameSavePn.Controls.Add(Me.Button1)
        Me.GameSavePn.Controls.Add(Me.RunBeforeGameStartsPan)
        Me.GameSavePn.Controls.Add(Me.Button2)
        Me.GameSavePn.Controls.Add(Me.SkipHashChk)
        Me.GameSavePn.Controls.Add(Me.ShowOnGMChk)
        Me.GameSavePn.Controls.Add(Me.Label15)
        Me.GameSavePn.Controls.Add(Me.FileHash)
        Me.GameSavePn.Controls.Add(Me.ProgBarGameHash)
        Me.GameSavePn.Controls.Add(Me.SGList)
        Me.GameSavePn.Controls.Add(Me.AddtoListBtn)
        Me.GameSavePn.Controls.Add(Me.TotalGames)
        Me.GameSavePn.Controls.Add(Me.GroupRegBox)
        Me.GameSavePn.Controls.Add(Me.RegistryBtn)
        Me.GameSavePn.Controls.Add(Me.CoverPictureGbx)
        Me.GameSavePn.Controls.Add(Me.FileTypeBtn)
        Me.GameSavePn.Controls.Add(Me.GAMEID)
        Me.GameSavePn.Controls.Add(Me.FolderTypeBtn)
        Me.GameSavePn.Controls.Add(Me.ScreensizeLbl)
        Me.GameSavePn.Controls.Add(Me.NewGameBtn)
        Me.GameSavePn.Controls.Add(Me.GameDirectoryTx)
        Me.GameSavePn.Controls.Add(Me.IconCreate)
        Me.GameSavePn.Controls.Add(Me.GameAppTx)
        Me.GameSavePn.Controls.Add(Me.pb)
        Me.GameSavePn.Controls.Add(Me.EditChkBx)
        Me.GameSavePn.Controls.Add(Me.GameCategoryCbx)
        Me.GameSavePn.Controls.Add(Me.Label12)
        Me.GameSavePn.Controls.Add(Me.Label11)
        Me.GameSavePn.Controls.Add(Me.GameTitleLbl)
        Me.GameSavePn.Controls.Add(Me.UpdateBtn)
        Me.GameSavePn.Controls.Add(Me.argumentTx)
        Me.GameSavePn.Controls.Add(Me.RefreshBtn)
        Me.GameSavePn.Controls.Add(Me.GameExeLocBtn)
        Me.GameSavePn.Controls.Add(Me.DeleteBtn)
        Me.GameSavePn.Controls.Add(Me.GameTargetBtn)
        Me.GameSavePn.Controls.Add(Me.GameTitleTx)
        Me.GameSavePn.Controls.Add(Me.SearchBoxTx)
        Me.GameSavePn.Controls.Add(Me.RegistryPn)
        Me.GameSavePn.Controls.Add(Me.FolderTypePn)
        Me.GameSavePn.Controls.Add(Me.FileTypePn)
        Me.GameSavePn.Controls.Add(Me.SearchCatCbx)
        Me.GameSavePn.Controls.Add(Me.SearchGameCategory)
        Me.GameSavePn.Location = New System.Drawing.Point(2, 25)
        Me.GameSavePn.Name = "GameSavePn"
        Me.GameSavePn.Size = New System.Drawing.Size(1344, 545)
        Me.GameSavePn.TabIndex = 151
        '
        'GameEnhancementPan
        '
        Me.GameEnhancementPan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameEnhancementPan.Controls.Add(Me.Panel1)
        Me.GameEnhancementPan.Controls.Add(Me.GPUSet2)
        Me.GameEnhancementPan.Controls.Add(Me.GPUSet1)
        Me.GameEnhancementPan.Controls.Add(Me.GPUSet0)
        Me.GameEnhancementPan.Controls.Add(Me.Label16)
        Me.GameEnhancementPan.Enabled = False
        Me.GameEnhancementPan.Location = New System.Drawing.Point(805, 107)
        Me.GameEnhancementPan.Name = "GameEnhancementPan"
        Me.GameEnhancementPan.Size = New System.Drawing.Size(489, 77)
        Me.GameEnhancementPan.TabIndex = 167
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CPUSet4)
        Me.Panel1.Controls.Add(Me.CPUSet3)
        Me.Panel1.Controls.Add(Me.CPUSet2)
        Me.Panel1.Controls.Add(Me.CPUSet1)
        Me.Panel1.Controls.Add(Me.CPUSet0)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Location = New System.Drawing.Point(210, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(279, 77)
        Me.Panel1.TabIndex = 168
        '
        'CPUSet4
        '
        Me.CPUSet4.AutoSize = True
        Me.CPUSet4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CPUSet4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CPUSet4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPUSet4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CPUSet4.Location = New System.Drawing.Point(146, 39)
        Me.CPUSet4.Name = "CPUSet4"
        Me.CPUSet4.Size = New System.Drawing.Size(70, 18)
        Me.CPUSet4.TabIndex = 150
        Me.CPUSet4.TabStop = True
        Me.CPUSet4.Text = "Real Time"
        Me.CPUSet4.UseVisualStyleBackColor = True
        '
        'CPUSet3
        '
        Me.CPUSet3.AutoSize = True
        Me.CPUSet3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CPUSet3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CPUSet3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPUSet3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CPUSet3.Location = New System.Drawing.Point(146, 22)
        Me.CPUSet3.Name = "CPUSet3"
        Me.CPUSet3.Size = New System.Drawing.Size(45, 18)
        Me.CPUSet3.TabIndex = 149
        Me.CPUSet3.TabStop = True
        Me.CPUSet3.Text = "High"
        Me.CPUSet3.UseVisualStyleBackColor = True
        '
        'CPUSet2
        '
        Me.CPUSet2.AutoSize = True
        Me.CPUSet2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CPUSet2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CPUSet2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPUSet2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CPUSet2.Location = New System.Drawing.Point(34, 55)
        Me.CPUSet2.Name = "CPUSet2"
        Me.CPUSet2.Size = New System.Drawing.Size(92, 18)
        Me.CPUSet2.TabIndex = 148
        Me.CPUSet2.TabStop = True
        Me.CPUSet2.Text = "Above Normal"
        Me.CPUSet2.UseVisualStyleBackColor = True
        '
        'CPUSet1
        '
        Me.CPUSet1.AutoSize = True
        Me.CPUSet1.Checked = True
        Me.CPUSet1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CPUSet1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CPUSet1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPUSet1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CPUSet1.Location = New System.Drawing.Point(34, 38)
        Me.CPUSet1.Name = "CPUSet1"
        Me.CPUSet1.Size = New System.Drawing.Size(57, 18)
        Me.CPUSet1.TabIndex = 147
        Me.CPUSet1.TabStop = True
        Me.CPUSet1.Text = "Normal"
        Me.CPUSet1.UseVisualStyleBackColor = True
        '
        'CPUSet0
        '
        Me.CPUSet0.AutoSize = True
        Me.CPUSet0.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CPUSet0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CPUSet0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPUSet0.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CPUSet0.Location = New System.Drawing.Point(34, 22)
        Me.CPUSet0.Name = "CPUSet0"
        Me.CPUSet0.Size = New System.Drawing.Size(91, 18)
        Me.CPUSet0.TabIndex = 146
        Me.CPUSet0.TabStop = True
        Me.CPUSet0.Text = "Below Normal"
        Me.CPUSet0.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(19, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 14)
        Me.Label17.TabIndex = 145
        Me.Label17.Text = "CPU Priority"
        '
        'GPUSet2
        '
        Me.GPUSet2.AutoSize = True
        Me.GPUSet2.Checked = True
        Me.GPUSet2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GPUSet2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GPUSet2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPUSet2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GPUSet2.Location = New System.Drawing.Point(34, 55)
        Me.GPUSet2.Name = "GPUSet2"
        Me.GPUSet2.Size = New System.Drawing.Size(110, 18)
        Me.GPUSet2.TabIndex = 148
        Me.GPUSet2.TabStop = True
        Me.GPUSet2.Text = "High Performance"
        Me.GPUSet2.UseVisualStyleBackColor = True
        '
        'GPUSet1
        '
        Me.GPUSet1.AutoSize = True
        Me.GPUSet1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GPUSet1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GPUSet1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPUSet1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GPUSet1.Location = New System.Drawing.Point(34, 38)
        Me.GPUSet1.Name = "GPUSet1"
        Me.GPUSet1.Size = New System.Drawing.Size(92, 18)
        Me.GPUSet1.TabIndex = 147
        Me.GPUSet1.Text = "Power Saving"
        Me.GPUSet1.UseVisualStyleBackColor = True
        '
        'GPUSet0
        '
        Me.GPUSet0.AutoSize = True
        Me.GPUSet0.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GPUSet0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GPUSet0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPUSet0.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GPUSet0.Location = New System.Drawing.Point(34, 22)
        Me.GPUSet0.Name = "GPUSet0"
        Me.GPUSet0.Size = New System.Drawing.Size(129, 18)
        Me.GPUSet0.TabIndex = 146
        Me.GPUSet0.Text = "Let Windows decided"
        Me.GPUSet0.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(19, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(153, 14)
        Me.Label16.TabIndex = 145
        Me.Label16.Text = "GPU Performance Settings"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Blue
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(265, 199)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(94, 22)
        Me.Button1.TabIndex = 167
        Me.Button1.Text = "Game Boost"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'RunBeforeGameStartsPan
        '
        Me.RunBeforeGameStartsPan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RunBeforeGameStartsPan.Controls.Add(Me.RunREGPan)
        Me.RunBeforeGameStartsPan.Controls.Add(Me.RunCMDPan)
        Me.RunBeforeGameStartsPan.Controls.Add(Me.RunREGFirstChk)
        Me.RunBeforeGameStartsPan.Controls.Add(Me.RunCMDFirstChk)
        Me.RunBeforeGameStartsPan.Enabled = False
        Me.RunBeforeGameStartsPan.Location = New System.Drawing.Point(265, 222)
        Me.RunBeforeGameStartsPan.Name = "RunBeforeGameStartsPan"
        Me.RunBeforeGameStartsPan.Size = New System.Drawing.Size(489, 77)
        Me.RunBeforeGameStartsPan.TabIndex = 166
        Me.RunBeforeGameStartsPan.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Navy
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(359, 199)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(234, 22)
        Me.Button2.TabIndex = 166
        Me.Button2.Text = "Run before game starts (Advance Users Only)"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'SkipHashChk
        '
        Me.SkipHashChk.AutoSize = True
        Me.SkipHashChk.Enabled = False
        Me.SkipHashChk.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.SkipHashChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SkipHashChk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SkipHashChk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.SkipHashChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipHashChk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SkipHashChk.Location = New System.Drawing.Point(266, 305)
        Me.SkipHashChk.Name = "SkipHashChk"
        Me.SkipHashChk.Size = New System.Drawing.Size(106, 17)
        Me.SkipHashChk.TabIndex = 165
        Me.SkipHashChk.Text = "Skip Hash Check"
        Me.SkipHashChk.UseVisualStyleBackColor = True
        '
        'ShowOnGMChk
        '
        Me.ShowOnGMChk.AutoSize = True
        Me.ShowOnGMChk.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ShowOnGMChk.Checked = True
        Me.ShowOnGMChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowOnGMChk.Enabled = False
        Me.ShowOnGMChk.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.ShowOnGMChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShowOnGMChk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShowOnGMChk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ShowOnGMChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowOnGMChk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ShowOnGMChk.Location = New System.Drawing.Point(266, 382)
        Me.ShowOnGMChk.Name = "ShowOnGMChk"
        Me.ShowOnGMChk.Size = New System.Drawing.Size(123, 17)
        Me.ShowOnGMChk.TabIndex = 164
        Me.ShowOnGMChk.Text = "Show on GameMenu"
        Me.ShowOnGMChk.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(266, 323)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(127, 13)
        Me.Label15.TabIndex = 163
        Me.Label15.Text = "Game.exe Hash Signiture"
        '
        'FileHash
        '
        Me.FileHash.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FileHash.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FileHash.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileHash.ForeColor = System.Drawing.Color.White
        Me.FileHash.Location = New System.Drawing.Point(267, 340)
        Me.FileHash.Name = "FileHash"
        Me.FileHash.ReadOnly = True
        Me.FileHash.Size = New System.Drawing.Size(135, 21)
        Me.FileHash.TabIndex = 162
        '
        'ProgBarGameHash
        '
        Me.ProgBarGameHash.Location = New System.Drawing.Point(267, 367)
        Me.ProgBarGameHash.Margin = New System.Windows.Forms.Padding(0)
        Me.ProgBarGameHash.MarqueeAnimationSpeed = 75
        Me.ProgBarGameHash.Name = "ProgBarGameHash"
        Me.ProgBarGameHash.Size = New System.Drawing.Size(135, 10)
        Me.ProgBarGameHash.Step = 5
        Me.ProgBarGameHash.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgBarGameHash.TabIndex = 158
        '
        'pb
        '
        Me.pb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb.Location = New System.Drawing.Point(372, 402)
        Me.pb.Name = "pb"
        Me.pb.Size = New System.Drawing.Size(32, 32)
        Me.pb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb.TabIndex = 138
        Me.pb.TabStop = False
        '
        'GenListPn
        '
        Me.GenListPn.Controls.Add(Me.RefreshGenListBtn)
        Me.GenListPn.Controls.Add(Me.AddGenLinkBtn)
        Me.GenListPn.Controls.Add(Me.TotalGenLinks)
        Me.GenListPn.Controls.Add(Me.GenListGuideLbl)
        Me.GenListPn.Controls.Add(Me.GenDelBtn)
        Me.GenListPn.Controls.Add(Me.GenLinkFolderPan)
        Me.GenListPn.Controls.Add(Me.GenList)
        Me.GenListPn.Location = New System.Drawing.Point(1416, 699)
        Me.GenListPn.Name = "GenListPn"
        Me.GenListPn.Size = New System.Drawing.Size(946, 721)
        Me.GenListPn.TabIndex = 152
        Me.GenListPn.Visible = False
        '
        'Process1
        '
        Me.Process1.StartInfo.Domain = ""
        Me.Process1.StartInfo.LoadUserProfile = False
        Me.Process1.StartInfo.Password = Nothing
        Me.Process1.StartInfo.StandardErrorEncoding = Nothing
        Me.Process1.StartInfo.StandardOutputEncoding = Nothing
        Me.Process1.StartInfo.UserName = ""
        Me.Process1.SynchronizingObject = Me
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'GameList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.GameSavePn)
        Me.Controls.Add(Me.GenListPn)
        Me.Controls.Add(Me.SaveMenuStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.SaveMenuStrip
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1800, 1600)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "GameList"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GameList"
        Me.GroupRegBox.ResumeLayout(False)
        Me.GroupRegBox.PerformLayout()
        Me.SaveFolderPan2.ResumeLayout(False)
        Me.SaveFolderPan2.PerformLayout()
        Me.SaveFolderPan3.ResumeLayout(False)
        Me.SaveFolderPan3.PerformLayout()
        Me.ActiveSaveFilePan.ResumeLayout(False)
        Me.ActiveSaveFilePan.PerformLayout()
        Me.RunCMDPan.ResumeLayout(False)
        Me.RunCMDPan.PerformLayout()
        Me.SaveFolderPan1.ResumeLayout(False)
        Me.SaveFolderPan1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AutoSaveRegNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RunREGPan.ResumeLayout(False)
        Me.RunREGPan.PerformLayout()
        Me.GenLinkFolderPan.ResumeLayout(False)
        Me.GenLinkFolderPan.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CoverPictureGbx.ResumeLayout(False)
        Me.SaveMenuStrip.ResumeLayout(False)
        Me.SaveMenuStrip.PerformLayout()
        Me.FolderTypePn.ResumeLayout(False)
        Me.FolderTypePn.PerformLayout()
        Me.FileTypePn.ResumeLayout(False)
        Me.FileTypePn.PerformLayout()
        Me.RegistryPn.ResumeLayout(False)
        Me.RegistryPn.PerformLayout()
        Me.GameSavePn.ResumeLayout(False)
        Me.GameSavePn.PerformLayout()
        Me.GameEnhancementPan.ResumeLayout(False)
        Me.GameEnhancementPan.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.RunBeforeGameStartsPan.ResumeLayout(False)
        Me.RunBeforeGameStartsPan.PerformLayout()
        CType(Me.pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GenListPn.ResumeLayout(False)
        Me.GenListPn.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
