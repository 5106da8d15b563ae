<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GameDbase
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
        Me.GameSavePn = New System.Windows.Forms.Panel
        Me.SelectThisInfoBtn = New System.Windows.Forms.Button
        Me.SGList = New System.Windows.Forms.ListView
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.RegSavePathTx = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.ActiveSavePathTx = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GameTitleLbl = New System.Windows.Forms.Label
        Me.SaveFolderTx3 = New System.Windows.Forms.TextBox
        Me.SaveFolderTx2 = New System.Windows.Forms.TextBox
        Me.OriginalSavePathTx3 = New System.Windows.Forms.TextBox
        Me.OriginalSavePathTx2 = New System.Windows.Forms.TextBox
        Me.SaveFolderTx = New System.Windows.Forms.TextBox
        Me.OriginalSavePathTx = New System.Windows.Forms.TextBox
        Me.TotalGames = New System.Windows.Forms.Label
        Me.GAMEID = New System.Windows.Forms.TextBox
        Me.argumentTx = New System.Windows.Forms.TextBox
        Me.GameTitleTx = New System.Windows.Forms.TextBox
        Me.SearchBoxTx = New System.Windows.Forms.TextBox
        Me.SearchCatCbx = New System.Windows.Forms.ComboBox
        Me.SearchGameCategory = New System.Windows.Forms.ComboBox
        Me.GameSavePn.SuspendLayout()
        Me.SuspendLayout()
        '
        'GameSavePn
        '
        Me.GameSavePn.Controls.Add(Me.SelectThisInfoBtn)
        Me.GameSavePn.Controls.Add(Me.SGList)
        Me.GameSavePn.Controls.Add(Me.RegSavePathTx)
        Me.GameSavePn.Controls.Add(Me.Label16)
        Me.GameSavePn.Controls.Add(Me.Label15)
        Me.GameSavePn.Controls.Add(Me.Label14)
        Me.GameSavePn.Controls.Add(Me.Label13)
        Me.GameSavePn.Controls.Add(Me.Label11)
        Me.GameSavePn.Controls.Add(Me.ActiveSavePathTx)
        Me.GameSavePn.Controls.Add(Me.Label12)
        Me.GameSavePn.Controls.Add(Me.GameTitleLbl)
        Me.GameSavePn.Controls.Add(Me.SaveFolderTx3)
        Me.GameSavePn.Controls.Add(Me.SaveFolderTx2)
        Me.GameSavePn.Controls.Add(Me.OriginalSavePathTx3)
        Me.GameSavePn.Controls.Add(Me.OriginalSavePathTx2)
        Me.GameSavePn.Controls.Add(Me.SaveFolderTx)
        Me.GameSavePn.Controls.Add(Me.OriginalSavePathTx)
        Me.GameSavePn.Controls.Add(Me.TotalGames)
        Me.GameSavePn.Controls.Add(Me.GAMEID)
        Me.GameSavePn.Controls.Add(Me.argumentTx)
        Me.GameSavePn.Controls.Add(Me.GameTitleTx)
        Me.GameSavePn.Controls.Add(Me.SearchBoxTx)
        Me.GameSavePn.Controls.Add(Me.SearchCatCbx)
        Me.GameSavePn.Controls.Add(Me.SearchGameCategory)
        Me.GameSavePn.Location = New System.Drawing.Point(8, 12)
        Me.GameSavePn.Name = "GameSavePn"
        Me.GameSavePn.Size = New System.Drawing.Size(664, 383)
        Me.GameSavePn.TabIndex = 152
        '
        'SelectThisInfoBtn
        '
        Me.SelectThisInfoBtn.BackColor = System.Drawing.Color.Navy
        Me.SelectThisInfoBtn.Enabled = False
        Me.SelectThisInfoBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.SelectThisInfoBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SelectThisInfoBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.SelectThisInfoBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectThisInfoBtn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectThisInfoBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SelectThisInfoBtn.Location = New System.Drawing.Point(269, 6)
        Me.SelectThisInfoBtn.Name = "SelectThisInfoBtn"
        Me.SelectThisInfoBtn.Size = New System.Drawing.Size(145, 27)
        Me.SelectThisInfoBtn.TabIndex = 173
        Me.SelectThisInfoBtn.Text = "Select Save Location Info"
        Me.SelectThisInfoBtn.UseVisualStyleBackColor = False
        '
        'SGList
        '
        Me.SGList.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.SGList.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.SGList.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SGList.BackgroundImageTiled = True
        Me.SGList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SGList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader6, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30})
        Me.SGList.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SGList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SGList.FullRowSelect = True
        Me.SGList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.SGList.HideSelection = False
        Me.SGList.Location = New System.Drawing.Point(3, 39)
        Me.SGList.MultiSelect = False
        Me.SGList.Name = "SGList"
        Me.SGList.Size = New System.Drawing.Size(254, 323)
        Me.SGList.TabIndex = 172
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
        'RegSavePathTx
        '
        Me.RegSavePathTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RegSavePathTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RegSavePathTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegSavePathTx.ForeColor = System.Drawing.Color.White
        Me.RegSavePathTx.Location = New System.Drawing.Point(268, 341)
        Me.RegSavePathTx.Name = "RegSavePathTx"
        Me.RegSavePathTx.ReadOnly = True
        Me.RegSavePathTx.Size = New System.Drawing.Size(384, 21)
        Me.RegSavePathTx.TabIndex = 171
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(266, 325)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(97, 13)
        Me.Label16.TabIndex = 168
        Me.Label16.Text = "Registry Save Key:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(266, 229)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 13)
        Me.Label15.TabIndex = 167
        Me.Label15.Text = "Save Folder #3"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(266, 182)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 13)
        Me.Label14.TabIndex = 166
        Me.Label14.Text = "Save Folder #2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(266, 134)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 13)
        Me.Label13.TabIndex = 165
        Me.Label13.Text = "Save Folder #1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(266, 276)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(92, 13)
        Me.Label11.TabIndex = 164
        Me.Label11.Text = "Active Save Files:"
        '
        'ActiveSavePathTx
        '
        Me.ActiveSavePathTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ActiveSavePathTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActiveSavePathTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveSavePathTx.ForeColor = System.Drawing.Color.White
        Me.ActiveSavePathTx.Location = New System.Drawing.Point(268, 292)
        Me.ActiveSavePathTx.Name = "ActiveSavePathTx"
        Me.ActiveSavePathTx.ReadOnly = True
        Me.ActiveSavePathTx.Size = New System.Drawing.Size(384, 21)
        Me.ActiveSavePathTx.TabIndex = 101
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(265, 87)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 13)
        Me.Label12.TabIndex = 162
        Me.Label12.Text = "Arguments:"
        '
        'GameTitleLbl
        '
        Me.GameTitleLbl.AutoSize = True
        Me.GameTitleLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GameTitleLbl.Location = New System.Drawing.Point(265, 41)
        Me.GameTitleLbl.Name = "GameTitleLbl"
        Me.GameTitleLbl.Size = New System.Drawing.Size(61, 13)
        Me.GameTitleLbl.TabIndex = 163
        Me.GameTitleLbl.Text = "Game Title:"
        '
        'SaveFolderTx3
        '
        Me.SaveFolderTx3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SaveFolderTx3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaveFolderTx3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveFolderTx3.ForeColor = System.Drawing.Color.White
        Me.SaveFolderTx3.Location = New System.Drawing.Point(542, 245)
        Me.SaveFolderTx3.Name = "SaveFolderTx3"
        Me.SaveFolderTx3.ReadOnly = True
        Me.SaveFolderTx3.Size = New System.Drawing.Size(110, 21)
        Me.SaveFolderTx3.TabIndex = 96
        '
        'SaveFolderTx2
        '
        Me.SaveFolderTx2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SaveFolderTx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaveFolderTx2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveFolderTx2.ForeColor = System.Drawing.Color.White
        Me.SaveFolderTx2.Location = New System.Drawing.Point(542, 198)
        Me.SaveFolderTx2.Name = "SaveFolderTx2"
        Me.SaveFolderTx2.ReadOnly = True
        Me.SaveFolderTx2.Size = New System.Drawing.Size(110, 21)
        Me.SaveFolderTx2.TabIndex = 92
        '
        'OriginalSavePathTx3
        '
        Me.OriginalSavePathTx3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OriginalSavePathTx3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OriginalSavePathTx3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OriginalSavePathTx3.ForeColor = System.Drawing.Color.White
        Me.OriginalSavePathTx3.Location = New System.Drawing.Point(269, 245)
        Me.OriginalSavePathTx3.Name = "OriginalSavePathTx3"
        Me.OriginalSavePathTx3.ReadOnly = True
        Me.OriginalSavePathTx3.Size = New System.Drawing.Size(271, 21)
        Me.OriginalSavePathTx3.TabIndex = 97
        '
        'OriginalSavePathTx2
        '
        Me.OriginalSavePathTx2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OriginalSavePathTx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OriginalSavePathTx2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OriginalSavePathTx2.ForeColor = System.Drawing.Color.White
        Me.OriginalSavePathTx2.Location = New System.Drawing.Point(269, 198)
        Me.OriginalSavePathTx2.Name = "OriginalSavePathTx2"
        Me.OriginalSavePathTx2.ReadOnly = True
        Me.OriginalSavePathTx2.Size = New System.Drawing.Size(271, 21)
        Me.OriginalSavePathTx2.TabIndex = 93
        '
        'SaveFolderTx
        '
        Me.SaveFolderTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SaveFolderTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaveFolderTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveFolderTx.ForeColor = System.Drawing.Color.White
        Me.SaveFolderTx.Location = New System.Drawing.Point(542, 150)
        Me.SaveFolderTx.Name = "SaveFolderTx"
        Me.SaveFolderTx.ReadOnly = True
        Me.SaveFolderTx.Size = New System.Drawing.Size(110, 21)
        Me.SaveFolderTx.TabIndex = 92
        '
        'OriginalSavePathTx
        '
        Me.OriginalSavePathTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OriginalSavePathTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OriginalSavePathTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OriginalSavePathTx.ForeColor = System.Drawing.Color.White
        Me.OriginalSavePathTx.Location = New System.Drawing.Point(269, 150)
        Me.OriginalSavePathTx.Name = "OriginalSavePathTx"
        Me.OriginalSavePathTx.ReadOnly = True
        Me.OriginalSavePathTx.Size = New System.Drawing.Size(271, 21)
        Me.OriginalSavePathTx.TabIndex = 93
        '
        'TotalGames
        '
        Me.TotalGames.AutoSize = True
        Me.TotalGames.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalGames.Location = New System.Drawing.Point(4, 365)
        Me.TotalGames.Name = "TotalGames"
        Me.TotalGames.Size = New System.Drawing.Size(64, 13)
        Me.TotalGames.TabIndex = 150
        Me.TotalGames.Text = "TotalGames"
        '
        'GAMEID
        '
        Me.GAMEID.Enabled = False
        Me.GAMEID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GAMEID.Location = New System.Drawing.Point(635, 3)
        Me.GAMEID.Name = "GAMEID"
        Me.GAMEID.ReadOnly = True
        Me.GAMEID.Size = New System.Drawing.Size(26, 22)
        Me.GAMEID.TabIndex = 58
        Me.GAMEID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GAMEID.Visible = False
        '
        'argumentTx
        '
        Me.argumentTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.argumentTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.argumentTx.Enabled = False
        Me.argumentTx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.argumentTx.ForeColor = System.Drawing.Color.White
        Me.argumentTx.Location = New System.Drawing.Point(269, 103)
        Me.argumentTx.Name = "argumentTx"
        Me.argumentTx.ReadOnly = True
        Me.argumentTx.Size = New System.Drawing.Size(383, 21)
        Me.argumentTx.TabIndex = 121
        '
        'GameTitleTx
        '
        Me.GameTitleTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GameTitleTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameTitleTx.Enabled = False
        Me.GameTitleTx.ForeColor = System.Drawing.Color.White
        Me.GameTitleTx.Location = New System.Drawing.Point(268, 57)
        Me.GameTitleTx.Name = "GameTitleTx"
        Me.GameTitleTx.ReadOnly = True
        Me.GameTitleTx.Size = New System.Drawing.Size(384, 20)
        Me.GameTitleTx.TabIndex = 59
        '
        'SearchBoxTx
        '
        Me.SearchBoxTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SearchBoxTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchBoxTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SearchBoxTx.Location = New System.Drawing.Point(3, 13)
        Me.SearchBoxTx.Name = "SearchBoxTx"
        Me.SearchBoxTx.Size = New System.Drawing.Size(254, 20)
        Me.SearchBoxTx.TabIndex = 0
        '
        'SearchCatCbx
        '
        Me.SearchCatCbx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SearchCatCbx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchCatCbx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SearchCatCbx.FormattingEnabled = True
        Me.SearchCatCbx.Items.AddRange(New Object() {"Game Title", "Game App"})
        Me.SearchCatCbx.Location = New System.Drawing.Point(443, 3)
        Me.SearchCatCbx.Name = "SearchCatCbx"
        Me.SearchCatCbx.Size = New System.Drawing.Size(100, 21)
        Me.SearchCatCbx.TabIndex = 2
        Me.SearchCatCbx.Text = "Game Title"
        Me.SearchCatCbx.Visible = False
        '
        'SearchGameCategory
        '
        Me.SearchGameCategory.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SearchGameCategory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchGameCategory.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SearchGameCategory.FormattingEnabled = True
        Me.SearchGameCategory.Location = New System.Drawing.Point(544, 3)
        Me.SearchGameCategory.Name = "SearchGameCategory"
        Me.SearchGameCategory.Size = New System.Drawing.Size(90, 21)
        Me.SearchGameCategory.TabIndex = 1
        Me.SearchGameCategory.Text = "All"
        Me.SearchGameCategory.Visible = False
        '
        'GameDbase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(683, 404)
        Me.Controls.Add(Me.GameSavePn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "GameDbase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SaveGame Location Database"
        Me.GameSavePn.ResumeLayout(False)
        Me.GameSavePn.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GameSavePn As System.Windows.Forms.Panel
    Friend WithEvents TotalGames As System.Windows.Forms.Label
    Friend WithEvents GAMEID As System.Windows.Forms.TextBox
    Friend WithEvents argumentTx As System.Windows.Forms.TextBox
    Friend WithEvents GameTitleTx As System.Windows.Forms.TextBox
    Friend WithEvents SearchBoxTx As System.Windows.Forms.TextBox
    Friend WithEvents SaveFolderTx As System.Windows.Forms.TextBox
    Friend WithEvents OriginalSavePathTx As System.Windows.Forms.TextBox
    Friend WithEvents SaveFolderTx3 As System.Windows.Forms.TextBox
    Friend WithEvents OriginalSavePathTx3 As System.Windows.Forms.TextBox
    Friend WithEvents SaveFolderTx2 As System.Windows.Forms.TextBox
    Friend WithEvents OriginalSavePathTx2 As System.Windows.Forms.TextBox
    Friend WithEvents ActiveSavePathTx As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GameTitleLbl As System.Windows.Forms.Label
    Friend WithEvents SearchCatCbx As System.Windows.Forms.ComboBox
    Friend WithEvents SearchGameCategory As System.Windows.Forms.ComboBox
    Friend WithEvents RegSavePathTx As System.Windows.Forms.TextBox
    Friend WithEvents SGList As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader24 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader26 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader27 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader28 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader29 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader30 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SelectThisInfoBtn As System.Windows.Forms.Button
End Class
