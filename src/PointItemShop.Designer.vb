Partial Class PointItemShop
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PointItemShop))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ItemShopLV1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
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
        Me.MyPointsLbl = New System.Windows.Forms.Label
        Me.NameLbl = New System.Windows.Forms.Label
        Me.RedeemBtn = New System.Windows.Forms.Button
        Me.VoucherEcardBtn = New System.Windows.Forms.Button
        Me.AllItemBtn = New System.Windows.Forms.Button
        Me.ItemShopTitleLbl = New System.Windows.Forms.Label
        Me.BackCloseBtn = New System.Windows.Forms.Label
        Me.AddItemBtn = New System.Windows.Forms.Button
        Me.ItemProductTx = New System.Windows.Forms.MaskedTextBox
        Me.ItemIDLbl = New System.Windows.Forms.Label
        Me.ItemImageTx = New System.Windows.Forms.MaskedTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ItemDecscriptionTx = New System.Windows.Forms.TextBox
        Me.ItemImagePn = New System.Windows.Forms.Panel
        Me.ItemCategoryTx = New System.Windows.Forms.ComboBox
        Me.ItemAvailabilityTx = New System.Windows.Forms.NumericUpDown
        Me.ItemPointsTx = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.EditPnl = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ReferredRd = New System.Windows.Forms.RadioButton
        Me.ReferrerRd = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.SpinRankReqCmb = New System.Windows.Forms.ComboBox
        Me.SpinLevelReqNum = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.ChanceNum = New System.Windows.Forms.NumericUpDown
        Me.IDslotTx = New System.Windows.Forms.TextBox
        Me.ChanceLb = New System.Windows.Forms.Label
        Me.SpecialItemPn = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.RankReqCmb = New System.Windows.Forms.ComboBox
        Me.LevelRequiredNum = New System.Windows.Forms.NumericUpDown
        Me.TradableChk = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TimeDurationNum = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.PointBoostNum = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.SpeedupTimerNum = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.EcodePnl = New System.Windows.Forms.Panel
        Me.EcodeText2Tx = New System.Windows.Forms.MaskedTextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.AddedTimeNum = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.Points2HourChk = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.EcodeText1Tx = New System.Windows.Forms.MaskedTextBox
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.InsertItemBtn = New System.Windows.Forms.Button
        Me.RewardTypeCbx = New System.Windows.Forms.ComboBox
        Me.EditItemBtn = New System.Windows.Forms.Button
        Me.DeleteItemBtn = New System.Windows.Forms.Button
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteAllZero0StocksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteAllZero0StocksToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OtherItemBtn = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.SendToBtn = New System.Windows.Forms.Button
        Me.MsgPn = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.ItemNameLb = New System.Windows.Forms.Label
        Me.OKbtn = New System.Windows.Forms.Button
        Me.MsgPnPic = New System.Windows.Forms.Panel
        Me.MsgDescLb = New System.Windows.Forms.Label
        Me.RewardChestChk = New System.Windows.Forms.CheckBox
        Me.RewardItemTypeLbl = New System.Windows.Forms.Label
        Me.ItemNumTypeLbl = New System.Windows.Forms.Label
        CType(Me.ItemAvailabilityTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemPointsTx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EditPnl.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.SpinLevelReqNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChanceNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpecialItemPn.SuspendLayout()
        CType(Me.LevelRequiredNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeDurationNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointBoostNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeedupTimerNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EcodePnl.SuspendLayout()
        CType(Me.AddedTimeNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.MsgPn.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(140, 80)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageList2
        '
        Me.ImageList2.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList2.ImageSize = New System.Drawing.Size(95, 57)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        '
        'ItemShopLV1
        '
        Me.ItemShopLV1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ItemShopLV1.AutoArrange = False
        Me.ItemShopLV1.BackColor = System.Drawing.Color.White
        Me.ItemShopLV1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemShopLV1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader26})
        Me.ItemShopLV1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemShopLV1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemShopLV1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ItemShopLV1.HideSelection = False
        Me.ItemShopLV1.LargeImageList = Me.ImageList1
        Me.ItemShopLV1.Location = New System.Drawing.Point(10, 37)
        Me.ItemShopLV1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ItemShopLV1.MultiSelect = False
        Me.ItemShopLV1.Name = "ItemShopLV1"
        Me.ItemShopLV1.Size = New System.Drawing.Size(591, 485)
        Me.ItemShopLV1.SmallImageList = Me.ImageList2
        Me.ItemShopLV1.TabIndex = 0
        Me.ItemShopLV1.TileSize = New System.Drawing.Size(190, 110)
        Me.ItemShopLV1.UseCompatibleStateImageBehavior = False
        '
        'MyPointsLbl
        '
        Me.MyPointsLbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MyPointsLbl.AutoSize = True
        Me.MyPointsLbl.BackColor = System.Drawing.Color.Transparent
        Me.MyPointsLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MyPointsLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyPointsLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MyPointsLbl.Location = New System.Drawing.Point(41, 551)
        Me.MyPointsLbl.Name = "MyPointsLbl"
        Me.MyPointsLbl.Size = New System.Drawing.Size(106, 24)
        Me.MyPointsLbl.TabIndex = 17
        Me.MyPointsLbl.Text = "MyPoints: 0"
        '
        'NameLbl
        '
        Me.NameLbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NameLbl.AutoSize = True
        Me.NameLbl.BackColor = System.Drawing.Color.Transparent
        Me.NameLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NameLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NameLbl.Location = New System.Drawing.Point(41, 523)
        Me.NameLbl.Name = "NameLbl"
        Me.NameLbl.Size = New System.Drawing.Size(61, 24)
        Me.NameLbl.TabIndex = 21
        Me.NameLbl.Text = "Name"
        '
        'RedeemBtn
        '
        Me.RedeemBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RedeemBtn.AutoEllipsis = True
        Me.RedeemBtn.BackColor = System.Drawing.Color.Navy
        Me.RedeemBtn.Enabled = False
        Me.RedeemBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.RedeemBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RedeemBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RedeemBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.RedeemBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RedeemBtn.Font = New System.Drawing.Font("Britannic Bold", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RedeemBtn.Location = New System.Drawing.Point(463, 534)
        Me.RedeemBtn.Name = "RedeemBtn"
        Me.RedeemBtn.Size = New System.Drawing.Size(96, 41)
        Me.RedeemBtn.TabIndex = 0
        Me.RedeemBtn.Text = "REDEEM"
        Me.RedeemBtn.UseVisualStyleBackColor = False
        '
        'VoucherEcardBtn
        '
        Me.VoucherEcardBtn.BackColor = System.Drawing.Color.Navy
        Me.VoucherEcardBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.VoucherEcardBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VoucherEcardBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VoucherEcardBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.VoucherEcardBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VoucherEcardBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoucherEcardBtn.Location = New System.Drawing.Point(10, 9)
        Me.VoucherEcardBtn.Name = "VoucherEcardBtn"
        Me.VoucherEcardBtn.Size = New System.Drawing.Size(183, 28)
        Me.VoucherEcardBtn.TabIndex = 0
        Me.VoucherEcardBtn.Text = "Vouchers and E-Cards"
        Me.VoucherEcardBtn.UseVisualStyleBackColor = False
        '
        'AllItemBtn
        '
        Me.AllItemBtn.BackColor = System.Drawing.Color.Navy
        Me.AllItemBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.AllItemBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AllItemBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AllItemBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.AllItemBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AllItemBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllItemBtn.Location = New System.Drawing.Point(193, 9)
        Me.AllItemBtn.Name = "AllItemBtn"
        Me.AllItemBtn.Size = New System.Drawing.Size(183, 28)
        Me.AllItemBtn.TabIndex = 0
        Me.AllItemBtn.Text = "Items"
        Me.AllItemBtn.UseVisualStyleBackColor = False
        '
        'ItemShopTitleLbl
        '
        Me.ItemShopTitleLbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ItemShopTitleLbl.AutoSize = True
        Me.ItemShopTitleLbl.BackColor = System.Drawing.Color.Transparent
        Me.ItemShopTitleLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemShopTitleLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemShopTitleLbl.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemShopTitleLbl.ForeColor = System.Drawing.Color.White
        Me.ItemShopTitleLbl.Location = New System.Drawing.Point(1024, 0)
        Me.ItemShopTitleLbl.Name = "ItemShopTitleLbl"
        Me.ItemShopTitleLbl.Size = New System.Drawing.Size(264, 70)
        Me.ItemShopTitleLbl.TabIndex = 43
        Me.ItemShopTitleLbl.Text = "Player Point System" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Redemption Booth   "
        Me.ItemShopTitleLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ItemShopTitleLbl.Visible = False
        '
        'BackCloseBtn
        '
        Me.BackCloseBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BackCloseBtn.AutoSize = True
        Me.BackCloseBtn.BackColor = System.Drawing.Color.Transparent
        Me.BackCloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackCloseBtn.Font = New System.Drawing.Font("Comic Sans MS", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackCloseBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackCloseBtn.Location = New System.Drawing.Point(746, 0)
        Me.BackCloseBtn.Name = "BackCloseBtn"
        Me.BackCloseBtn.Size = New System.Drawing.Size(50, 52)
        Me.BackCloseBtn.TabIndex = 44
        Me.BackCloseBtn.Text = "X"
        '
        'AddItemBtn
        '
        Me.AddItemBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddItemBtn.BackColor = System.Drawing.Color.Navy
        Me.AddItemBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.AddItemBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AddItemBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AddItemBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.AddItemBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddItemBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddItemBtn.Location = New System.Drawing.Point(606, 26)
        Me.AddItemBtn.Name = "AddItemBtn"
        Me.AddItemBtn.Size = New System.Drawing.Size(59, 26)
        Me.AddItemBtn.TabIndex = 45
        Me.AddItemBtn.Text = "ADD"
        Me.AddItemBtn.UseVisualStyleBackColor = False
        Me.AddItemBtn.Visible = False
        '
        'ItemProductTx
        '
        Me.ItemProductTx.Location = New System.Drawing.Point(10, 23)
        Me.ItemProductTx.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ItemProductTx.Name = "ItemProductTx"
        Me.ItemProductTx.Size = New System.Drawing.Size(169, 20)
        Me.ItemProductTx.TabIndex = 1
        '
        'ItemIDLbl
        '
        Me.ItemIDLbl.AutoSize = True
        Me.ItemIDLbl.Font = New System.Drawing.Font("Calibri Light", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemIDLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.ItemIDLbl.Location = New System.Drawing.Point(122, 43)
        Me.ItemIDLbl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ItemIDLbl.Name = "ItemIDLbl"
        Me.ItemIDLbl.Size = New System.Drawing.Size(17, 13)
        Me.ItemIDLbl.TabIndex = 5
        Me.ItemIDLbl.Text = "ID"
        Me.ItemIDLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ItemImageTx
        '
        Me.ItemImageTx.Location = New System.Drawing.Point(10, 178)
        Me.ItemImageTx.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ItemImageTx.Name = "ItemImageTx"
        Me.ItemImageTx.ReadOnly = True
        Me.ItemImageTx.Size = New System.Drawing.Size(169, 20)
        Me.ItemImageTx.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(9, 6)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Item Name                     ID:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(121, 103)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Item Points"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(120, 137)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Stocks"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(7, 201)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Description"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 43)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Item Category"
        '
        'ItemDecscriptionTx
        '
        Me.ItemDecscriptionTx.Location = New System.Drawing.Point(9, 216)
        Me.ItemDecscriptionTx.Multiline = True
        Me.ItemDecscriptionTx.Name = "ItemDecscriptionTx"
        Me.ItemDecscriptionTx.Size = New System.Drawing.Size(169, 55)
        Me.ItemDecscriptionTx.TabIndex = 6
        '
        'ItemImagePn
        '
        Me.ItemImagePn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ItemImagePn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ItemImagePn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ItemImagePn.Location = New System.Drawing.Point(9, 101)
        Me.ItemImagePn.Name = "ItemImagePn"
        Me.ItemImagePn.Size = New System.Drawing.Size(109, 71)
        Me.ItemImagePn.TabIndex = 5
        '
        'ItemCategoryTx
        '
        Me.ItemCategoryTx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemCategoryTx.FormattingEnabled = True
        Me.ItemCategoryTx.Items.AddRange(New Object() {"Items", "Vouchers/E-codes", "Special Items"})
        Me.ItemCategoryTx.Location = New System.Drawing.Point(10, 59)
        Me.ItemCategoryTx.Name = "ItemCategoryTx"
        Me.ItemCategoryTx.Size = New System.Drawing.Size(169, 21)
        Me.ItemCategoryTx.TabIndex = 4
        '
        'ItemAvailabilityTx
        '
        Me.ItemAvailabilityTx.Location = New System.Drawing.Point(123, 152)
        Me.ItemAvailabilityTx.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ItemAvailabilityTx.Name = "ItemAvailabilityTx"
        Me.ItemAvailabilityTx.Size = New System.Drawing.Size(56, 20)
        Me.ItemAvailabilityTx.TabIndex = 3
        Me.ItemAvailabilityTx.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ItemPointsTx
        '
        Me.ItemPointsTx.Location = New System.Drawing.Point(123, 114)
        Me.ItemPointsTx.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ItemPointsTx.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ItemPointsTx.Name = "ItemPointsTx"
        Me.ItemPointsTx.Size = New System.Drawing.Size(56, 20)
        Me.ItemPointsTx.TabIndex = 2
        Me.ItemPointsTx.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(9, 85)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Click to Insert Image"
        '
        'EditPnl
        '
        Me.EditPnl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EditPnl.BackColor = System.Drawing.Color.Gainsboro
        Me.EditPnl.Controls.Add(Me.Label15)
        Me.EditPnl.Controls.Add(Me.RankReqCmb)
        Me.EditPnl.Controls.Add(Me.LevelRequiredNum)
        Me.EditPnl.Controls.Add(Me.Label10)
        Me.EditPnl.Controls.Add(Me.GroupBox1)
        Me.EditPnl.Controls.Add(Me.GroupBox2)
        Me.EditPnl.Controls.Add(Me.SpecialItemPn)
        Me.EditPnl.Controls.Add(Me.EcodePnl)
        Me.EditPnl.Controls.Add(Me.CancelBtn)
        Me.EditPnl.Controls.Add(Me.InsertItemBtn)
        Me.EditPnl.Controls.Add(Me.Label11)
        Me.EditPnl.Controls.Add(Me.ItemPointsTx)
        Me.EditPnl.Controls.Add(Me.ItemAvailabilityTx)
        Me.EditPnl.Controls.Add(Me.ItemCategoryTx)
        Me.EditPnl.Controls.Add(Me.ItemImagePn)
        Me.EditPnl.Controls.Add(Me.ItemDecscriptionTx)
        Me.EditPnl.Controls.Add(Me.Label3)
        Me.EditPnl.Controls.Add(Me.Label5)
        Me.EditPnl.Controls.Add(Me.Label4)
        Me.EditPnl.Controls.Add(Me.Label2)
        Me.EditPnl.Controls.Add(Me.Label1)
        Me.EditPnl.Controls.Add(Me.ItemImageTx)
        Me.EditPnl.Controls.Add(Me.ItemIDLbl)
        Me.EditPnl.Controls.Add(Me.ItemProductTx)
        Me.EditPnl.Enabled = False
        Me.EditPnl.Location = New System.Drawing.Point(606, 55)
        Me.EditPnl.Name = "EditPnl"
        Me.EditPnl.Size = New System.Drawing.Size(382, 491)
        Me.EditPnl.TabIndex = 0
        Me.EditPnl.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox1.Controls.Add(Me.ReferredRd)
        Me.GroupBox1.Controls.Add(Me.ReferrerRd)
        Me.GroupBox1.Location = New System.Drawing.Point(192, 247)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(179, 55)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Referral Card"
        '
        'ReferredRd
        '
        Me.ReferredRd.AutoSize = True
        Me.ReferredRd.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferredRd.ForeColor = System.Drawing.Color.Black
        Me.ReferredRd.Location = New System.Drawing.Point(73, 23)
        Me.ReferredRd.Name = "ReferredRd"
        Me.ReferredRd.Size = New System.Drawing.Size(60, 19)
        Me.ReferredRd.TabIndex = 58
        Me.ReferredRd.Text = "Referred"
        Me.ReferredRd.UseVisualStyleBackColor = True
        Me.ReferredRd.Visible = False
        '
        'ReferrerRd
        '
        Me.ReferrerRd.AutoSize = True
        Me.ReferrerRd.Checked = True
        Me.ReferrerRd.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferrerRd.ForeColor = System.Drawing.Color.Black
        Me.ReferrerRd.Location = New System.Drawing.Point(7, 23)
        Me.ReferrerRd.Name = "ReferrerRd"
        Me.ReferrerRd.Size = New System.Drawing.Size(58, 19)
        Me.ReferrerRd.TabIndex = 59
        Me.ReferrerRd.TabStop = True
        Me.ReferrerRd.Text = "Referrer"
        Me.ReferrerRd.UseVisualStyleBackColor = True
        Me.ReferrerRd.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.ChanceNum)
        Me.GroupBox2.Controls.Add(Me.IDslotTx)
        Me.GroupBox2.Controls.Add(Me.ChanceLb)
        Me.GroupBox2.Location = New System.Drawing.Point(192, 308)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(179, 121)
        Me.GroupBox2.TabIndex = 67
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Daily Spin"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.SpinRankReqCmb)
        Me.GroupBox3.Controls.Add(Me.SpinLevelReqNum)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 53)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(167, 60)
        Me.GroupBox3.TabIndex = 70
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Spin Requirements"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(11, 16)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 15)
        Me.Label19.TabIndex = 69
        Me.Label19.Text = "Rank"
        '
        'SpinRankReqCmb
        '
        Me.SpinRankReqCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SpinRankReqCmb.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinRankReqCmb.FormattingEnabled = True
        Me.SpinRankReqCmb.Location = New System.Drawing.Point(10, 32)
        Me.SpinRankReqCmb.Name = "SpinRankReqCmb"
        Me.SpinRankReqCmb.Size = New System.Drawing.Size(87, 23)
        Me.SpinRankReqCmb.TabIndex = 68
        '
        'SpinLevelReqNum
        '
        Me.SpinLevelReqNum.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinLevelReqNum.Location = New System.Drawing.Point(100, 33)
        Me.SpinLevelReqNum.Margin = New System.Windows.Forms.Padding(0)
        Me.SpinLevelReqNum.Name = "SpinLevelReqNum"
        Me.SpinLevelReqNum.Size = New System.Drawing.Size(59, 20)
        Me.SpinLevelReqNum.TabIndex = 67
        Me.SpinLevelReqNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(103, 15)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 15)
        Me.Label20.TabIndex = 66
        Me.Label20.Text = "Level"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(6, 25)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 14)
        Me.Label21.TabIndex = 65
        Me.Label21.Text = "Slot"
        '
        'ChanceNum
        '
        Me.ChanceNum.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChanceNum.Location = New System.Drawing.Point(119, 22)
        Me.ChanceNum.Margin = New System.Windows.Forms.Padding(0)
        Me.ChanceNum.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.ChanceNum.Name = "ChanceNum"
        Me.ChanceNum.Size = New System.Drawing.Size(45, 20)
        Me.ChanceNum.TabIndex = 61
        '
        'IDslotTx
        '
        Me.IDslotTx.Location = New System.Drawing.Point(34, 22)
        Me.IDslotTx.Name = "IDslotTx"
        Me.IDslotTx.ReadOnly = True
        Me.IDslotTx.Size = New System.Drawing.Size(35, 20)
        Me.IDslotTx.TabIndex = 64
        '
        'ChanceLb
        '
        Me.ChanceLb.AutoSize = True
        Me.ChanceLb.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChanceLb.ForeColor = System.Drawing.Color.Black
        Me.ChanceLb.Location = New System.Drawing.Point(76, 24)
        Me.ChanceLb.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ChanceLb.Name = "ChanceLb"
        Me.ChanceLb.Size = New System.Drawing.Size(39, 15)
        Me.ChanceLb.TabIndex = 62
        Me.ChanceLb.Text = "Chance"
        '
        'SpecialItemPn
        '
        Me.SpecialItemPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpecialItemPn.Controls.Add(Me.TradableChk)
        Me.SpecialItemPn.Controls.Add(Me.Label14)
        Me.SpecialItemPn.Controls.Add(Me.TimeDurationNum)
        Me.SpecialItemPn.Controls.Add(Me.Label9)
        Me.SpecialItemPn.Controls.Add(Me.PointBoostNum)
        Me.SpecialItemPn.Controls.Add(Me.Label13)
        Me.SpecialItemPn.Controls.Add(Me.SpeedupTimerNum)
        Me.SpecialItemPn.Controls.Add(Me.Label12)
        Me.SpecialItemPn.Location = New System.Drawing.Point(192, 69)
        Me.SpecialItemPn.Name = "SpecialItemPn"
        Me.SpecialItemPn.Size = New System.Drawing.Size(179, 169)
        Me.SpecialItemPn.TabIndex = 52
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(201, 187)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 15)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Rank Required"
        '
        'RankReqCmb
        '
        Me.RankReqCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RankReqCmb.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankReqCmb.FormattingEnabled = True
        Me.RankReqCmb.Location = New System.Drawing.Point(202, 205)
        Me.RankReqCmb.Name = "RankReqCmb"
        Me.RankReqCmb.Size = New System.Drawing.Size(87, 23)
        Me.RankReqCmb.TabIndex = 33
        '
        'LevelRequiredNum
        '
        Me.LevelRequiredNum.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelRequiredNum.Location = New System.Drawing.Point(292, 207)
        Me.LevelRequiredNum.Margin = New System.Windows.Forms.Padding(0)
        Me.LevelRequiredNum.Name = "LevelRequiredNum"
        Me.LevelRequiredNum.Size = New System.Drawing.Size(67, 20)
        Me.LevelRequiredNum.TabIndex = 32
        Me.LevelRequiredNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TradableChk
        '
        Me.TradableChk.AutoSize = True
        Me.TradableChk.BackColor = System.Drawing.Color.Gainsboro
        Me.TradableChk.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TradableChk.ForeColor = System.Drawing.Color.Black
        Me.TradableChk.Location = New System.Drawing.Point(6, 144)
        Me.TradableChk.Name = "TradableChk"
        Me.TradableChk.Size = New System.Drawing.Size(62, 19)
        Me.TradableChk.TabIndex = 60
        Me.TradableChk.Text = "Tradable"
        Me.TradableChk.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(66, 75)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "mins."
        '
        'TimeDurationNum
        '
        Me.TimeDurationNum.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeDurationNum.Location = New System.Drawing.Point(7, 74)
        Me.TimeDurationNum.Margin = New System.Windows.Forms.Padding(0)
        Me.TimeDurationNum.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TimeDurationNum.Name = "TimeDurationNum"
        Me.TimeDurationNum.Size = New System.Drawing.Size(57, 20)
        Me.TimeDurationNum.TabIndex = 29
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(6, 57)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 15)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Time Limit Use"
        '
        'PointBoostNum
        '
        Me.PointBoostNum.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointBoostNum.Location = New System.Drawing.Point(97, 29)
        Me.PointBoostNum.Margin = New System.Windows.Forms.Padding(0)
        Me.PointBoostNum.Name = "PointBoostNum"
        Me.PointBoostNum.Size = New System.Drawing.Size(67, 20)
        Me.PointBoostNum.TabIndex = 27
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(95, 11)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 15)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Points. Boost"
        '
        'SpeedupTimerNum
        '
        Me.SpeedupTimerNum.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedupTimerNum.Location = New System.Drawing.Point(7, 29)
        Me.SpeedupTimerNum.Margin = New System.Windows.Forms.Padding(0)
        Me.SpeedupTimerNum.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.SpeedupTimerNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpeedupTimerNum.Name = "SpeedupTimerNum"
        Me.SpeedupTimerNum.Size = New System.Drawing.Size(67, 20)
        Me.SpeedupTimerNum.TabIndex = 25
        Me.SpeedupTimerNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(5, 11)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 15)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "SpeedUp Boost"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(289, 187)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 15)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Level Required"
        '
        'EcodePnl
        '
        Me.EcodePnl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EcodePnl.Controls.Add(Me.EcodeText2Tx)
        Me.EcodePnl.Controls.Add(Me.Label18)
        Me.EcodePnl.Controls.Add(Me.Label17)
        Me.EcodePnl.Controls.Add(Me.AddedTimeNum)
        Me.EcodePnl.Controls.Add(Me.Label16)
        Me.EcodePnl.Controls.Add(Me.Points2HourChk)
        Me.EcodePnl.Controls.Add(Me.Label8)
        Me.EcodePnl.Controls.Add(Me.Label7)
        Me.EcodePnl.Controls.Add(Me.EcodeText1Tx)
        Me.EcodePnl.Location = New System.Drawing.Point(7, 284)
        Me.EcodePnl.Name = "EcodePnl"
        Me.EcodePnl.Size = New System.Drawing.Size(179, 145)
        Me.EcodePnl.TabIndex = 51
        '
        'EcodeText2Tx
        '
        Me.EcodeText2Tx.Location = New System.Drawing.Point(5, 56)
        Me.EcodeText2Tx.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.EcodeText2Tx.Name = "EcodeText2Tx"
        Me.EcodeText2Tx.Size = New System.Drawing.Size(169, 20)
        Me.EcodeText2Tx.TabIndex = 21
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Enabled = False
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(142, 59)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(31, 13)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "mins."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Black
        Me.Label17.Enabled = False
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Lime
        Me.Label17.Location = New System.Drawing.Point(77, 107)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(91, 16)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "= 10hr 15mins."
        '
        'AddedTimeNum
        '
        Me.AddedTimeNum.Enabled = False
        Me.AddedTimeNum.Location = New System.Drawing.Point(5, 105)
        Me.AddedTimeNum.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.AddedTimeNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AddedTimeNum.Name = "AddedTimeNum"
        Me.AddedTimeNum.Size = New System.Drawing.Size(44, 20)
        Me.AddedTimeNum.TabIndex = 0
        Me.AddedTimeNum.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Enabled = False
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(49, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "mins."
        '
        'Points2HourChk
        '
        Me.Points2HourChk.AutoSize = True
        Me.Points2HourChk.ForeColor = System.Drawing.Color.Black
        Me.Points2HourChk.Location = New System.Drawing.Point(3, 82)
        Me.Points2HourChk.Name = "Points2HourChk"
        Me.Points2HourChk.Size = New System.Drawing.Size(172, 17)
        Me.Points2HourChk.TabIndex = 23
        Me.Points2HourChk.Text = "Points to Hours auto-insert time"
        Me.Points2HourChk.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(5, 40)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Password"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(4, 3)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(166, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "E-Code/ Username / Pin / ItemID"
        '
        'EcodeText1Tx
        '
        Me.EcodeText1Tx.Location = New System.Drawing.Point(5, 19)
        Me.EcodeText1Tx.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.EcodeText1Tx.Name = "EcodeText1Tx"
        Me.EcodeText1Tx.Size = New System.Drawing.Size(169, 20)
        Me.EcodeText1Tx.TabIndex = 7
        '
        'CancelBtn
        '
        Me.CancelBtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CancelBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CancelBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CancelBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CancelBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CancelBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.CancelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelBtn.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelBtn.Location = New System.Drawing.Point(93, 460)
        Me.CancelBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(80, 25)
        Me.CancelBtn.TabIndex = 10
        Me.CancelBtn.Text = "CANCEL"
        Me.CancelBtn.UseVisualStyleBackColor = False
        '
        'InsertItemBtn
        '
        Me.InsertItemBtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.InsertItemBtn.BackColor = System.Drawing.Color.Navy
        Me.InsertItemBtn.Enabled = False
        Me.InsertItemBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.InsertItemBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsertItemBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsertItemBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.InsertItemBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InsertItemBtn.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsertItemBtn.Location = New System.Drawing.Point(10, 460)
        Me.InsertItemBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.InsertItemBtn.Name = "InsertItemBtn"
        Me.InsertItemBtn.Size = New System.Drawing.Size(80, 25)
        Me.InsertItemBtn.TabIndex = 9
        Me.InsertItemBtn.Text = "ADD ITEM"
        Me.InsertItemBtn.UseVisualStyleBackColor = False
        '
        'RewardTypeCbx
        '
        Me.RewardTypeCbx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RewardTypeCbx.FormattingEnabled = True
        Me.RewardTypeCbx.Items.AddRange(New Object() {"Inborn Rewards", "Refferal Cards", "Daily Spin Rewards"})
        Me.RewardTypeCbx.Location = New System.Drawing.Point(802, 93)
        Me.RewardTypeCbx.Name = "RewardTypeCbx"
        Me.RewardTypeCbx.Size = New System.Drawing.Size(100, 21)
        Me.RewardTypeCbx.TabIndex = 54
        Me.RewardTypeCbx.Visible = False
        '
        'EditItemBtn
        '
        Me.EditItemBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EditItemBtn.BackColor = System.Drawing.Color.Navy
        Me.EditItemBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.EditItemBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EditItemBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EditItemBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.EditItemBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditItemBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditItemBtn.Location = New System.Drawing.Point(670, 26)
        Me.EditItemBtn.Name = "EditItemBtn"
        Me.EditItemBtn.Size = New System.Drawing.Size(59, 26)
        Me.EditItemBtn.TabIndex = 46
        Me.EditItemBtn.Text = "EDIT"
        Me.EditItemBtn.UseVisualStyleBackColor = False
        Me.EditItemBtn.Visible = False
        '
        'DeleteItemBtn
        '
        Me.DeleteItemBtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DeleteItemBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DeleteItemBtn.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DeleteItemBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DeleteItemBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DeleteItemBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DeleteItemBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.DeleteItemBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteItemBtn.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteItemBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DeleteItemBtn.Location = New System.Drawing.Point(707, 565)
        Me.DeleteItemBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.DeleteItemBtn.Name = "DeleteItemBtn"
        Me.DeleteItemBtn.Size = New System.Drawing.Size(70, 25)
        Me.DeleteItemBtn.TabIndex = 47
        Me.DeleteItemBtn.Text = "DELETE"
        Me.DeleteItemBtn.UseVisualStyleBackColor = False
        Me.DeleteItemBtn.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteAllZero0StocksToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(195, 26)
        '
        'DeleteAllZero0StocksToolStripMenuItem
        '
        Me.DeleteAllZero0StocksToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteAllZero0StocksToolStripMenuItem1, Me.ItemsToolStripMenuItem})
        Me.DeleteAllZero0StocksToolStripMenuItem.Name = "DeleteAllZero0StocksToolStripMenuItem"
        Me.DeleteAllZero0StocksToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.DeleteAllZero0StocksToolStripMenuItem.Text = "DELETE ALL ( 0 stocks )"
        '
        'DeleteAllZero0StocksToolStripMenuItem1
        '
        Me.DeleteAllZero0StocksToolStripMenuItem1.Name = "DeleteAllZero0StocksToolStripMenuItem1"
        Me.DeleteAllZero0StocksToolStripMenuItem1.Size = New System.Drawing.Size(189, 22)
        Me.DeleteAllZero0StocksToolStripMenuItem1.Text = "Vouchers and E-Cards"
        '
        'ItemsToolStripMenuItem
        '
        Me.ItemsToolStripMenuItem.Name = "ItemsToolStripMenuItem"
        Me.ItemsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ItemsToolStripMenuItem.Text = "Items"
        '
        'OtherItemBtn
        '
        Me.OtherItemBtn.BackColor = System.Drawing.Color.Navy
        Me.OtherItemBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.OtherItemBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OtherItemBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OtherItemBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.OtherItemBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OtherItemBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherItemBtn.Location = New System.Drawing.Point(376, 9)
        Me.OtherItemBtn.Name = "OtherItemBtn"
        Me.OtherItemBtn.Size = New System.Drawing.Size(183, 28)
        Me.OtherItemBtn.TabIndex = 48
        Me.OtherItemBtn.Text = "Other Items"
        Me.OtherItemBtn.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(14, 32)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(157, 25)
        Me.Button2.TabIndex = 49
        Me.Button2.Text = "Delete all zero(0) stocks"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Location = New System.Drawing.Point(1030, 476)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(190, 119)
        Me.Panel1.TabIndex = 50
        Me.Panel1.Visible = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(14, 64)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(157, 25)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "Delete un-used image"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Corbel Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(11, 3)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 14)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "Maintenance"
        Me.Label6.Visible = False
        '
        'SendToBtn
        '
        Me.SendToBtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SendToBtn.BackColor = System.Drawing.Color.Navy
        Me.SendToBtn.Enabled = False
        Me.SendToBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.SendToBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SendToBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SendToBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.SendToBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SendToBtn.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendToBtn.Location = New System.Drawing.Point(613, 565)
        Me.SendToBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.SendToBtn.Name = "SendToBtn"
        Me.SendToBtn.Size = New System.Drawing.Size(80, 25)
        Me.SendToBtn.TabIndex = 51
        Me.SendToBtn.Text = "SEND TO:"
        Me.SendToBtn.UseVisualStyleBackColor = False
        Me.SendToBtn.Visible = False
        '
        'MsgPn
        '
        Me.MsgPn.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.MsgPn.BackColor = System.Drawing.Color.Navy
        Me.MsgPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MsgPn.Controls.Add(Me.Button3)
        Me.MsgPn.Controls.Add(Me.ItemNameLb)
        Me.MsgPn.Controls.Add(Me.OKbtn)
        Me.MsgPn.Controls.Add(Me.MsgPnPic)
        Me.MsgPn.Controls.Add(Me.MsgDescLb)
        Me.MsgPn.Location = New System.Drawing.Point(1017, 0)
        Me.MsgPn.Name = "MsgPn"
        Me.MsgPn.Size = New System.Drawing.Size(286, 202)
        Me.MsgPn.TabIndex = 52
        Me.MsgPn.Visible = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Navy
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Firebrick
        Me.Button3.Location = New System.Drawing.Point(131, 159)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(70, 34)
        Me.Button3.TabIndex = 77
        Me.Button3.Text = "CANCEL"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'ItemNameLb
        '
        Me.ItemNameLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemNameLb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemNameLb.Location = New System.Drawing.Point(17, 14)
        Me.ItemNameLb.Name = "ItemNameLb"
        Me.ItemNameLb.Size = New System.Drawing.Size(140, 48)
        Me.ItemNameLb.TabIndex = 70
        Me.ItemNameLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKbtn
        '
        Me.OKbtn.BackColor = System.Drawing.Color.Navy
        Me.OKbtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.OKbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OKbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OKbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.OKbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKbtn.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.OKbtn.Location = New System.Drawing.Point(204, 159)
        Me.OKbtn.Name = "OKbtn"
        Me.OKbtn.Size = New System.Drawing.Size(70, 34)
        Me.OKbtn.TabIndex = 69
        Me.OKbtn.Text = "OK"
        Me.OKbtn.UseVisualStyleBackColor = False
        '
        'MsgPnPic
        '
        Me.MsgPnPic.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MsgPnPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MsgPnPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.MsgPnPic.Location = New System.Drawing.Point(169, 3)
        Me.MsgPnPic.Name = "MsgPnPic"
        Me.MsgPnPic.Size = New System.Drawing.Size(107, 71)
        Me.MsgPnPic.TabIndex = 12
        '
        'MsgDescLb
        '
        Me.MsgDescLb.BackColor = System.Drawing.Color.Navy
        Me.MsgDescLb.Font = New System.Drawing.Font("Corbel", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MsgDescLb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MsgDescLb.Location = New System.Drawing.Point(15, 78)
        Me.MsgDescLb.Name = "MsgDescLb"
        Me.MsgDescLb.Size = New System.Drawing.Size(240, 75)
        Me.MsgDescLb.TabIndex = 71
        Me.MsgDescLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RewardChestChk
        '
        Me.RewardChestChk.AutoSize = True
        Me.RewardChestChk.BackColor = System.Drawing.Color.Gainsboro
        Me.RewardChestChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RewardChestChk.ForeColor = System.Drawing.Color.Black
        Me.RewardChestChk.Location = New System.Drawing.Point(802, 69)
        Me.RewardChestChk.Name = "RewardChestChk"
        Me.RewardChestChk.Size = New System.Drawing.Size(75, 19)
        Me.RewardChestChk.TabIndex = 57
        Me.RewardChestChk.Text = "Rewards"
        Me.RewardChestChk.UseVisualStyleBackColor = False
        Me.RewardChestChk.Visible = False
        '
        'RewardItemTypeLbl
        '
        Me.RewardItemTypeLbl.AutoSize = True
        Me.RewardItemTypeLbl.Font = New System.Drawing.Font("Calibri Light", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RewardItemTypeLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.RewardItemTypeLbl.Location = New System.Drawing.Point(830, 532)
        Me.RewardItemTypeLbl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RewardItemTypeLbl.Name = "RewardItemTypeLbl"
        Me.RewardItemTypeLbl.Size = New System.Drawing.Size(13, 13)
        Me.RewardItemTypeLbl.TabIndex = 5
        Me.RewardItemTypeLbl.Text = "0"
        Me.RewardItemTypeLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RewardItemTypeLbl.Visible = False
        '
        'ItemNumTypeLbl
        '
        Me.ItemNumTypeLbl.AutoSize = True
        Me.ItemNumTypeLbl.Font = New System.Drawing.Font("Calibri Light", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemNumTypeLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.ItemNumTypeLbl.Location = New System.Drawing.Point(800, 600)
        Me.ItemNumTypeLbl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ItemNumTypeLbl.Name = "ItemNumTypeLbl"
        Me.ItemNumTypeLbl.Size = New System.Drawing.Size(13, 13)
        Me.ItemNumTypeLbl.TabIndex = 5
        Me.ItemNumTypeLbl.Text = "0"
        Me.ItemNumTypeLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ItemNumTypeLbl.Visible = False
        '
        'PointItemShop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(11, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.RewardTypeCbx)
        Me.Controls.Add(Me.RewardChestChk)
        Me.Controls.Add(Me.MsgPn)
        Me.Controls.Add(Me.SendToBtn)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.OtherItemBtn)
        Me.Controls.Add(Me.DeleteItemBtn)
        Me.Controls.Add(Me.EditItemBtn)
        Me.Controls.Add(Me.AddItemBtn)
        Me.Controls.Add(Me.BackCloseBtn)
        Me.Controls.Add(Me.ItemShopTitleLbl)
        Me.Controls.Add(Me.VoucherEcardBtn)
        Me.Controls.Add(Me.AllItemBtn)
        Me.Controls.Add(Me.RedeemBtn)
        Me.Controls.Add(Me.NameLbl)
        Me.Controls.Add(Me.EditPnl)
        Me.Controls.Add(Me.MyPointsLbl)
        Me.Controls.Add(Me.ItemShopLV1)
        Me.Controls.Add(Me.ItemNumTypeLbl)
        Me.Controls.Add(Me.RewardItemTypeLbl)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1000, 600)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "PointItemShop"
        Me.Opacity = 0
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PointItemShop"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(11, Byte), Integer))
        CType(Me.ItemAvailabilityTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemPointsTx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EditPnl.ResumeLayout(False)
        Me.EditPnl.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.SpinLevelReqNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChanceNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpecialItemPn.ResumeLayout(False)
        Me.SpecialItemPn.PerformLayout()
        CType(Me.LevelRequiredNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeDurationNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointBoostNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpeedupTimerNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EcodePnl.ResumeLayout(False)
        Me.EcodePnl.PerformLayout()
        CType(Me.AddedTimeNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MsgPn.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
