<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bag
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Bag))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ItemBagLV1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ItemProductTx = New System.Windows.Forms.TextBox()
        Me.ItemPointsTx = New System.Windows.Forms.TextBox()
        Me.ItemCategoryTx = New System.Windows.Forms.TextBox()
        Me.ItemIDLbl = New System.Windows.Forms.Label()
        Me.ItemAvailabilityTx = New System.Windows.Forms.TextBox()
        Me.ItemImageTx = New System.Windows.Forms.TextBox()
        Me.ItemImagePn = New System.Windows.Forms.Panel()
        Me.EcodeText1Tx = New System.Windows.Forms.TextBox()
        Me.MyPointsLbl = New System.Windows.Forms.Label()
        Me.UserLogPn = New System.Windows.Forms.Panel()
        Me.CloseHistoryLogLbl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HistoryLogs = New System.Windows.Forms.TextBox()
        Me.EcodeText2Tx = New System.Windows.Forms.TextBox()
        Me.MyPendingLogsPn = New System.Windows.Forms.Panel()
        Me.MyPendingLV1 = New System.Windows.Forms.ListView()
        Me.ID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ItemProduct = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ItemPoints = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.DateTime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Seen = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PendingLbl = New System.Windows.Forms.Label()
        Me.ItemBagPn = New System.Windows.Forms.Panel()
        Me.ShowPendingLbl = New System.Windows.Forms.Label()
        Me.AllPendingItemsPn = New System.Windows.Forms.Panel()
        Me.AllPendingLV1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AllPendingItemsLbl = New System.Windows.Forms.Label()
        Me.IDx = New System.Windows.Forms.Label()
        Me.IDNUMBERx = New System.Windows.Forms.Label()
        Me.USER_NAMEx = New System.Windows.Forms.Label()
        Me.ItemProductx = New System.Windows.Forms.Label()
        Me.DATETIMELOGx = New System.Windows.Forms.Label()
        Me.ItemPointsx = New System.Windows.Forms.Label()
        Me.Seenx = New System.Windows.Forms.Label()
        Me.ItemDescLbl = New System.Windows.Forms.Label()
        Me.ItemDecscriptionTx = New System.Windows.Forms.TextBox()
        Me.SpeedupTimerLbl = New System.Windows.Forms.Label()
        Me.PointBoostLbl = New System.Windows.Forms.Label()
        Me.TimeDurationLbl = New System.Windows.Forms.Label()
        Me.LevelRequiredLbl = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MsgPnPic = New System.Windows.Forms.Panel()
        Me.OKbtn = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CancelBtn = New System.Windows.Forms.Button()
        Me.MsgPn = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.VoucherEcardPn = New System.Windows.Forms.Panel()
        Me.ECardPn = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.EcardBtn = New System.Windows.Forms.Button()
        Me.Copy2btn = New System.Windows.Forms.Button()
        Me.VouchEcodeText2Tx = New System.Windows.Forms.TextBox()
        Me.Copy1btn = New System.Windows.Forms.Button()
        Me.VouchEcodeText1Tx = New System.Windows.Forms.TextBox()
        Me.RankRequiredLbl = New System.Windows.Forms.Label()
        Me.RewardItemTypeLbl = New System.Windows.Forms.Label()
        Me.ShowReferralBtn = New System.Windows.Forms.Button()
        Me.ReferralTx = New System.Windows.Forms.TextBox()
        Me.MyReferralCodeLbl = New System.Windows.Forms.Label()
        Me.SendToFriendBtn = New System.Windows.Forms.Button()
        Me.UserLogPn.SuspendLayout()
        Me.MyPendingLogsPn.SuspendLayout()
        Me.AllPendingItemsPn.SuspendLayout()
        Me.MsgPn.SuspendLayout()
        Me.VoucherEcardPn.SuspendLayout()
        Me.ECardPn.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(82, 49)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ItemBagLV1
        '
        Me.ItemBagLV1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ItemBagLV1.AutoArrange = False
        Me.ItemBagLV1.BackColor = System.Drawing.Color.White
        Me.ItemBagLV1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemBagLV1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24})
        Me.ItemBagLV1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemBagLV1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemBagLV1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ItemBagLV1.HideSelection = False
        Me.ItemBagLV1.LargeImageList = Me.ImageList1
        Me.ItemBagLV1.Location = New System.Drawing.Point(10, 11)
        Me.ItemBagLV1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ItemBagLV1.MultiSelect = False
        Me.ItemBagLV1.Name = "ItemBagLV1"
        Me.ItemBagLV1.Size = New System.Drawing.Size(422, 399)
        Me.ItemBagLV1.TabIndex = 1
        Me.ItemBagLV1.TileSize = New System.Drawing.Size(190, 110)
        Me.ItemBagLV1.UseCompatibleStateImageBehavior = False
        '
        'ItemProductTx
        '
        Me.ItemProductTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ItemProductTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemProductTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemProductTx.Location = New System.Drawing.Point(1182, 433)
        Me.ItemProductTx.Multiline = True
        Me.ItemProductTx.Name = "ItemProductTx"
        Me.ItemProductTx.ReadOnly = True
        Me.ItemProductTx.Size = New System.Drawing.Size(117, 20)
        Me.ItemProductTx.TabIndex = 2
        '
        'ItemPointsTx
        '
        Me.ItemPointsTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ItemPointsTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemPointsTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemPointsTx.Location = New System.Drawing.Point(617, 533)
        Me.ItemPointsTx.Name = "ItemPointsTx"
        Me.ItemPointsTx.Size = New System.Drawing.Size(50, 20)
        Me.ItemPointsTx.TabIndex = 3
        Me.ItemPointsTx.Text = "100pts."
        Me.ItemPointsTx.Visible = False
        Me.ItemPointsTx.WordWrap = False
        '
        'ItemCategoryTx
        '
        Me.ItemCategoryTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ItemCategoryTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemCategoryTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemCategoryTx.Location = New System.Drawing.Point(636, 477)
        Me.ItemCategoryTx.Name = "ItemCategoryTx"
        Me.ItemCategoryTx.Size = New System.Drawing.Size(117, 20)
        Me.ItemCategoryTx.TabIndex = 4
        Me.ItemCategoryTx.Text = "Item"
        Me.ItemCategoryTx.Visible = False
        Me.ItemCategoryTx.WordWrap = False
        '
        'ItemIDLbl
        '
        Me.ItemIDLbl.AutoSize = True
        Me.ItemIDLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemIDLbl.Location = New System.Drawing.Point(550, 144)
        Me.ItemIDLbl.Name = "ItemIDLbl"
        Me.ItemIDLbl.Size = New System.Drawing.Size(0, 13)
        Me.ItemIDLbl.TabIndex = 6
        Me.ItemIDLbl.Visible = False
        '
        'ItemAvailabilityTx
        '
        Me.ItemAvailabilityTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ItemAvailabilityTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemAvailabilityTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemAvailabilityTx.Location = New System.Drawing.Point(666, 533)
        Me.ItemAvailabilityTx.Name = "ItemAvailabilityTx"
        Me.ItemAvailabilityTx.Size = New System.Drawing.Size(68, 20)
        Me.ItemAvailabilityTx.TabIndex = 4
        Me.ItemAvailabilityTx.Text = "Stocks"
        Me.ItemAvailabilityTx.Visible = False
        '
        'ItemImageTx
        '
        Me.ItemImageTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ItemImageTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemImageTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemImageTx.Location = New System.Drawing.Point(636, 459)
        Me.ItemImageTx.Name = "ItemImageTx"
        Me.ItemImageTx.Size = New System.Drawing.Size(117, 20)
        Me.ItemImageTx.TabIndex = 10
        Me.ItemImageTx.Text = "Image Name"
        Me.ItemImageTx.Visible = False
        Me.ItemImageTx.WordWrap = False
        '
        'ItemImagePn
        '
        Me.ItemImagePn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ItemImagePn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ItemImagePn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ItemImagePn.Location = New System.Drawing.Point(448, 201)
        Me.ItemImagePn.Name = "ItemImagePn"
        Me.ItemImagePn.Size = New System.Drawing.Size(109, 68)
        Me.ItemImagePn.TabIndex = 11
        '
        'EcodeText1Tx
        '
        Me.EcodeText1Tx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EcodeText1Tx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EcodeText1Tx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EcodeText1Tx.Location = New System.Drawing.Point(636, 496)
        Me.EcodeText1Tx.Name = "EcodeText1Tx"
        Me.EcodeText1Tx.Size = New System.Drawing.Size(117, 20)
        Me.EcodeText1Tx.TabIndex = 10
        Me.EcodeText1Tx.Visible = False
        Me.EcodeText1Tx.WordWrap = False
        '
        'MyPointsLbl
        '
        Me.MyPointsLbl.AutoSize = True
        Me.MyPointsLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyPointsLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MyPointsLbl.Location = New System.Drawing.Point(12, 556)
        Me.MyPointsLbl.Name = "MyPointsLbl"
        Me.MyPointsLbl.Size = New System.Drawing.Size(39, 13)
        Me.MyPointsLbl.TabIndex = 12
        Me.MyPointsLbl.Text = "Points:"
        '
        'UserLogPn
        '
        Me.UserLogPn.Controls.Add(Me.CloseHistoryLogLbl)
        Me.UserLogPn.Controls.Add(Me.Label1)
        Me.UserLogPn.Controls.Add(Me.HistoryLogs)
        Me.UserLogPn.Location = New System.Drawing.Point(573, 12)
        Me.UserLogPn.Name = "UserLogPn"
        Me.UserLogPn.Size = New System.Drawing.Size(195, 538)
        Me.UserLogPn.TabIndex = 16
        Me.UserLogPn.Visible = False
        '
        'CloseHistoryLogLbl
        '
        Me.CloseHistoryLogLbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseHistoryLogLbl.AutoSize = True
        Me.CloseHistoryLogLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloseHistoryLogLbl.Location = New System.Drawing.Point(170, 8)
        Me.CloseHistoryLogLbl.Name = "CloseHistoryLogLbl"
        Me.CloseHistoryLogLbl.Size = New System.Drawing.Size(14, 13)
        Me.CloseHistoryLogLbl.TabIndex = 15
        Me.CloseHistoryLogLbl.Text = "X"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Corbel Light", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(5, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Used Item Logs"
        '
        'HistoryLogs
        '
        Me.HistoryLogs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HistoryLogs.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HistoryLogs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HistoryLogs.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistoryLogs.ForeColor = System.Drawing.Color.MidnightBlue
        Me.HistoryLogs.Location = New System.Drawing.Point(5, 22)
        Me.HistoryLogs.Margin = New System.Windows.Forms.Padding(5)
        Me.HistoryLogs.Multiline = True
        Me.HistoryLogs.Name = "HistoryLogs"
        Me.HistoryLogs.ReadOnly = True
        Me.HistoryLogs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HistoryLogs.Size = New System.Drawing.Size(185, 511)
        Me.HistoryLogs.TabIndex = 13
        Me.HistoryLogs.Text = "Started"
        '
        'EcodeText2Tx
        '
        Me.EcodeText2Tx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EcodeText2Tx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EcodeText2Tx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EcodeText2Tx.Location = New System.Drawing.Point(617, 514)
        Me.EcodeText2Tx.Name = "EcodeText2Tx"
        Me.EcodeText2Tx.Size = New System.Drawing.Size(117, 20)
        Me.EcodeText2Tx.TabIndex = 17
        Me.EcodeText2Tx.Visible = False
        Me.EcodeText2Tx.WordWrap = False
        '
        'MyPendingLogsPn
        '
        Me.MyPendingLogsPn.Controls.Add(Me.MyPendingLV1)
        Me.MyPendingLogsPn.Controls.Add(Me.Label2)
        Me.MyPendingLogsPn.Controls.Add(Me.PendingLbl)
        Me.MyPendingLogsPn.Location = New System.Drawing.Point(8, 411)
        Me.MyPendingLogsPn.Name = "MyPendingLogsPn"
        Me.MyPendingLogsPn.Size = New System.Drawing.Size(426, 138)
        Me.MyPendingLogsPn.TabIndex = 18
        Me.MyPendingLogsPn.Visible = False
        '
        'MyPendingLV1
        '
        Me.MyPendingLV1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.MyPendingLV1.AutoArrange = False
        Me.MyPendingLV1.BackColor = System.Drawing.Color.White
        Me.MyPendingLV1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MyPendingLV1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ID, Me.ItemProduct, Me.ItemPoints, Me.DateTime, Me.Seen})
        Me.MyPendingLV1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyPendingLV1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MyPendingLV1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.MyPendingLV1.HideSelection = False
        Me.MyPendingLV1.Location = New System.Drawing.Point(7, 21)
        Me.MyPendingLV1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MyPendingLV1.MultiSelect = False
        Me.MyPendingLV1.Name = "MyPendingLV1"
        Me.MyPendingLV1.Size = New System.Drawing.Size(423, 115)
        Me.MyPendingLV1.TabIndex = 16
        Me.MyPendingLV1.TileSize = New System.Drawing.Size(190, 110)
        Me.MyPendingLV1.UseCompatibleStateImageBehavior = False
        Me.MyPendingLV1.View = System.Windows.Forms.View.Details
        '
        'ID
        '
        Me.ID.DisplayIndex = 4
        Me.ID.Text = "ID"
        Me.ID.Width = 0
        '
        'ItemProduct
        '
        Me.ItemProduct.DisplayIndex = 0
        Me.ItemProduct.Text = "ItemProduct"
        Me.ItemProduct.Width = 160
        '
        'ItemPoints
        '
        Me.ItemPoints.DisplayIndex = 1
        Me.ItemPoints.Text = "ItemPoints"
        Me.ItemPoints.Width = 0
        '
        'DateTime
        '
        Me.DateTime.DisplayIndex = 2
        Me.DateTime.Text = "Date Ordered"
        Me.DateTime.Width = 183
        '
        'Seen
        '
        Me.Seen.DisplayIndex = 3
        Me.Seen.Text = "Seen"
        Me.Seen.Width = 55
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(408, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "X"
        '
        'PendingLbl
        '
        Me.PendingLbl.AutoSize = True
        Me.PendingLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PendingLbl.Location = New System.Drawing.Point(4, 2)
        Me.PendingLbl.Name = "PendingLbl"
        Me.PendingLbl.Size = New System.Drawing.Size(91, 13)
        Me.PendingLbl.TabIndex = 14
        Me.PendingLbl.Text = "My Pending Items"
        '
        'ItemBagPn
        '
        Me.ItemBagPn.BackgroundImage = My.Resources.Resources.Fasticon_Surf_Bag_128
        Me.ItemBagPn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ItemBagPn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ItemBagPn.Location = New System.Drawing.Point(437, 48)
        Me.ItemBagPn.Name = "ItemBagPn"
        Me.ItemBagPn.Size = New System.Drawing.Size(129, 146)
        Me.ItemBagPn.TabIndex = 0
        '
        'ShowPendingLbl
        '
        Me.ShowPendingLbl.AutoSize = True
        Me.ShowPendingLbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowPendingLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowPendingLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ShowPendingLbl.Location = New System.Drawing.Point(299, 554)
        Me.ShowPendingLbl.Name = "ShowPendingLbl"
        Me.ShowPendingLbl.Size = New System.Drawing.Size(111, 16)
        Me.ShowPendingLbl.TabIndex = 20
        Me.ShowPendingLbl.Text = "   Pending Items   "
        Me.ShowPendingLbl.Visible = False
        '
        'AllPendingItemsPn
        '
        Me.AllPendingItemsPn.Controls.Add(Me.AllPendingLV1)
        Me.AllPendingItemsPn.Controls.Add(Me.Label3)
        Me.AllPendingItemsPn.Controls.Add(Me.Label4)
        Me.AllPendingItemsPn.Location = New System.Drawing.Point(769, 12)
        Me.AllPendingItemsPn.Name = "AllPendingItemsPn"
        Me.AllPendingItemsPn.Size = New System.Drawing.Size(394, 538)
        Me.AllPendingItemsPn.TabIndex = 21
        Me.AllPendingItemsPn.Visible = False
        '
        'AllPendingLV1
        '
        Me.AllPendingLV1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.AllPendingLV1.AutoArrange = False
        Me.AllPendingLV1.BackColor = System.Drawing.Color.White
        Me.AllPendingLV1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AllPendingLV1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18})
        Me.AllPendingLV1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllPendingLV1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AllPendingLV1.FullRowSelect = True
        Me.AllPendingLV1.GridLines = True
        Me.AllPendingLV1.HideSelection = False
        Me.AllPendingLV1.Location = New System.Drawing.Point(1, 22)
        Me.AllPendingLV1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.AllPendingLV1.MultiSelect = False
        Me.AllPendingLV1.Name = "AllPendingLV1"
        Me.AllPendingLV1.Size = New System.Drawing.Size(394, 511)
        Me.AllPendingLV1.TabIndex = 16
        Me.AllPendingLV1.TileSize = New System.Drawing.Size(190, 110)
        Me.AllPendingLV1.UseCompatibleStateImageBehavior = False
        Me.AllPendingLV1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "ID"
        Me.ColumnHeader12.Width = 0
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "UserID"
        Me.ColumnHeader13.Width = 0
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Username"
        Me.ColumnHeader14.Width = 117
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Item Name"
        Me.ColumnHeader15.Width = 135
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Points"
        Me.ColumnHeader16.Width = 0
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Date Requested"
        Me.ColumnHeader17.Width = 100
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Seen"
        Me.ColumnHeader18.Width = 35
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(369, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "X"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Corbel Light", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(5, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "My Pending Items"
        Me.Label4.Visible = False
        '
        'AllPendingItemsLbl
        '
        Me.AllPendingItemsLbl.AutoSize = True
        Me.AllPendingItemsLbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AllPendingItemsLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllPendingItemsLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AllPendingItemsLbl.Location = New System.Drawing.Point(145, 554)
        Me.AllPendingItemsLbl.Name = "AllPendingItemsLbl"
        Me.AllPendingItemsLbl.Size = New System.Drawing.Size(126, 16)
        Me.AllPendingItemsLbl.TabIndex = 22
        Me.AllPendingItemsLbl.Text = "  All Pending Items   "
        Me.AllPendingItemsLbl.Visible = False
        '
        'IDx
        '
        Me.IDx.AutoSize = True
        Me.IDx.ForeColor = System.Drawing.Color.White
        Me.IDx.Location = New System.Drawing.Point(1150, 112)
        Me.IDx.Name = "IDx"
        Me.IDx.Size = New System.Drawing.Size(23, 13)
        Me.IDx.TabIndex = 23
        Me.IDx.Text = "IDx"
        '
        'IDNUMBERx
        '
        Me.IDNUMBERx.AutoSize = True
        Me.IDNUMBERx.ForeColor = System.Drawing.Color.White
        Me.IDNUMBERx.Location = New System.Drawing.Point(1150, 125)
        Me.IDNUMBERx.Name = "IDNUMBERx"
        Me.IDNUMBERx.Size = New System.Drawing.Size(70, 13)
        Me.IDNUMBERx.TabIndex = 24
        Me.IDNUMBERx.Text = "IDNUMBERx"
        '
        'USER_NAMEx
        '
        Me.USER_NAMEx.AutoSize = True
        Me.USER_NAMEx.ForeColor = System.Drawing.Color.White
        Me.USER_NAMEx.Location = New System.Drawing.Point(1150, 138)
        Me.USER_NAMEx.Name = "USER_NAMEx"
        Me.USER_NAMEx.Size = New System.Drawing.Size(79, 13)
        Me.USER_NAMEx.TabIndex = 25
        Me.USER_NAMEx.Text = "USER_NAMEx"
        '
        'ItemProductx
        '
        Me.ItemProductx.AutoSize = True
        Me.ItemProductx.ForeColor = System.Drawing.Color.White
        Me.ItemProductx.Location = New System.Drawing.Point(1150, 151)
        Me.ItemProductx.Name = "ItemProductx"
        Me.ItemProductx.Size = New System.Drawing.Size(69, 13)
        Me.ItemProductx.TabIndex = 26
        Me.ItemProductx.Text = "ItemProductx"
        '
        'DATETIMELOGx
        '
        Me.DATETIMELOGx.AutoSize = True
        Me.DATETIMELOGx.ForeColor = System.Drawing.Color.White
        Me.DATETIMELOGx.Location = New System.Drawing.Point(1150, 177)
        Me.DATETIMELOGx.Name = "DATETIMELOGx"
        Me.DATETIMELOGx.Size = New System.Drawing.Size(89, 13)
        Me.DATETIMELOGx.TabIndex = 30
        Me.DATETIMELOGx.Text = "DATETIMELOGx"
        '
        'ItemPointsx
        '
        Me.ItemPointsx.AutoSize = True
        Me.ItemPointsx.ForeColor = System.Drawing.Color.White
        Me.ItemPointsx.Location = New System.Drawing.Point(1150, 164)
        Me.ItemPointsx.Name = "ItemPointsx"
        Me.ItemPointsx.Size = New System.Drawing.Size(61, 13)
        Me.ItemPointsx.TabIndex = 29
        Me.ItemPointsx.Text = "ItemPointsx"
        '
        'Seenx
        '
        Me.Seenx.AutoSize = True
        Me.Seenx.ForeColor = System.Drawing.Color.White
        Me.Seenx.Location = New System.Drawing.Point(1150, 190)
        Me.Seenx.Name = "Seenx"
        Me.Seenx.Size = New System.Drawing.Size(37, 13)
        Me.Seenx.TabIndex = 31
        Me.Seenx.Text = "Seenx"
        '
        'ItemDescLbl
        '
        Me.ItemDescLbl.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemDescLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemDescLbl.Location = New System.Drawing.Point(437, 284)
        Me.ItemDescLbl.Margin = New System.Windows.Forms.Padding(0)
        Me.ItemDescLbl.MaximumSize = New System.Drawing.Size(129, 200)
        Me.ItemDescLbl.MinimumSize = New System.Drawing.Size(129, 200)
        Me.ItemDescLbl.Name = "ItemDescLbl"
        Me.ItemDescLbl.Size = New System.Drawing.Size(129, 200)
        Me.ItemDescLbl.TabIndex = 0
        Me.ItemDescLbl.Text = "Item Description"
        Me.ItemDescLbl.UseCompatibleTextRendering = True
        Me.ItemDescLbl.Visible = False
        '
        'ItemDecscriptionTx
        '
        Me.ItemDecscriptionTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ItemDecscriptionTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemDecscriptionTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemDecscriptionTx.Location = New System.Drawing.Point(1182, 347)
        Me.ItemDecscriptionTx.Multiline = True
        Me.ItemDecscriptionTx.Name = "ItemDecscriptionTx"
        Me.ItemDecscriptionTx.ReadOnly = True
        Me.ItemDecscriptionTx.Size = New System.Drawing.Size(117, 63)
        Me.ItemDecscriptionTx.TabIndex = 5
        '
        'SpeedupTimerLbl
        '
        Me.SpeedupTimerLbl.AutoSize = True
        Me.SpeedupTimerLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeedupTimerLbl.ForeColor = System.Drawing.Color.White
        Me.SpeedupTimerLbl.Location = New System.Drawing.Point(1185, 241)
        Me.SpeedupTimerLbl.Name = "SpeedupTimerLbl"
        Me.SpeedupTimerLbl.Size = New System.Drawing.Size(2, 15)
        Me.SpeedupTimerLbl.TabIndex = 33
        '
        'PointBoostLbl
        '
        Me.PointBoostLbl.AutoSize = True
        Me.PointBoostLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PointBoostLbl.ForeColor = System.Drawing.Color.White
        Me.PointBoostLbl.Location = New System.Drawing.Point(1185, 257)
        Me.PointBoostLbl.Name = "PointBoostLbl"
        Me.PointBoostLbl.Size = New System.Drawing.Size(2, 15)
        Me.PointBoostLbl.TabIndex = 34
        '
        'TimeDurationLbl
        '
        Me.TimeDurationLbl.AutoSize = True
        Me.TimeDurationLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeDurationLbl.ForeColor = System.Drawing.Color.White
        Me.TimeDurationLbl.Location = New System.Drawing.Point(1185, 271)
        Me.TimeDurationLbl.Name = "TimeDurationLbl"
        Me.TimeDurationLbl.Size = New System.Drawing.Size(2, 15)
        Me.TimeDurationLbl.TabIndex = 35
        '
        'LevelRequiredLbl
        '
        Me.LevelRequiredLbl.AutoSize = True
        Me.LevelRequiredLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LevelRequiredLbl.ForeColor = System.Drawing.Color.White
        Me.LevelRequiredLbl.Location = New System.Drawing.Point(1185, 284)
        Me.LevelRequiredLbl.Name = "LevelRequiredLbl"
        Me.LevelRequiredLbl.Size = New System.Drawing.Size(2, 15)
        Me.LevelRequiredLbl.TabIndex = 36
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Navy
        Me.Label6.Font = New System.Drawing.Font("Corbel", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(3, 55)
        Me.Label6.MaximumSize = New System.Drawing.Size(170, 96)
        Me.Label6.MinimumSize = New System.Drawing.Size(170, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(170, 96)
        Me.Label6.TabIndex = 71
        '
        'MsgPnPic
        '
        Me.MsgPnPic.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MsgPnPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MsgPnPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.MsgPnPic.Location = New System.Drawing.Point(173, 3)
        Me.MsgPnPic.Name = "MsgPnPic"
        Me.MsgPnPic.Size = New System.Drawing.Size(131, 81)
        Me.MsgPnPic.TabIndex = 12
        '
        'OKbtn
        '
        Me.OKbtn.BackColor = System.Drawing.Color.Navy
        Me.OKbtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.OKbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OKbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OKbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.OKbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKbtn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKbtn.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.OKbtn.Location = New System.Drawing.Point(234, 166)
        Me.OKbtn.Name = "OKbtn"
        Me.OKbtn.Size = New System.Drawing.Size(66, 31)
        Me.OKbtn.TabIndex = 69
        Me.OKbtn.Text = "OK"
        Me.OKbtn.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(3, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 48)
        Me.Label5.TabIndex = 70
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(180, 86)
        Me.Label7.MinimumSize = New System.Drawing.Size(70, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 16)
        Me.Label7.TabIndex = 72
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label8.Location = New System.Drawing.Point(180, 107)
        Me.Label8.MinimumSize = New System.Drawing.Size(70, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 73
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(180, 128)
        Me.Label9.MinimumSize = New System.Drawing.Size(70, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 16)
        Me.Label9.TabIndex = 74
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(4, 159)
        Me.Label10.MinimumSize = New System.Drawing.Size(70, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 16)
        Me.Label10.TabIndex = 75
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(138, 155)
        Me.Label11.MinimumSize = New System.Drawing.Size(70, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 24)
        Me.Label11.TabIndex = 76
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Visible = False
        '
        'CancelBtn
        '
        Me.CancelBtn.BackColor = System.Drawing.Color.Navy
        Me.CancelBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.CancelBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CancelBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.CancelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelBtn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelBtn.ForeColor = System.Drawing.Color.Firebrick
        Me.CancelBtn.Location = New System.Drawing.Point(163, 166)
        Me.CancelBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(66, 31)
        Me.CancelBtn.TabIndex = 77
        Me.CancelBtn.Text = "CANCEL"
        Me.CancelBtn.UseVisualStyleBackColor = False
        Me.CancelBtn.Visible = False
        '
        'MsgPn
        '
        Me.MsgPn.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.MsgPn.BackColor = System.Drawing.Color.Navy
        Me.MsgPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MsgPn.Controls.Add(Me.CancelBtn)
        Me.MsgPn.Controls.Add(Me.Label12)
        Me.MsgPn.Controls.Add(Me.Label13)
        Me.MsgPn.Controls.Add(Me.Label11)
        Me.MsgPn.Controls.Add(Me.Label10)
        Me.MsgPn.Controls.Add(Me.Label9)
        Me.MsgPn.Controls.Add(Me.Label8)
        Me.MsgPn.Controls.Add(Me.Label7)
        Me.MsgPn.Controls.Add(Me.Label5)
        Me.MsgPn.Controls.Add(Me.OKbtn)
        Me.MsgPn.Controls.Add(Me.MsgPnPic)
        Me.MsgPn.Controls.Add(Me.Label6)
        Me.MsgPn.Location = New System.Drawing.Point(800, 600)
        Me.MsgPn.Name = "MsgPn"
        Me.MsgPn.Size = New System.Drawing.Size(309, 209)
        Me.MsgPn.TabIndex = 37
        Me.MsgPn.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(137, 180)
        Me.Label12.MinimumSize = New System.Drawing.Size(70, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 24)
        Me.Label12.TabIndex = 79
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(3, 184)
        Me.Label13.MinimumSize = New System.Drawing.Size(70, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 16)
        Me.Label13.TabIndex = 78
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Visible = False
        '
        'VoucherEcardPn
        '
        Me.VoucherEcardPn.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.VoucherEcardPn.BackColor = System.Drawing.Color.Navy
        Me.VoucherEcardPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VoucherEcardPn.Controls.Add(Me.ECardPn)
        Me.VoucherEcardPn.Location = New System.Drawing.Point(800, 600)
        Me.VoucherEcardPn.Name = "VoucherEcardPn"
        Me.VoucherEcardPn.Size = New System.Drawing.Size(309, 202)
        Me.VoucherEcardPn.TabIndex = 38
        Me.VoucherEcardPn.Visible = False
        '
        'ECardPn
        '
        Me.ECardPn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ECardPn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ECardPn.Controls.Add(Me.Label14)
        Me.ECardPn.Controls.Add(Me.EcardBtn)
        Me.ECardPn.Controls.Add(Me.Copy2btn)
        Me.ECardPn.Controls.Add(Me.VouchEcodeText2Tx)
        Me.ECardPn.Controls.Add(Me.Copy1btn)
        Me.ECardPn.Controls.Add(Me.VouchEcodeText1Tx)
        Me.ECardPn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ECardPn.Location = New System.Drawing.Point(1, 1)
        Me.ECardPn.Name = "ECardPn"
        Me.ECardPn.Size = New System.Drawing.Size(306, 197)
        Me.ECardPn.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Black
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Lime
        Me.Label14.Location = New System.Drawing.Point(5, 163)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(296, 30)
        Me.Label14.TabIndex = 73
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EcardBtn
        '
        Me.EcardBtn.BackColor = System.Drawing.Color.Navy
        Me.EcardBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.EcardBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EcardBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EcardBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.EcardBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EcardBtn.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EcardBtn.ForeColor = System.Drawing.Color.Firebrick
        Me.EcardBtn.Location = New System.Drawing.Point(265, 1)
        Me.EcardBtn.Name = "EcardBtn"
        Me.EcardBtn.Size = New System.Drawing.Size(40, 36)
        Me.EcardBtn.TabIndex = 69
        Me.EcardBtn.Text = "X"
        Me.EcardBtn.UseVisualStyleBackColor = False
        '
        'Copy2btn
        '
        Me.Copy2btn.BackColor = System.Drawing.Color.Navy
        Me.Copy2btn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.Copy2btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Copy2btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Copy2btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Copy2btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Copy2btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copy2btn.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Copy2btn.Location = New System.Drawing.Point(229, 158)
        Me.Copy2btn.Name = "Copy2btn"
        Me.Copy2btn.Size = New System.Drawing.Size(50, 29)
        Me.Copy2btn.TabIndex = 72
        Me.Copy2btn.Text = "COPY"
        Me.Copy2btn.UseVisualStyleBackColor = False
        Me.Copy2btn.Visible = False
        '
        'VouchEcodeText2Tx
        '
        Me.VouchEcodeText2Tx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VouchEcodeText2Tx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VouchEcodeText2Tx.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VouchEcodeText2Tx.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.VouchEcodeText2Tx.Location = New System.Drawing.Point(21, 159)
        Me.VouchEcodeText2Tx.Name = "VouchEcodeText2Tx"
        Me.VouchEcodeText2Tx.Size = New System.Drawing.Size(204, 26)
        Me.VouchEcodeText2Tx.TabIndex = 71
        Me.VouchEcodeText2Tx.Text = "KLDASDS34DDSF"
        Me.VouchEcodeText2Tx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.VouchEcodeText2Tx.Visible = False
        '
        'Copy1btn
        '
        Me.Copy1btn.BackColor = System.Drawing.Color.Navy
        Me.Copy1btn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.Copy1btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Copy1btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Copy1btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Copy1btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Copy1btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copy1btn.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Copy1btn.Location = New System.Drawing.Point(229, 125)
        Me.Copy1btn.Name = "Copy1btn"
        Me.Copy1btn.Size = New System.Drawing.Size(50, 29)
        Me.Copy1btn.TabIndex = 70
        Me.Copy1btn.Text = "COPY"
        Me.Copy1btn.UseVisualStyleBackColor = False
        Me.Copy1btn.Visible = False
        '
        'VouchEcodeText1Tx
        '
        Me.VouchEcodeText1Tx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VouchEcodeText1Tx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VouchEcodeText1Tx.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VouchEcodeText1Tx.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.VouchEcodeText1Tx.Location = New System.Drawing.Point(21, 126)
        Me.VouchEcodeText1Tx.Name = "VouchEcodeText1Tx"
        Me.VouchEcodeText1Tx.Size = New System.Drawing.Size(204, 26)
        Me.VouchEcodeText1Tx.TabIndex = 67
        Me.VouchEcodeText1Tx.Text = "KLPJDSF90345LFDDSF"
        Me.VouchEcodeText1Tx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.VouchEcodeText1Tx.Visible = False
        '
        'RankRequiredLbl
        '
        Me.RankRequiredLbl.AutoSize = True
        Me.RankRequiredLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RankRequiredLbl.ForeColor = System.Drawing.Color.White
        Me.RankRequiredLbl.Location = New System.Drawing.Point(1185, 300)
        Me.RankRequiredLbl.Name = "RankRequiredLbl"
        Me.RankRequiredLbl.Size = New System.Drawing.Size(2, 15)
        Me.RankRequiredLbl.TabIndex = 39
        '
        'RewardItemTypeLbl
        '
        Me.RewardItemTypeLbl.AutoSize = True
        Me.RewardItemTypeLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RewardItemTypeLbl.ForeColor = System.Drawing.Color.White
        Me.RewardItemTypeLbl.Location = New System.Drawing.Point(1185, 316)
        Me.RewardItemTypeLbl.Name = "RewardItemTypeLbl"
        Me.RewardItemTypeLbl.Size = New System.Drawing.Size(15, 15)
        Me.RewardItemTypeLbl.TabIndex = 40
        Me.RewardItemTypeLbl.Text = "0"
        '
        'ShowReferralBtn
        '
        Me.ShowReferralBtn.BackColor = System.Drawing.Color.Navy
        Me.ShowReferralBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.ShowReferralBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShowReferralBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShowReferralBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ShowReferralBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowReferralBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowReferralBtn.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ShowReferralBtn.Location = New System.Drawing.Point(445, 13)
        Me.ShowReferralBtn.Name = "ShowReferralBtn"
        Me.ShowReferralBtn.Size = New System.Drawing.Size(114, 30)
        Me.ShowReferralBtn.TabIndex = 41
        Me.ShowReferralBtn.Text = "MY REFERALL CODE"
        Me.ShowReferralBtn.UseVisualStyleBackColor = False
        '
        'ReferralTx
        '
        Me.ReferralTx.BackColor = System.Drawing.Color.Black
        Me.ReferralTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferralTx.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferralTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ReferralTx.Location = New System.Drawing.Point(446, 46)
        Me.ReferralTx.Margin = New System.Windows.Forms.Padding(0)
        Me.ReferralTx.MaxLength = 8
        Me.ReferralTx.Name = "ReferralTx"
        Me.ReferralTx.ReadOnly = True
        Me.ReferralTx.Size = New System.Drawing.Size(113, 27)
        Me.ReferralTx.TabIndex = 42
        Me.ReferralTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ReferralTx.Visible = False
        '
        'MyReferralCodeLbl
        '
        Me.MyReferralCodeLbl.AutoSize = True
        Me.MyReferralCodeLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MyReferralCodeLbl.ForeColor = System.Drawing.Color.White
        Me.MyReferralCodeLbl.Location = New System.Drawing.Point(1185, 330)
        Me.MyReferralCodeLbl.Name = "MyReferralCodeLbl"
        Me.MyReferralCodeLbl.Size = New System.Drawing.Size(15, 15)
        Me.MyReferralCodeLbl.TabIndex = 40
        Me.MyReferralCodeLbl.Text = "0"
        '
        'SendToFriendBtn
        '
        Me.SendToFriendBtn.BackColor = System.Drawing.Color.Navy
        Me.SendToFriendBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.SendToFriendBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SendToFriendBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SendToFriendBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.SendToFriendBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SendToFriendBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendToFriendBtn.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.SendToFriendBtn.Location = New System.Drawing.Point(452, 541)
        Me.SendToFriendBtn.Name = "SendToFriendBtn"
        Me.SendToFriendBtn.Size = New System.Drawing.Size(114, 30)
        Me.SendToFriendBtn.TabIndex = 43
        Me.SendToFriendBtn.Text = "Send to Friend"
        Me.SendToFriendBtn.UseVisualStyleBackColor = False
        Me.SendToFriendBtn.Visible = False
        '
        'Bag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(574, 580)
        Me.Controls.Add(Me.SendToFriendBtn)
        Me.Controls.Add(Me.ReferralTx)
        Me.Controls.Add(Me.ShowReferralBtn)
        Me.Controls.Add(Me.MyReferralCodeLbl)
        Me.Controls.Add(Me.RewardItemTypeLbl)
        Me.Controls.Add(Me.RankRequiredLbl)
        Me.Controls.Add(Me.VoucherEcardPn)
        Me.Controls.Add(Me.MsgPn)
        Me.Controls.Add(Me.LevelRequiredLbl)
        Me.Controls.Add(Me.TimeDurationLbl)
        Me.Controls.Add(Me.PointBoostLbl)
        Me.Controls.Add(Me.SpeedupTimerLbl)
        Me.Controls.Add(Me.ItemDescLbl)
        Me.Controls.Add(Me.Seenx)
        Me.Controls.Add(Me.DATETIMELOGx)
        Me.Controls.Add(Me.ItemPointsx)
        Me.Controls.Add(Me.ItemProductx)
        Me.Controls.Add(Me.USER_NAMEx)
        Me.Controls.Add(Me.IDNUMBERx)
        Me.Controls.Add(Me.IDx)
        Me.Controls.Add(Me.AllPendingItemsLbl)
        Me.Controls.Add(Me.AllPendingItemsPn)
        Me.Controls.Add(Me.ShowPendingLbl)
        Me.Controls.Add(Me.UserLogPn)
        Me.Controls.Add(Me.MyPendingLogsPn)
        Me.Controls.Add(Me.EcodeText2Tx)
        Me.Controls.Add(Me.ItemBagPn)
        Me.Controls.Add(Me.MyPointsLbl)
        Me.Controls.Add(Me.ItemImagePn)
        Me.Controls.Add(Me.EcodeText1Tx)
        Me.Controls.Add(Me.ItemImageTx)
        Me.Controls.Add(Me.ItemIDLbl)
        Me.Controls.Add(Me.ItemDecscriptionTx)
        Me.Controls.Add(Me.ItemAvailabilityTx)
        Me.Controls.Add(Me.ItemCategoryTx)
        Me.Controls.Add(Me.ItemPointsTx)
        Me.Controls.Add(Me.ItemProductTx)
        Me.Controls.Add(Me.ItemBagLV1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(590, 619)
        Me.MinimumSize = New System.Drawing.Size(580, 619)
        Me.Name = "Bag"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "My Item Bag"
        Me.UserLogPn.ResumeLayout(False)
        Me.UserLogPn.PerformLayout()
        Me.MyPendingLogsPn.ResumeLayout(False)
        Me.MyPendingLogsPn.PerformLayout()
        Me.AllPendingItemsPn.ResumeLayout(False)
        Me.AllPendingItemsPn.PerformLayout()
        Me.MsgPn.ResumeLayout(False)
        Me.MsgPn.PerformLayout()
        Me.VoucherEcardPn.ResumeLayout(False)
        Me.ECardPn.ResumeLayout(False)
        Me.ECardPn.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ItemBagPn As System.Windows.Forms.Panel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ItemBagLV1 As System.Windows.Forms.ListView
    Friend WithEvents ItemProductTx As System.Windows.Forms.TextBox
    Friend WithEvents ItemPointsTx As System.Windows.Forms.TextBox
    Friend WithEvents ItemCategoryTx As System.Windows.Forms.TextBox
    Friend WithEvents ItemIDLbl As System.Windows.Forms.Label
    Friend WithEvents ItemAvailabilityTx As System.Windows.Forms.TextBox
    Friend WithEvents ItemImageTx As System.Windows.Forms.TextBox
    Friend WithEvents ItemImagePn As System.Windows.Forms.Panel
    Friend WithEvents EcodeText1Tx As System.Windows.Forms.TextBox
    Friend WithEvents MyPointsLbl As System.Windows.Forms.Label
    Friend WithEvents UserLogPn As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HistoryLogs As System.Windows.Forms.TextBox
    Friend WithEvents CloseHistoryLogLbl As System.Windows.Forms.Label
    Friend WithEvents EcodeText2Tx As System.Windows.Forms.TextBox
    Friend WithEvents MyPendingLogsPn As System.Windows.Forms.Panel
    Friend WithEvents PendingLbl As System.Windows.Forms.Label
    Friend WithEvents MyPendingLV1 As System.Windows.Forms.ListView
    Friend WithEvents ItemProduct As System.Windows.Forms.ColumnHeader
    Friend WithEvents ItemPoints As System.Windows.Forms.ColumnHeader
    Friend WithEvents DateTime As System.Windows.Forms.ColumnHeader
    Friend WithEvents Seen As System.Windows.Forms.ColumnHeader
    Friend WithEvents ID As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ShowPendingLbl As System.Windows.Forms.Label
    Friend WithEvents AllPendingItemsPn As System.Windows.Forms.Panel
    Friend WithEvents AllPendingLV1 As System.Windows.Forms.ListView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AllPendingItemsLbl As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents IDx As System.Windows.Forms.Label
    Friend WithEvents IDNUMBERx As System.Windows.Forms.Label
    Friend WithEvents USER_NAMEx As System.Windows.Forms.Label
    Friend WithEvents ItemProductx As System.Windows.Forms.Label
    Friend WithEvents DATETIMELOGx As System.Windows.Forms.Label
    Friend WithEvents ItemPointsx As System.Windows.Forms.Label
    Friend WithEvents Seenx As System.Windows.Forms.Label
    Friend WithEvents ItemDescLbl As System.Windows.Forms.Label
    Friend WithEvents ItemDecscriptionTx As System.Windows.Forms.TextBox
    Friend WithEvents SpeedupTimerLbl As System.Windows.Forms.Label
    Friend WithEvents PointBoostLbl As System.Windows.Forms.Label
    Friend WithEvents TimeDurationLbl As System.Windows.Forms.Label
    Friend WithEvents LevelRequiredLbl As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MsgPnPic As System.Windows.Forms.Panel
    Friend WithEvents OKbtn As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents MsgPn As System.Windows.Forms.Panel
    Friend WithEvents VoucherEcardPn As System.Windows.Forms.Panel
    Friend WithEvents EcardBtn As System.Windows.Forms.Button
    Friend WithEvents ECardPn As System.Windows.Forms.Panel
    Friend WithEvents VouchEcodeText1Tx As System.Windows.Forms.TextBox
    Friend WithEvents Copy2btn As System.Windows.Forms.Button
    Friend WithEvents VouchEcodeText2Tx As System.Windows.Forms.TextBox
    Friend WithEvents Copy1btn As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RankRequiredLbl As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader24 As System.Windows.Forms.ColumnHeader
    Friend WithEvents RewardItemTypeLbl As System.Windows.Forms.Label
    Friend WithEvents ShowReferralBtn As System.Windows.Forms.Button
    Friend WithEvents ReferralTx As System.Windows.Forms.TextBox
    Friend WithEvents MyReferralCodeLbl As System.Windows.Forms.Label
    Friend WithEvents SendToFriendBtn As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
