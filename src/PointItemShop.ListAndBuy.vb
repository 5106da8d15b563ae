' Lists the rows of the RedeemItem table for the current category in ItemShopLV1, and lets a
' member buy the selected item with points or an admin edit it. The display routines run first:
' LoadInitiatives sizes the form, and MemberLevelCheck picks a layout that ends by calling
' loadItemShop. Clicking a row runs SelectMe, which copies the row's subitems back into the edit
' controls by fixed column index. RedeemBtn_Click reads the item's row again and the buyer's
' ACCOUNTS row, writes the new points and stock, and logs the purchase. It then reloads the list.
' The shared command, reader and cached item fields are class state, so the order of these calls
' matters.
Imports System.Data.OleDb
Partial Public Class PointItemShop
    Inherits System.Windows.Forms.Form

    Public Sub loadItemShop()
        If CategoryListing = "Items" Then

        ElseIf CategoryListing = "Vouchers/E-codes" Then

        ElseIf CategoryListing = "Special Items" Then

        End If

        ' The list stays hidden while rows are added. It is shown again at the end even if loading
        ' failed, because that line is outside the Try.
        ItemShopLV1.Visible = False
        Try
            ItemShopLV1.Items.Clear()
            ConnectItemShop()
            ' The member level is compared numerically. Levels 1 and below see only stocked rows,
            ' while 3 and above also see rows with no stock. A level of 2 matches neither branch,
            ' so no new command is built.
            If CalteLor.MemberLvl.Text <= 1 Then
                CMD_SHOP = New OleDbCommand("select * from RedeemItem where ItemCategory=? and ItemAvailability>0", STRCON_SHOP)
                ' If CategoryListing is Nothing, an empty string is bound instead of a null, so
                ' the query returns only rows whose category is empty.
                CMD_SHOP.Parameters.AddWithValue("?", If(CategoryListing, ""))
            ElseIf CalteLor.MemberLvl.Text >= 3 Then
                CMD_SHOP = New OleDbCommand("select * from RedeemItem where ItemCategory=?", STRCON_SHOP)
                CMD_SHOP.Parameters.AddWithValue("?", If(CategoryListing, ""))
            End If

            DR_SHOP = CMD_SHOP.ExecuteReader
            While DR_SHOP.Read ' When there is a row to process, then
                ' The item text starts as the ID and is replaced at the end. Because SubItems(0)
                ' is that text, the first added subitem lands at index 1; SelectMe relies on this
                ' layout.
                With ItemShopLV1.Items.Add(DR_SHOP("IDNUMBER"))
                    .SubItems.Add(DR_SHOP("IDNUMBER"))
                    .SubItems.Add(DR_SHOP("ItemProduct"))
                    .SubItems.Add(DR_SHOP("ItemPoints"))
                    .SubItems.Add(DR_SHOP("ItemCategory"))
                    .SubItems.Add(DR_SHOP("ItemAvailability"))
                    ' Only the admin query can return rows with zero or negative stock, so only
                    ' admins see grayed rows.
                    If DR_SHOP("ItemAvailability") <= 0 Then
                        .ForeColor = Color.Gray
                    End If
                    .SubItems.Add(DR_SHOP("ItemDecscription"))
                    .SubItems.Add(DR_SHOP("ItemImage"))
                    ' A category outside these three leaves ItemLocation as it was for the
                    ' previous row or the previous call.
                    If DR_SHOP("ItemCategory") = "Vouchers/E-codes" Then
                        ItemLocation = VoucherFolder
                    ElseIf DR_SHOP("ItemCategory") = "Items" Then
                        ItemLocation = ItemFolder
                    ElseIf DR_SHOP("ItemCategory") = "Special Items" Then
                        ItemLocation = SpecialItemFolder
                    End If
                    If My.Computer.FileSystem.FileExists(ItemLocation & DR_SHOP("ItemImage")) Then
                        ' The image key is the product name, and ImageKey later looks the image up
                        ' by that name. Rows with the same product name therefore share the first
                        ' image added under it.
                        ImageList1.Images.Add(DR_SHOP("ItemProduct"), ImageFromFile(ItemLocation & DR_SHOP("ItemImage")))
                    Else
                        ' The placeholder must exist in the category folder. If it is missing,
                        ' reading it throws, and the Catch stops loading the remaining rows. Images
                        ' are read through managed file access, which Mono maps for share paths.
                        ImageList1.Images.Add(DR_SHOP("ItemProduct"), ImageFromFile(ItemLocation & "noitempreview.jpg"))
                    End If
                    ' These appends continue the fixed order read by SelectMe: EcodeText1 at 8
                    ' through RewardItemType at 15.
                    .SubItems.Add(DR_SHOP("EcodeText1"))
                    .SubItems.Add(DR_SHOP("EcodeText2"))
                    .SubItems.Add(DR_SHOP("SpeedupTimer"))
                    .SubItems.Add(DR_SHOP("PointBoost"))
                    .SubItems.Add(DR_SHOP("TimeDuration"))
                    .SubItems.Add(DR_SHOP("LevelRequired"))
                    .SubItems.Add(DR_SHOP("RankRequired"))
                    .SubItems.Add(DR_SHOP("RewardItemType"))
                    ' Shop rows have no ITEMIDNUMBER, CHANCE or ID; these stand-ins keep Tradable at
                    ' 17 as in loadItemRewards.
                    .SubItems.Add(0)
                    .SubItems.Add(DR_SHOP("Tradable"))
                    .SubItems.Add(0)
                    .SubItems.Add("")
                    .ImageKey = DR_SHOP("ItemProduct")
                    ' Rows priced at 65535 or more hide the price. For example, a row with 120
                    ' points and 4 in stock shows "Mouse [120pts.]" and then "(Stocks: 4pcs.)" on
                    ' a second line, while the same row priced at 65535 omits the bracketed price.
                    If DR_SHOP("ItemPoints") >= 65535 Then
                        .Text = DR_SHOP("ItemProduct") & vbCrLf & "(Stocks: " & DR_SHOP("ItemAvailability") & "pcs.)"
                    Else
                        .Text = DR_SHOP("ItemProduct") & " [" & DR_SHOP("ItemPoints") & "pts.]" & vbCrLf & "(Stocks: " & DR_SHOP("ItemAvailability") & "pcs.)"
                    End If
                End With
            End While
        Catch ex As Exception
            MsgBox("LoadItemShop: " & ex.Message)
        Finally
            ' This closes the shop connection on success and failure alike, which releases
            ' DR_SHOP's connection before RedeemBtn_Click or another caller opens it again.
            CloseItemShopCon()
        End Try
        ' Admins are scrolled to the last row read. The query has no ORDER BY, so that row depends
        ' on the table's returned order.
        If CalteLor.MemberLvl.Text >= 3 Then
            If ItemShopLV1.Items.Count > 0 Then
                ItemShopLV1.Items(ItemShopLV1.Items.Count - 1).EnsureVisible()
            End If
        End If
        ItemShopLV1.Visible = True
    End Sub
    Private Sub ItemShopLV1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemShopLV1.Click
        SelectMe()
    End Sub
    Public Sub SelectMe()
        ' RewardItemTypeLbl is reset first, so if reading the row fails early it holds 0 rather
        ' than the previous item's type.
        RewardItemTypeLbl.Text = 0

        ' With no selection, SelectedItems(0) throws. The empty Catch then returns silently, after
        ' the four buttons above it have already been enabled.
        Try
            InsertItemBtn.Text = "UPDATE"
            DeleteItemBtn.Enabled = True
            RedeemBtn.Enabled = True
            SendToBtn.Enabled = True
            ItemIDLbl.Text = ItemShopLV1.SelectedItems(0).SubItems(1).Text
            ' Setting the product name fires ItemProductTx_TextChanged, which fills ItemImageTx
            ' with the product name plus ".jpg". The next assignment from column 7 then replaces
            ' it with the stored file name.
            ItemProductTx.Text = ItemShopLV1.SelectedItems(0).SubItems(2).Text
            ItemPointsTx.Value = ItemShopLV1.SelectedItems(0).SubItems(3).Text
            ItemCategoryTx.Text = ItemShopLV1.SelectedItems(0).SubItems(4).Text
            ItemAvailabilityTx.Text = ItemShopLV1.SelectedItems(0).SubItems(5).Text
            ItemDecscriptionTx.Text = ItemShopLV1.SelectedItems(0).SubItems(6).Text
            ItemImageTx.Text = ItemShopLV1.SelectedItems(0).SubItems(7).Text
            ' Here any category that is not a voucher or special item falls back to ItemFolder,
            ' unlike loadItemShop, which keeps the previous folder.
            If ItemCategoryTx.Text = "Vouchers/E-codes" Then
                ItemLocation = VoucherFolder
            ElseIf ItemCategoryTx.Text = "Special Items" Then
                ItemLocation = SpecialItemFolder
            Else
                ItemLocation = ItemFolder
            End If
            If My.Computer.FileSystem.FileExists(ItemLocation & ItemImageTx.Text) Then
                ItemImagePn.BackgroundImage = ImageFromFile(ItemLocation & ItemImageTx.Text)
                MsgPnPic.BackgroundImage = ImageFromFile(ItemLocation & ItemImageTx.Text)
            Else
                ItemImagePn.BackgroundImage = ImageFromFile(ItemLocation & "noitempreview.jpg")
                MsgPnPic.BackgroundImage = ImageFromFile(ItemLocation & "noitempreview.jpg")
            End If
            ' The limit is raised only when EcodeText1 reads "GS-Timer Card". This code never
            ' lowers it again for later selections.
            If ItemShopLV1.SelectedItems(0).SubItems(8).Text = "GS-Timer Card" Then ItemAvailabilityTx.Maximum = 1000
            EcodeText1Tx.Text = ItemShopLV1.SelectedItems(0).SubItems(8).Text
            EcodeText2Tx.Text = ItemShopLV1.SelectedItems(0).SubItems(9).Text
            SpeedupTimerNum.Value = ItemShopLV1.SelectedItems(0).SubItems(10).Text
            PointBoostNum.Value = ItemShopLV1.SelectedItems(0).SubItems(11).Text
            TimeDurationNum.Value = ItemShopLV1.SelectedItems(0).SubItems(12).Text
            LevelRequiredNum.Value = ItemShopLV1.SelectedItems(0).SubItems(13).Text
            ' The combo text joins the stored rank value, a colon, and whatever Rank returns for
            ' that value.
            RankReqCmb.Text = ItemShopLV1.SelectedItems(0).SubItems(14).Text & ":" & Rank(ItemShopLV1.SelectedItems(0).SubItems(14).Text)
            ' Only the values 1, 2 and 3 change the combo. Any other value leaves the previous
            ' selection showing, although the label below still records the raw value.
            If ItemShopLV1.SelectedItems(0).SubItems(15).Text = 1 Then
                RewardTypeCbx.Text = "Inborn Rewards"
            ElseIf ItemShopLV1.SelectedItems(0).SubItems(15).Text = 2 Then
                RewardTypeCbx.Text = "Refferal Cards"
            ElseIf ItemShopLV1.SelectedItems(0).SubItems(15).Text = 3 Then
                RewardTypeCbx.Text = "Daily Spin Rewards"
            End If
            RewardItemTypeLbl.Text = ItemShopLV1.SelectedItems(0).SubItems(15).Text
            ' Shop rows always carry 0 at index 16, so for them neither radio button changes; only
            ' 1024 or 2048 sets one.
            If ItemShopLV1.SelectedItems(0).SubItems(16).Text = 1024 Then
                ReferredRd.Checked = True
            ElseIf ItemShopLV1.SelectedItems(0).SubItems(16).Text = 2048 Then
                ReferrerRd.Checked = True
            End If
            ItemNumTypeLbl.Text = ItemShopLV1.SelectedItems(0).SubItems(16).Text
            ' Tradable is read from index 17. Values other than 0 and 1 leave the checkbox as it
            ' was.
            If ItemShopLV1.SelectedItems(0).SubItems(17).Text = 0 Then
                TradableChk.Checked = False
            ElseIf ItemShopLV1.SelectedItems(0).SubItems(17).Text = 1 Then
                TradableChk.Checked = True
            End If
            ChanceNum.Value = ItemShopLV1.SelectedItems(0).SubItems(18).Text
            IDslotTx.Text = ItemShopLV1.SelectedItems(0).SubItems(19).Text
            ' When the send panel is open, it is refreshed for the newly selected item.
            If SendTo.Visible Then
                SendToPlayer()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Public Sub ItemShopImage()
        ' Image.FromFile keeps the file locked until the image is disposed. It is used directly
        ' here rather than through ImageFromFile.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\ItemShop\ItemShop.png") Then
            Me.BackgroundImage = Image.FromFile(Application.StartupPath & "\ItemShop\ItemShop.png")
            Me.BackgroundImageLayout = ImageLayout.Stretch
        End If
    End Sub
    Public Sub LoadInitiatives()
        ' The base 800 by 600 size is set before MemberLevelCheck, so the admin layout's 1000
        ' width and smaller thumbnails override it.
        MyMimimumSize()
        MemberLevelCheck()
        RewardChestChk.Location = New Point(802, 79)
        RewardTypeCbx.Location = New Point(802, 105)
        MyPointsLbl.Text = "My Points: " & MyPoints.ToString("N3") & "pts"
        NameLbl.Text = CalteLor.nameLbl.Text
        ItemShopTitleLbl.ForeColor = Color.Maroon
        ItemShopTitleLbl.BackColor = Color.FromArgb(255, 255, 255, 255)
        ' The title is centered on the width left by MemberLevelCheck. For example, an admin form
        ' of 1000 and a label of 200 give X = 400.
        ItemShopTitleLbl.Location = New Point((Me.Width - ItemShopTitleLbl.Width) / 2, 25)
        SpecialItemPn.Location = New Point(192, 86)
    End Sub
    Public Sub MemberLevelCheck()
        ' Because the admin layout also loads the list, this is the point where the item list is
        ' first filled for either role.
        If CalteLor.MemberLvl.Text <= 1 Then
            MemberDisplay()
        ElseIf CalteLor.MemberLvl.Text >= 3 Then
            AdminDisplay()
        End If
    End Sub
    Public Sub MemberDisplay()
        ItemShopLV1.Location = New Point(88, 145)
        ItemShopLV1.Width = 626
        ItemShopLV1.Height = 380
        EditPnl.Visible = False
        ItemButtonLocation()
        ItemShopTitleLbl.Visible = False
        ' The close button's X is computed from the form width at this moment, 60 pixels in from
        ' the right edge.
        BackCloseBtn.Location = New Point(Me.Width - 60, 49)
        RedeemBtn.Location = New Point(605, 540)
        NameLbl.Location = New Point(75, 532)
        MyPointsLbl.Location = New Point(75, 560)
        loadItemShop()
    End Sub
    Public Sub ItemButtonLocation()
        ' Each tab is a third of the list width, converted to an Integer. The member list of 626
        ' gives 208.67, which rounds to 209; the admin list of 591 gives 197.
        VoucherEcardBtn.Width = ItemShopLV1.Width / 3
        ' The tabs sit above the list, and the +1 overlaps their bottom edge with its top by one
        ' pixel. The "+2 - 2" in the next lines nets zero, so the tabs touch edge to edge.
        VoucherEcardBtn.Location = New Point(ItemShopLV1.Location.X - 1, ItemShopLV1.Location.Y - VoucherEcardBtn.Height + 1)
        AllItemBtn.Width = VoucherEcardBtn.Width
        OtherItemBtn.Width = VoucherEcardBtn.Width
        AllItemBtn.Location = New Point(VoucherEcardBtn.Location.X + VoucherEcardBtn.Width + 2 - 2, VoucherEcardBtn.Location.Y)
        OtherItemBtn.Location = New Point(AllItemBtn.Location.X + AllItemBtn.Width + 2 - 2, AllItemBtn.Location.Y)
    End Sub
    Public Sub AdminDisplay()
        ' The thumbnail size is set before loadItemShop adds any images, so every admin thumbnail
        ' uses 140 by 82.
        ImageList1.ImageSize = New Size(140, 82)
        ItemShopLV1.Location = New Point(40, 50)
        ItemShopLV1.Width = 591
        ItemShopLV1.Height = 485
        BackgroundImage = Nothing
        Me.BackColor = Color.Black
        EditPnl.Visible = True
        BackCloseBtn.Location = New Point(4, 41)
        BackCloseBtn.Text = "x"
        ' This replaces the location set two lines earlier. It uses the width before the widening
        ' to 1000 below, so the button keeps its position measured from the 800 width.
        BackCloseBtn.Location = New Point(Me.Width - BackCloseBtn.Width, 0)
        ' This overrides the list position set above, and ItemButtonLocation below places the tabs
        ' from it.
        ItemShopLV1.Location = New Point(10, 37)
        RedeemBtn.Location = New Point(409, 540)
        NameLbl.Location = New Point(5, 540)
        MyPointsLbl.Location = New Point(5, 568)
        AddItemBtn.Visible = True
        EditItemBtn.Visible = True
        DeleteItemBtn.Visible = True
        SendToBtn.Visible = True
        Me.Width = 1000
        ItemButtonLocation()
        InitializedThumImage()
        loadItemShop()
    End Sub
    Public Sub MyMimimumSize()
        Me.Width = 800
        Me.Height = 600
        ImageList1.ImageSize = New Size(155, 89)
    End Sub
    Public Sub ClearItemInfo()
        ' These cached values feed RedeemBtn_Click. If its item lookup finds no row, the values
        ' left from an earlier run are used instead.
        ItemAvailabilityINT = 0
        ItemProductSTR = ""
        ItemPointsINT = 0
    End Sub
    Private Sub RedeemBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RedeemBtn.Click
        ' The item ID is re-read from the database rather than taken from the list, so the stock
        ' and price checked are the current stored values.
        If ItemIDLbl.Text = "" Then Exit Sub
        CalteLor.SaveProgress()
        ConnectAccountsClose()
        Try
            ConnectItemShop()
            CMD_SHOP = New OleDbCommand("select * from RedeemItem WHERE IDNUMBER=?", STRCON_SHOP)
            CMD_SHOP.Parameters.AddWithValue("?", CInt(ItemIDLbl.Text))
            DR_SHOP = CMD_SHOP.ExecuteReader
            If DR_SHOP.Read Then
                ItemAvailabilityINT = DR_SHOP("ItemAvailability")
                ItemProductSTR = DR_SHOP("ItemProduct")
                ItemPointsINT = DR_SHOP("ItemPoints")
            End If
            ' Exit Sub inside Try still runs the Finally block, but it skips the point labels at
            ' the end of the method.
            If Not ItemAvailabilityINT > 0 Then
                ItemNameLb.Text = ItemProductTx.Text
                MsgDescLb.Text = "Sorry but this item is already out of stocks!"
                MsgPn.Visible = True
                ItemShopLV1.Enabled = False
                Exit Sub
            End If
            CloseItemShopCon()
            ConnectAccounts()
            CMD_ACCT = New OleDbCommand("SELECT * FROM ACCOUNTS WHERE USER_NAME=?", STRCON_ACCT)
            CMD_ACCT.Parameters.AddWithValue("?", CalteLor.nameLbl.Text)
            DR_ACCT = CMD_ACCT.ExecuteReader
            If DR_ACCT.Read Then
                MyPoints = DR_ACCT("MyPoints")
            End If
            ' Points are re-read from ACCOUNTS before the check. For example, 500 points against a
            ' 120-point item leaves 380, which is then written back; 100 points fails the check
            ' and nothing is written.
            If MyPoints < ItemPointsINT Then
                ItemNameLb.Text = ItemProductTx.Text
                MsgDescLb.Text = "You don't have sufficient points to avail this item!"
                MsgPn.Visible = True
                ItemShopLV1.Enabled = False
                ConnectAccountsClose()
                ClearItemInfo()
                Exit Sub
            ElseIf MyPoints >= ItemPointsINT Then ' to deduct point
                MyPoints -= ItemPointsINT
            End If
            CMD_ACCT = New OleDbCommand("UPDATE ACCOUNTS SET MyPoints=? WHERE USER_NAME=?", STRCON_ACCT)
            CMD_ACCT.Parameters.AddWithValue("?", MyPoints)
            CMD_ACCT.Parameters.AddWithValue("?", CalteLor.nameLbl.Text)
            CMD_ACCT.ExecuteReader()
            ConnectAccountsClose()
            ConnectItemShop()
            ' Stock is decremented by one, for example from 5 to 4, and then one history row is
            ' added. The row records the user's ID, the machine name prefixed to the user name,
            ' the product, the price and the current time as a string.
            If ItemAvailabilityINT > 0 Then
                ItemAvailabilityINT -= 1
                CMD_SHOP = New OleDbCommand("UPDATE RedeemItem SET ItemAvailability=? WHERE IDNUMBER=?", STRCON_SHOP)
                CMD_SHOP.Parameters.AddWithValue("?", ItemAvailabilityINT)
                CMD_SHOP.Parameters.AddWithValue("?", CInt(ItemIDLbl.Text))
                CMD_SHOP.ExecuteReader()
                ItemAvailabilityTx.Text = ItemAvailabilityINT
                CMD_SHOP = New OleDbCommand("INSERT INTO ALLHISTORYLOGS (IDNUMBER,USER_NAME,ItemProduct,ItemPoints,DATETIMELOG)VALUES(?,?,?,?,?)", STRCON_SHOP)
                CMD_SHOP.Parameters.AddWithValue("?", CInt(CalteLor.UserIDLbl.Text))
                CMD_SHOP.Parameters.AddWithValue("?", "[" & compname & "] " & CalteLor.nameLbl.Text)
                CMD_SHOP.Parameters.AddWithValue("?", "[Redeemed Item] : " & ItemProductSTR)
                CMD_SHOP.Parameters.AddWithValue("?", ItemPointsINT)
                CMD_SHOP.Parameters.AddWithValue("?", CStr(Date.Now))
                DR_SHOP = CMD_SHOP.ExecuteReader
            End If
            CloseItemShopCon()
            ' The list is reloaded so the new stock count and the gray styling reflect the
            ' purchase.
            loadItemShop()
            ClearItemInfo()
            RedeemBtn.Enabled = False
            ' AddisBuy is set only for the duration of the AddItem call. If AddItem returns False,
            ' Exit Try skips the success message, but the points and stock are already written by
            ' then.
            AddisBuy = True
            Dim bought As Boolean = AddItem()
            AddisBuy = False
            If Not bought Then Exit Try
            ItemNameLb.Text = ItemProductTx.Text
            MsgDescLb.Text = "Buy Successful!"
            MsgPn.Visible = True
            ItemShopLV1.Enabled = False
        Catch ex As Exception
            MsgBox("Redeem: " & ex.Message)
        Finally
            ConnectAccountsClose()
        End Try
        ' Both labels show the balance with three decimals. Under a culture that groups with
        ' commas, 1234.5 appears as "1,234.500".
        CalteLor.SystemPointsLbl.Text = "My Points: " & MyPoints.ToString("N3") & "pts"
        MyPointsLbl.Text = "My Points: " & MyPoints.ToString("N3") & "pts"
    End Sub
    Private Sub ItemProductTx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemProductTx.TextChanged
        ' Typing a product name proposes an image file of the same name, for example "Mouse" gives
        ' "Mouse.jpg".
        ItemImageTx.Text = ItemProductTx.Text & ".jpg"
    End Sub
    Public Sub ItemImageLocation()
        ' This uses the same folder rule as SelectMe, so an unknown category previews from
        ' ItemFolder.
        If ItemCategoryTx.Text = "Vouchers/E-codes" Then
            ItemLocation = VoucherFolder
        ElseIf ItemCategoryTx.Text = "Special Items" Then
            ItemLocation = SpecialItemFolder
        Else
            ItemLocation = ItemFolder
        End If
        If My.Computer.FileSystem.FileExists(ItemLocation & ItemImageTx.Text) Then
            ItemImagePn.BackgroundImage = ImageFromFile(ItemLocation & ItemImageTx.Text)
        Else
            ItemImagePn.BackgroundImage = ImageFromFile(ItemLocation & "noitempreview.jpg")
        End If
    End Sub
    Public Sub DisposeItemImage()
        ' If no background image is set, this call throws a NullReferenceException. Otherwise the
        ' panel keeps a reference to the disposed image until another one is assigned.
        ItemImagePn.BackgroundImage.Dispose()
    End Sub
    Public Sub InitializedThumImage()
        ' If the file is absent, the panel keeps whatever image it already had.
        If My.Computer.FileSystem.FileExists(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\initialL.jpg") Then
            Using img As Image = ImageFromFile(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\initialL.jpg")
                ' The image is read into memory and cloned, so the clone outlives End Using.
                ItemImagePn.BackgroundImage = img.Clone
            End Using
        End If
    End Sub
End Class
