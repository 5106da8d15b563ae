' Shows a user's bag of shop items, lets the user inspect, use or send an item, and records each
' use. loadItemBagp fills ItemBagLV1 from UserItems in a fixed column order, and SelectMe,
' UseThisItem and SendToPlayer read those columns back by index. SelectMe copies the selected row
' into hidden text boxes and description strings. UseThisItem checks level, rank and boost-merge
' limits against them, and OKbtn confirms with USE before GoUseItem consumes the item. GoUseItem
' deletes the row, shows any voucher codes, writes logs according to the category, and applies
' point rewards, referral rewards and boost values to shared program state. Other panels list
' TransPendingLogs rows, for the current user or for all users, and let a member accept a row or
' mark it seen.
Imports System.Data.OleDb

Public Class Bag
    ''' <summary>
    ''' Folder that loadItemBagp and SelectMe reassign for every item, to one of the three folders
    ''' below, according to the item's category. It always holds the folder of the last item
    ''' handled.
    ''' </summary>
    Dim ItemLocation As String = GSsrvSysPath & "\[ItemShop]\Items\"
    Dim VoucherFolder As String = GSsrvSysPath & "\[ItemShop]\Items\Vouchers\"
    Dim SpecialItemFolder As String = GSsrvSysPath & "\[ItemShop]\Items\Special\"
    Dim ItemFolder As String = GSsrvSysPath & "\[ItemShop]\Items\"
    ''' <summary>
    ''' Captured once, when the form is constructed. ShowOtherBag replaces it, and the history panel
    ''' and loadItemBagp both read whatever it currently holds.
    ''' </summary>
    Public BagOwner As String = CalteLor.UserIDLbl.Text
    ''' <summary>
    ''' Built by SelectMe from the selected item's numbers. They stay Nothing when the matching
    ''' number is zero, and GoUseItem then leaves their lines out of the used-item summary.
    ''' </summary>
    Dim SpeedupTimerLblDesc As String = Nothing
    Dim PointBoostLblDesc As String = Nothing
    Dim TimeDurationLblDesc As String = Nothing
    Dim LevelRequiredLblDesc As String = Nothing
    Dim RankRequiredLblDesc As String = Nothing
    Dim RewardItemTypeLblDesc As String = "0"
    ''' <summary>
    ''' Chooses the "[Used Item / Pending]" prefix in WriteToHistoryLog. GoUseItem sets it to True
    ''' for the "Items" category, just before it writes that log.
    ''' </summary>
    Dim usedPending As Boolean = False
    ''' <summary>
    ''' Hours, minutes and seconds split out of a timer card's stored seconds in GoUseItem.
    ''' </summary>
    Dim hourTime As Integer = 0
    Dim minuteTime As Integer = 0
    Dim secondsTime As Integer = 0
    ''' <summary>
    ''' Set by CheckReferrer to the IDNUMBER of the member who owns the referral code, or to 0 when
    ''' no member has it. InsertReferralRewards gives nothing while it is 0.
    ''' </summary>
    Dim ReferrerID As Integer = 0

    ''' <summary>
    ''' Order matters here: other windows close first, then the bag and the pending flag load, and
    ''' only after that are the layout and panel positions fixed.
    ''' </summary>
    Private Sub Bag_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CloseAllForms()
        loadItemBagp()
        CheckIfHavePendingItems()
        ' PlerSendrankReqchk alone decides whether the send button shows. The rank itself is
        ' checked again when the button is clicked.
        SendToFriendBtn.Visible = PlerSendrankReqchk
        ItemBagLV1.Height = 538
        AllPendingItemsPn.Width = 394
        ShowPendingLbl.BackColor = Color.FromArgb(75, 0, 0, 0)
        ' For example, a MemberLvl of "3" or higher reveals the all-pending link. A lower value
        ' leaves it hidden, since it is never set visible anywhere else on this form.
        If CDbl(CalteLor.MemberLvl.Text) >= 3 Then
            AllPendingItemsLbl.Visible = True
        End If
        Me.Visible = True
        Me.Opacity = 1
        ' Centres the message panel horizontally and raises it 75 px above the vertical centre.
        ' With a form of 420 x 600 and a panel of 300 x 200, the point is (60, 125).
        MsgPn.Location = New Point(CInt((Me.Width / 2) - (MsgPn.Width / 2)), CInt((Me.Height / 2) - (MsgPn.Height / 2) - 75))
        ' Uses MsgPn's size rather than its own, so the voucher card opens at the same point as
        ' the message panel.
        VoucherEcardPn.Location = New Point(CInt((Me.Width / 2) - (MsgPn.Width / 2)), CInt((Me.Height / 2) - (MsgPn.Height / 2) - 75))
        ' Both panels open over the bag list. Mono stacks the list above them, as they start
        ' hidden, until they are raised.
        MsgPn.BringToFront()
        VoucherEcardPn.BringToFront()
        ' When the daily spin window is open, the bag sits flush against its right edge and is
        ' centred vertically on the screen height.
        If DailySpin.Visible Then
            Me.Location = New Point(DailySpin.Location.X + DailySpin.Width, CInt((screenHeight - Me.Height) / 2))
        End If
    End Sub

    ''' <summary>
    ''' SendTo and PointItemShop stay open while SendTo is visible, so an item can still be sent
    ''' from here. Otherwise both are closed along with the other windows.
    ''' </summary>
    Sub CloseAllForms()
        GameList.Close()
        SetConfig.Close()
        UserSettings.Close()
        If SendTo.Visible = True Then
        Else
            PointItemShop.Close()
        End If
        If SendTo.Visible = True Then
        Else
            SendTo.Close()
        End If
        CalteLor.SettingsPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Switches the bag to another user's ID and reloads the list. Item use and logging still act
    ''' for CalteLor.UserIDLbl.
    ''' </summary>
    Sub ShowOtherBag(ByVal UserID As Integer)
        BagOwner = CStr(UserID)
        loadItemBagp()
    End Sub

    ''' <summary>
    ''' Rebuilds ItemBagLV1 from UserItems for BagOwner. Only rows with ItemAvailability above 0 are
    ''' listed. The list stays hidden while it fills, which avoids repainting row by row.
    ''' </summary>
    Sub loadItemBagp()
        ItemBagLV1.Visible = False
        Try
            ItemBagLV1.Items.Clear()
            db.ConnectItemShop()
            db.CMD_SHOP = New OleDbCommand("select * from UserItems where USERIDNUMBER=? and ItemAvailability>0", db.STRCON_SHOP)
            db.CMD_SHOP.Parameters.AddWithValue("?", CLng(BagOwner))
            db.DR_SHOP = db.CMD_SHOP.ExecuteReader
            While db.DR_SHOP.Read
                ' Column order is a contract: 1 IDNUMBER, 2 ItemProduct, 3 ItemPoints, 4
                ' ItemCategory, 5 ItemAvailability, 6 description, 7 image, 8 and 9 the two codes,
                ' 10 SpeedupTimer, 11 PointBoost, 12 TimeDuration, 13 LevelRequired, 14
                ' RankRequired, 15 RewardItemType and 16 MyReferralCode. SelectMe and SendToPlayer
                ' read them by these indexes. The item text starts as IDNUMBER and is replaced at
                ' the end of the loop.
                Dim itm As ListViewItem = ItemBagLV1.Items.Add(db.DR_SHOP("IDNUMBER"))
                itm.SubItems.Add(db.DR_SHOP("IDNUMBER"))
                itm.SubItems.Add(db.DR_SHOP("ItemProduct"))
                itm.SubItems.Add(db.DR_SHOP("ItemPoints"))
                itm.SubItems.Add(db.DR_SHOP("ItemCategory"))
                itm.SubItems.Add(db.DR_SHOP("ItemAvailability"))
                itm.SubItems.Add(db.DR_SHOP("ItemDecscription"))
                itm.SubItems.Add(db.DR_SHOP("ItemImage"))
                If db.DR_SHOP("ItemCategory") = "Vouchers/E-codes" Then
                    ItemLocation = VoucherFolder
                ElseIf db.DR_SHOP("ItemCategory") = "Special Items" Then
                    ItemLocation = SpecialItemFolder
                Else
                    ItemLocation = ItemFolder
                End If
                ' The image folder depends on the category, so ItemLocation must be set for this
                ' row before the path is built. The fallback preview is looked up in the same
                ' folder. If it is missing too, reading it throws and the Catch below ends the load,
                ' leaving only the rows read so far.
                If My.Computer.FileSystem.FileExists(ItemLocation & db.DR_SHOP("ItemImage")) Then
                    ImageList1.Images.Add(CStr(db.DR_SHOP("ItemProduct")), ImageFromFile(ItemLocation & db.DR_SHOP("ItemImage")))
                Else
                    ImageList1.Images.Add(CStr(db.DR_SHOP("ItemProduct")), ImageFromFile(ItemLocation & "noitempreview.jpg"))
                End If

                ' NULL codes become empty strings, so subitems 8 and 9 always exist. GoUseItem
                ' treats an empty code as "no code".
                If IsDBNull(db.DR_SHOP("EcodeText1")) Then
                    itm.SubItems.Add("")
                Else
                    itm.SubItems.Add(db.DR_SHOP("EcodeText1"))
                End If
                If IsDBNull(db.DR_SHOP("EcodeText2")) Then
                    itm.SubItems.Add("")
                Else
                    itm.SubItems.Add(db.DR_SHOP("EcodeText2"))
                End If

                ' These columns are added without a NULL check. SelectMe later passes them to CDbl
                ' and CInt, so each must hold a number.
                itm.SubItems.Add(db.DR_SHOP("SpeedupTimer"))
                itm.SubItems.Add(db.DR_SHOP("PointBoost"))
                itm.SubItems.Add(db.DR_SHOP("TimeDuration"))
                itm.SubItems.Add(db.DR_SHOP("LevelRequired"))
                itm.SubItems.Add(db.DR_SHOP("RankRequired"))
                itm.SubItems.Add(db.DR_SHOP("RewardItemType"))
                ' For example, a RewardItemType of 2 with 50 ItemPoints shows "<product>
                ' [50pts.]". Ordinary items, which have type 0, show the product name alone.
                Dim RewardTypeNote As String = ""
                If db.DR_SHOP("RewardItemType") > 0 Then
                    RewardTypeNote = " [" & db.DR_SHOP("ItemPoints") & "pts.]"
                End If

                If IsDBNull(db.DR_SHOP("MyReferralCode")) Then
                    itm.SubItems.Add("")
                Else
                    itm.SubItems.Add(db.DR_SHOP("MyReferralCode"))
                End If

                ' The image was stored under the product name above, so the same name is used as
                ' the key to pick it.
                itm.ImageKey = CStr(db.DR_SHOP("ItemProduct"))


                itm.Text = db.DR_SHOP("ItemProduct") & RewardTypeNote
            End While
        Catch ex As Exception
            ' Rows read before an error stay in the list, and the connection is closed below in
            ' either case.
            MsgBox("LoadItemShop: " & ex.Message)
        End Try
        db.CloseItemShopCon()

        ' Scrolls to the last row so the newest item is in view.
        If ItemBagLV1.Items.Count > 0 Then
            ItemBagLV1.Items(ItemBagLV1.Items.Count - 1).EnsureVisible()
        End If
        ItemBagLV1.Visible = True
    End Sub

    Private Sub ItemBagLV1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemBagLV1.Click
        SelectMe()
    End Sub

    ''' <summary>
    ''' Fills the detail fields from the selected row. Every field is cleared first, so nothing
    ''' carries over from the previous selection. The code that follows reads SelectedItems(0) and
    ''' therefore needs a row to be selected.
    ''' </summary>
    Sub SelectMe()
        RewardItemTypeLbl.Text = "0"
        RewardItemTypeLblDesc = ""
        MyReferralCodeLbl.Text = ""


        ItemIDLbl.Text = Nothing
        ItemProductTx.Text = Nothing
        ItemPointsTx.Text = Nothing
        ItemCategoryTx.Text = Nothing
        ItemAvailabilityTx.Text = Nothing
        ItemDescLbl.Text = Nothing
        ItemImageTx.Text = Nothing
        EcodeText1Tx.Text = Nothing
        EcodeText2Tx.Text = Nothing

        'PLAIN TEXT ITEMS INF
        SpeedupTimerLbl.Text = Nothing
        PointBoostLbl.Text = Nothing
        TimeDurationLbl.Text = Nothing
        LevelRequiredLbl.Text = Nothing
        RankRequiredLbl.Text = Nothing
        RewardItemTypeLbl.Text = Nothing
        MyReferralCodeLbl.Text = Nothing

        'DESCRIPTION ITEM BOX
        SpeedupTimerLblDesc = Nothing
        PointBoostLblDesc = Nothing
        TimeDurationLblDesc = Nothing
        LevelRequiredLblDesc = Nothing
        RankRequiredLblDesc = Nothing
        RewardItemTypeLblDesc = Nothing

        RewardItemTypeLblDesc = Nothing
        RewardItemTypeLblDesc = Nothing
        RewardItemTypeLbl.Text = "0"
        RewardItemTypeLblDesc = ""
        MyReferralCodeLbl.Text = ""

        ' Subitem indexes follow the column order set in loadItemBagp.
        ItemIDLbl.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(1).Text
        ItemProductTx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(2).Text
        ItemPointsTx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(3).Text
        ItemCategoryTx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(4).Text
        ItemAvailabilityTx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(5).Text
        ItemDescLbl.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(6).Text
        ItemImageTx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(7).Text

        ' Same category-to-folder rule as loadItemBagp. The one image is then shared by the detail
        ' panel, the message panel and the voucher card.
        If ItemCategoryTx.Text = "Vouchers/E-codes" Then
            ItemLocation = VoucherFolder
        ElseIf ItemCategoryTx.Text = "Special Items" Then
            ItemLocation = SpecialItemFolder
        Else
            ItemLocation = ItemFolder
        End If
        If My.Computer.FileSystem.FileExists(ItemLocation & ItemImageTx.Text) Then
            ItemImagePn.BackgroundImage = ImageFromFile(ItemLocation & ItemImageTx.Text)
            MsgPnPic.BackgroundImage = ItemImagePn.BackgroundImage
            ECardPn.BackgroundImage = ItemImagePn.BackgroundImage
        Else
            ItemImagePn.BackgroundImage = ImageFromFile(ItemLocation & "noitempreview.jpg")
            MsgPnPic.BackgroundImage = ItemImagePn.BackgroundImage
            ECardPn.BackgroundImage = ItemImagePn.BackgroundImage
        End If
        EcodeText1Tx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(8).Text
        EcodeText2Tx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(9).Text

        'PLAIN TEXT ITEMS INF
        SpeedupTimerLbl.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(10).Text
        PointBoostLbl.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(11).Text
        TimeDurationLbl.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(12).Text
        LevelRequiredLbl.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(13).Text
        RankRequiredLbl.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(14).Text
        RewardItemTypeLbl.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(15).Text
        MyReferralCodeLbl.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(16).Text

        'DESCRIPTION ITEM BOX

        If CDbl(ItemBagLV1.SelectedItems.Item(0).SubItems(10).Text) > 0 Then 'SpeedupTimerLblDesc
            If CDbl(ItemBagLV1.SelectedItems.Item(0).SubItems(10).Text) > 1 Then
                SpeedupTimerLblDesc = ItemBagLV1.SelectedItems.Item(0).SubItems(10).Text & "x - SpeedBoost"
            End If

        End If
        If CDbl(ItemBagLV1.SelectedItems.Item(0).SubItems(11).Text) > 0 Then
            PointBoostLblDesc = ItemBagLV1.SelectedItems.Item(0).SubItems(11).Text & "x - PointBoost"
        End If
        ' TimeDuration is taken as minutes here, and GoUseItem multiplies it by 60 to get seconds.
        ' For example, 30 reads "Time Limit: 30mins."
        If CDbl(ItemBagLV1.SelectedItems.Item(0).SubItems(12).Text) > 0 Then
            TimeDurationLblDesc = "Time Limit: " & ItemBagLV1.SelectedItems.Item(0).SubItems(12).Text & "mins."
        End If
        If CDbl(ItemBagLV1.SelectedItems.Item(0).SubItems(13).Text) > 0 Then
            LevelRequiredLblDesc = "Req.: Lv." & ItemBagLV1.SelectedItems.Item(0).SubItems(13).Text & "+"
        End If
        If CDbl(ItemBagLV1.SelectedItems.Item(0).SubItems(14).Text) > 0 Then
            RankRequiredLblDesc = "Req. Rnk: " & Rank(CInt(ItemBagLV1.SelectedItems.Item(0).SubItems(14).Text))
        End If
        ' RewardItemType 1, 2 and 3 get the inborn, referral and daily spin texts. Any other value
        ' above 0 leaves the description empty.
        If CDbl(ItemBagLV1.SelectedItems.Item(0).SubItems(15).Text) > 0 Then
            If CDbl(ItemBagLV1.SelectedItems.Item(0).SubItems(15).Text) = 1 Then
                RewardItemTypeLblDesc = "Inborn Reward : " & ItemPointsTx.Text & "pts."
            ElseIf CDbl(ItemBagLV1.SelectedItems.Item(0).SubItems(15).Text) = 2 Then
                RewardItemTypeLblDesc = "Referral Reward : " & ItemPointsTx.Text & "pts."
            ElseIf CDbl(ItemBagLV1.SelectedItems.Item(0).SubItems(15).Text) = 3 Then
                RewardItemTypeLblDesc = "Daily Spin Reward : " & ItemPointsTx.Text & "pts."
            End If

        End If

        ' Enables ItemImagePn so that clicking it uses the item, through the double-click handler.
        ItemImagePn.Enabled = True
        Label5.Text = ItemProductTx.Text
        Label6.Text = ItemDescLbl.Text
        Label7.Text = SpeedupTimerLblDesc
        Label8.Text = PointBoostLblDesc
        Label9.Text = TimeDurationLblDesc
        ' Label10 and Label11 form the required-level line of the message panel. Label11 is placed
        ' right after Label10, 5 px to the left and 5 px up, so the two read as one line.
        Label10.Text = "Required Level:  Lv."
        Label11.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(13).Text & " +"
        Label11.Location = New Point(Label10.Location.X + Label10.Width - 5, Label10.Location.Y - 5)
        Label13.Text = "Required Rank: "
        ' Rank gives the text for the required rank number. UseThisItem shows it only when the
        ' rank check fails.
        Label12.Text = Rank(CInt(ItemBagLV1.SelectedItems.Item(0).SubItems(14).Text))
        Label12.Location = New Point(Label13.Location.X + Label13.Width - 5, Label13.Location.Y - 5)


        ' Composes the full card: name, rule, description, rule, each boost line, requirements,
        ' rule and reward note. Empty descriptions still add their line break, which leaves blank
        ' lines.
        ItemDescLbl.Text = ItemProductTx.Text & vbNewLine & "────────────────────" & vbNewLine & ItemBagLV1.SelectedItems.Item(0).SubItems(6).Text & vbNewLine & "────────────────────" & vbNewLine & SpeedupTimerLblDesc & vbNewLine & PointBoostLblDesc & vbNewLine & TimeDurationLblDesc & vbNewLine & LevelRequiredLblDesc _
            & vbNewLine & RankRequiredLblDesc & vbNewLine & "────────────────────" & RewardItemTypeLblDesc

    End Sub

    ''' <summary>
    ''' A double-click on the list and a click on the item picture both lead to the same use flow.
    ''' </summary>
    Private Sub ItemBagLV1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemBagLV1.DoubleClick, ItemImagePn.Click
        UseThisItem()
    End Sub

    ''' <summary>
    ''' Prepends the newest entry to the stored log, so the text reads newest first, and adds a row
    ''' to ALLHISTORYLOGS. It logs for CalteLor.UserIDLbl, not for BagOwner.
    ''' </summary>
    Sub WriteToHistoryLog()
        ' Prefix for the ALLHISTORYLOGS entry. The user's own stored log always says "Used Item".
        Dim pendingnote As String = "[Used Item] : "
        If usedPending = True Then
            pendingnote = "[Used Item / Pending] : "
        ElseIf usedPending = False Then
            pendingnote = "[Used Item] : "
        End If
        ' Reads the stored log before the update, because the new text is the new entry followed
        ' by the whole old log.
        db.Connectdbase()
        db.CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE IDNUMBER=?", db.STRCON)
        db.CMD.Parameters.AddWithValue("?", CLng(CalteLor.UserIDLbl.Text))
        db.DR = db.CMD.ExecuteReader
        db.DR.Read()
        HistoryLogs.Text = Environment.NewLine & "──────────────────────────" & Environment.NewLine & System.DateTime.Now & vbNewLine & "Used Item: " & ItemProductTx.Text & vbNewLine & "════════════════════════════════" & Environment.NewLine & db.DR.Item("HistoryLogs")
        db.ConnectionClose()
        db.Connectdbase()
        db.CMD = New OleDbCommand("UPDATE TBLLOGIN SET HistoryLogs=? WHERE IDNUMBER=?", db.STRCON)
        db.CMD.Parameters.AddWithValue("?", HistoryLogs.Text)
        db.CMD.Parameters.AddWithValue("?", CLng(CalteLor.UserIDLbl.Text))
        db.CMD.ExecuteReader()
        db.ConnectionClose()

        ' Writes a second, shared record of the same use. Unlike TBLLOGIN.HistoryLogs, it gets one
        ' row per event.
        db.ConnectItemShop()
        db.CMD_SHOP = New OleDbCommand("INSERT INTO ALLHISTORYLOGS (IDNUMBER,USER_NAME,ItemProduct,ItemPoints,DATETIMELOG)VALUES(?,?,?,?,?)", db.STRCON_SHOP)
        db.CMD_SHOP.Parameters.AddWithValue("?", CLng(CalteLor.UserIDLbl.Text))
        db.CMD_SHOP.Parameters.AddWithValue("?", "[" & compname & "] " & CalteLor.nameLbl.Text)
        db.CMD_SHOP.Parameters.AddWithValue("?", pendingnote & ItemProductTx.Text)
        db.CMD_SHOP.Parameters.AddWithValue("?", CDbl(ItemPointsTx.Text))
        db.CMD_SHOP.Parameters.AddWithValue("?", CStr(System.DateTime.Now))
        db.DR_SHOP = db.CMD_SHOP.ExecuteReader
        db.CloseItemShopCon()
    End Sub

    ''' <summary>
    ''' Entry point of the use flow. The method only decides what the message panel shows: a failed
    ''' requirement, the merge limit, or a "USE" confirmation. The item is consumed only when OKbtn
    ''' is pressed while its text is "USE".
    ''' </summary>
    Sub UseThisItem()

        ' An empty ItemIDLbl means no item is selected, for example right after an item was used.
        ' Nothing happens then.
        If ItemIDLbl.Text <> "" Then
            clicksound()
            ' The picture is disabled and all requirement labels hidden first, so only the labels
            ' for the checks that fail below are shown.
            ItemImagePn.Enabled = False
            Label10.Visible = False
            Label11.Visible = False
            Label12.Visible = False
            Label13.Visible = False

            ' Level and rank are checked one after another, so both failures can show at once.
            ' Each failure locks the list until OK is pressed.
            If LevelRequiredLbl.Text > MyLevel Then
                OKbtn.Text = "OK"
                Label10.Visible = True
                Label11.Visible = True
                ItemBagLV1.Enabled = False
                MsgPn.Visible = True
            End If

            If RankRequiredLbl.Text > RankNumber Then
                OKbtn.Text = "OK"
                Label12.Visible = True
                Label13.Visible = True
                ItemBagLV1.Enabled = False
                MsgPn.Visible = True
            End If

            ' Proceeds only when neither requirement fails. Both empty branches exist just to skip
            ' the Else.
            If LevelRequiredLbl.Text > MyLevel Then
            ElseIf RankRequiredLbl.Text > RankNumber Then
            Else
                ' Timed boost cards count toward a merge limit. For example, with
                ' MaxBoostItemMerge 3 and BoostItemMerge 3 the card is refused. At 2 the
                ' confirmation shows "[ 2 / 3 ]".
                If CDbl(TimeDurationLbl.Text) > 0 Then
                    If MaxBoostItemMerge <= BoostItemMerge Then
                        OKbtn.Text = "OK"
                        Label6.Text = "Your current Level right now can only merge " & vbNewLine & CStr(MaxBoostItemMerge) & "  Boost Cards."
                        ItemBagLV1.Enabled = False
                        MsgPn.Visible = True
                        Exit Sub
                    End If
                End If

                If CDbl(TimeDurationLbl.Text) > 0 Then
                    Label6.Text = "Are you sure you want to use this item? . . ." & vbNewLine & vbNewLine & "Item Merge Count: " & vbNewLine & " [ " & CStr(BoostItemMerge) & "  /  " & CStr(MaxBoostItemMerge) & "  ]"
                Else
                    Label6.Text = "Are you sure you want to use this item? . . ."
                End If
                ' OKbtn_Click checks for this exact text to decide whether to call GoUseItem.
                OKbtn.Text = "USE"
                CancelBtn.Visible = True
                ItemBagLV1.Enabled = False
                MsgPn.Visible = True
            End If

        End If


    End Sub

    ''' <summary>
    ''' Called by both OK and Cancel. It clears the detail fields but keeps ItemIDLbl, which
    ''' GoUseItem has already cleared after a use.
    ''' </summary>
    Sub ClearItemInf()
        ItemBagLV1.Refresh()
        ' Not disposed: MsgPnPic and ECardPn share the image (SelectMe), and the voucher card
        ' still shows it.
        ItemImagePn.BackgroundImage = Nothing
        ItemProductTx.Text = Nothing
        ItemDescLbl.Text = Nothing
        ItemImageTx.Text = Nothing
        ItemCategoryTx.Text = Nothing
        EcodeText1Tx.Text = Nothing
        EcodeText2Tx.Text = Nothing
        ItemPointsTx.Text = Nothing
        ItemAvailabilityTx.Text = Nothing
        db.CloseItemShopCon()
    End Sub

    ''' <summary>
    ''' Consumes the selected item. The steps run in this order: delete the row, show codes, store
    ''' timer-card time, write logs, remove the row from the list, then apply rewards and boosts.
    ''' The later steps read the text boxes filled by SelectMe, so they must not be cleared before
    ''' this runs.
    ''' </summary>
    Sub GoUseItem()
        ' The row is deleted by its own IDNUMBER, the value in subitem 1, before any log is
        ' written.
        db.ConnectItemShop()
        db.CMD_SHOP = New OleDbCommand("DELETE FROM UserItems WHERE IDNUMBER=?", db.STRCON_SHOP)
        db.CMD_SHOP.Parameters.AddWithValue("?", CLng(ItemIDLbl.Text))
        db.CMD_SHOP.ExecuteReader()
        db.CloseItemShopCon()
        VouchEcodeText1Tx.Text = EcodeText1Tx.Text
        VouchEcodeText2Tx.Text = EcodeText2Tx.Text
        Dim EcodeText1TxtextBoxText As String = vbNewLine & "Code: " & EcodeText1Tx.Text
        Dim EcodeText2TxtextBoxText As String = vbNewLine & "Pass: " & EcodeText2Tx.Text

        ' The voucher card opens when at least one code is present. Each code box and its copy
        ' button appear only when that code is non-empty.
        If EcodeText1Tx.Text = Nothing And EcodeText2Tx.Text = Nothing Then
        Else
            VoucherEcardPn.Visible = True
        End If

        ' An empty code also drops its "Code:" or "Pass:" line from the summary built below.
        If EcodeText1Tx.Text = Nothing Then
            EcodeText1TxtextBoxText = Nothing
        Else
            VouchEcodeText1Tx.Visible = True
            Copy1btn.Visible = True
        End If

        If EcodeText2Tx.Text = Nothing Then
            EcodeText2TxtextBoxText = Nothing
        Else
            VouchEcodeText2Tx.Visible = True
            Copy2btn.Visible = True
        End If
        ' A timer card stores minutes in its second code. For example, "90" gives 5400 seconds,
        ' which is 1 hour, 30 minutes and 0 seconds.
        If EcodeText1Tx.Text = "GS-Timer Card" Then
            Dim storingEcode As Integer = CInt(CDbl(EcodeText2Tx.Text) * 60)
            EcodeText1Tx.Visible = False
            EcodeText2Tx.Visible = False
            VouchEcodeText1Tx.Visible = False
            VouchEcodeText2Tx.Visible = False
            Copy1btn.Visible = False
            Copy2btn.Visible = False
            Label14.Visible = True
            hourTime = storingEcode \ 3600
            minuteTime = (storingEcode Mod 3600) \ 60
            secondsTime = storingEcode Mod 60

            ' The custom formats print the number followed by literal text. For 5400 seconds this
            ' is "1hour(s) " and "30mins". A zero part becomes empty, so 45 minutes shows only
            ' "45mins".
            Dim strHOUR As String = System.String.Format("{0:0}hour(s) ", hourTime)
            Dim strMIN As String = System.String.Format("{0:0mins}", minuteTime)

            If hourTime = 0 Then
                strHOUR = ""
            End If
            If minuteTime = 0 Then
                strMIN = ""
            End If
            Label14.Text = strHOUR & strMIN

            ' For a timer card, the summary shows the card name and the readable duration instead
            ' of the raw code lines.
            EcodeText1TxtextBoxText = vbNewLine & EcodeText1Tx.Text
            EcodeText2TxtextBoxText = vbNewLine & Label14.Text
            ' Adds the card's seconds to the STOREDTIME read from timerlogs row ID 1, then writes
            ' the total and sets ACTIVE. CStr(True) puts the literal True into the SQL text.
            Try
                db.ConnectClientServer()
                db.CMD_CleintServer = New OleDbCommand("SELECT * FROM timerlogs WHERE ID=1", db.STRCON_CleintServer)
                db.DR_CleintServer = db.CMD_CleintServer.ExecuteReader
                If db.DR_CleintServer.Read Then
                    storingEcode = storingEcode + db.DR_CleintServer.Item("STOREDTIME")
                End If
                db.CMD_CleintServer = New OleDbCommand("UPDATE timerlogs SET STOREDTIME=" & storingEcode & ",ACTIVE=" & CStr(True) & "", db.STRCON_CleintServer)
                db.DR_CleintServer = db.CMD_CleintServer.ExecuteReader
                db.ConnectClientServerClose()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                db.ConnectClientServerClose()
            End Try

        Else
            Label14.Visible = False
        End If


        ' Each boost description gets a trailing line break only when it is present, so missing
        ' boosts add no empty line.
        PopupSound()
        Dim SpeedupTimerLblText As String
        Dim PointBoostLblText As String
        Dim TimeDurationLblText As String
        SpeedupTimerLblText = SpeedupTimerLblDesc & vbNewLine
        PointBoostLblText = PointBoostLblDesc & vbNewLine
        TimeDurationLblText = TimeDurationLblDesc & vbNewLine
        If SpeedupTimerLblDesc = Nothing Then
            SpeedupTimerLblText = Nothing
        End If
        If PointBoostLblDesc = Nothing Then
            PointBoostLblText = Nothing
        End If
        If TimeDurationLblDesc = Nothing Then
            TimeDurationLblText = Nothing
        End If
        ' ItemProductTx now holds the full summary: product name, codes or timer text, boosts and
        ' requirements. Every log written below records this text, not the bare name.
        ItemProductTx.Text = ItemProductTx.Text & EcodeText1TxtextBoxText & EcodeText2TxtextBoxText & vbNewLine & SpeedupTimerLblText & PointBoostLblText & TimeDurationLblText & vbNewLine & LevelRequiredLblDesc & vbNewLine & RankRequiredLblDesc
        HistoryLogs.Text = ""
        'SUCCESSFUL TRANSACTION
        '----------------------------------------------------------------------------------------
        If ItemCategoryTx.Text = "Vouchers/E-codes" Then
            ' Vouchers and special items count as finished at once and go to TransSuccessLogs.
            ' Categories other than the three checked here write no transaction or history entry.
            db.ConnectItemShop()
            db.CMD_SHOP = New OleDbCommand("INSERT INTO TransSuccessLogs (IDNUMBER,USER_NAME,ItemProduct,ItemPoints,DATETIMELOG)VALUES(?,?,?,?,?)", db.STRCON_SHOP)
            db.CMD_SHOP.Parameters.AddWithValue("?", CLng(CalteLor.UserIDLbl.Text))
            db.CMD_SHOP.Parameters.AddWithValue("?", "[" & compname & "] " & CalteLor.nameLbl.Text)
            db.CMD_SHOP.Parameters.AddWithValue("?", ItemProductTx.Text)
            db.CMD_SHOP.Parameters.AddWithValue("?", CDbl(ItemPointsTx.Text))
            db.CMD_SHOP.Parameters.AddWithValue("?", strDATETIMELOG)
            db.DR_SHOP = db.CMD_SHOP.ExecuteReader
            db.CloseItemShopCon()
            WriteToHistoryLog()
        ElseIf ItemCategoryTx.Text = "Special Items" Then
            db.ConnectItemShop()
            db.CMD_SHOP = New OleDbCommand("INSERT INTO TransSuccessLogs (IDNUMBER,USER_NAME,ItemProduct,ItemPoints,DATETIMELOG)VALUES(?,?,?,?,?)", db.STRCON_SHOP)
            db.CMD_SHOP.Parameters.AddWithValue("?", CLng(CalteLor.UserIDLbl.Text))
            db.CMD_SHOP.Parameters.AddWithValue("?", "[" & compname & "] " & CalteLor.nameLbl.Text)
            db.CMD_SHOP.Parameters.AddWithValue("?", ItemProductTx.Text)
            db.CMD_SHOP.Parameters.AddWithValue("?", CDbl(ItemPointsTx.Text))
            db.CMD_SHOP.Parameters.AddWithValue("?", strDATETIMELOG)
            db.DR_SHOP = db.CMD_SHOP.ExecuteReader
            db.CloseItemShopCon()
            WriteToHistoryLog()
        ElseIf ItemCategoryTx.Text = "Items" Then
            'PENDING ITEM
            db.ConnectItemShop()
            ' Plain "Items" go to TransPendingLogs so that a member can accept them later, and the
            ' pending link is shown.
            db.CMD_SHOP = New OleDbCommand("INSERT INTO TransPendingLogs (IDNUMBER,USER_NAME,ItemProduct,ItemPoints,DATETIMELOG)VALUES(?,?,?,?,?)", db.STRCON_SHOP)
            db.CMD_SHOP.Parameters.AddWithValue("?", CLng(CalteLor.UserIDLbl.Text))
            db.CMD_SHOP.Parameters.AddWithValue("?", "[" & compname & "] " & CalteLor.nameLbl.Text)
            db.CMD_SHOP.Parameters.AddWithValue("?", ItemProductTx.Text)
            db.CMD_SHOP.Parameters.AddWithValue("?", CDbl(ItemPointsTx.Text))
            db.CMD_SHOP.Parameters.AddWithValue("?", strDATETIMELOG)
            db.DR_SHOP = db.CMD_SHOP.ExecuteReader
            db.CloseItemShopCon()
            usedPending = True
            WriteToHistoryLog()
            ShowPendingLbl.Visible = True
        End If

        ' Removes only the list row. The database row was already deleted at the start of this
        ' method.
        ItemBagLV1.Items.Remove(ItemBagLV1.SelectedItems(0))
        ' Nothing is selected now, so sending asks for an item again.
        ItemIDLbl.Text = Nothing
        ' NotifMsg is closed and reset before MSGBoxNotif shows the reward. Types 1 to 3 each add
        ' ItemPoints to MyPoints and save the total at once.
        If CDbl(RewardItemTypeLbl.Text) > 0 Then
            NotifMsg.Close()
            NotifMsg.TimerLbl.Text = "100"
            NotifMsg.NotifTitleLbl.Text = Nothing
            NotifMsg.MSGLbl.Visible = True
            NotifMsg.OKBtn.Visible = True
            NotifMsg.BackColor = Color.MintCream
            NotifMsg.TransparencyKey = Color.MintCream
            NotifMsg.BackgroundImage = System.Drawing.Image.FromFile(SelectedTheme & "xPanel.png")
            If CDbl(RewardItemTypeLbl.Text) = 1 Then 'Inborn Rewards
                MSGBoxNotif("You got " & ItemPointsTx.Text & "pts. Reward!", "CHEST REWARD")
                MyPoints = MyPoints + CDbl(ItemPointsTx.Text)
                SaveMyPoints()
            End If
            If CDbl(RewardItemTypeLbl.Text) = 2 Then 'Referal Rewards
                MSGBoxNotif("You got " & ItemPointsTx.Text & "pts. Reward!", "REFERAL POINTS!")
                MyPoints = MyPoints + CDbl(ItemPointsTx.Text)
                SaveMyPoints()
                InsertReferralRewards()
            End If
            ' A daily spin reward of 0 points is consumed without a message and without a save.
            If CDbl(RewardItemTypeLbl.Text) = 3 Then    'Daily spin rewards
                If CDbl(ItemPointsTx.Text) = 0 Then
                Else
                    MSGBoxNotif("You got " & ItemPointsTx.Text & "pts. from Spin Rewards!", "Daily Spin Rewards")
                    MyPoints = MyPoints + CDbl(ItemPointsTx.Text)
                    SaveMyPoints()
                End If
            End If
        End If
        ' Same threshold as SelectMe: a SpeedupTimer of 1 adds nothing.
        If CDbl(SpeedupTimerLbl.Text) > 1 Then
            SpeedupTimerItem = CInt(SpeedupTimerItem + CDbl(SpeedupTimerLbl.Text))
        End If
        ' Boosts stack. For example, PointsPerComplete 1 and two cards of 1x give PointBoostItem
        ' 2, and the tooltip reads "(2pts.)". A product of 1 or less uses "pt.".
        If CDbl(PointBoostLbl.Text) > 0 Then
            PointBoostItem = CInt(PointBoostItem + CDbl(PointBoostLbl.Text))
            Dim zero1 As String = "pts."
            If PointsPerComplete * PointBoostItem <= 1 Then
                zero1 = "pt."
            End If
            Dim RankPointsMsg As String
            ' With rank points on, the tooltip adds RankPts, shown to three decimals, and prints
            ' the sum of boosted points and rank points.
            If RankPointsEnabled = True Then
                RankPointsMsg = vbNewLine & "(" & CStr(PointsPerComplete * PointBoostItem) & zero1 & ") + [RankPoints: " & RankPts.ToString("N3") & "pts.] = Total: " & CStr(PointsPerComplete * PointBoostItem + RankPts) & "pts."
            Else
                RankPointsMsg = ""
            End If
            Dim PointsDescMSG As String = "[Given Points: " & PointsPerComplete & zero1 & "] + [x" & PointBoostItem & " PointBoost] = " & "(" & CStr(PointsPerComplete * PointBoostItem) & zero1 & ")" & RankPointsMsg

            CalteLor.ToolTip1.SetToolTip(CalteLor.PointsPerCompleteLbl, PointsDescMSG)
        End If
        ' A level requirement replaces LevelRequiredItem instead of adding to it.
        If CDbl(LevelRequiredLbl.Text) > 0 Then
            LevelRequiredItem = CInt(LevelRequiredLbl.Text)
        End If
        ' The card's minutes are added as seconds. Storage is capped: 2400 stored plus 30 minutes
        ' (1800) gives 4200, which is at least 3610, so the value becomes 3609 and
        ' CalteLor.ItemBoostTimer is reset to 0.
        If CDbl(TimeDurationLbl.Text) > 0 Then
            CalteLor.TimeDisplayLbl.Visible = True
            TimeDurationItem = CInt(TimeDurationItem + (CDbl(TimeDurationLbl.Text) * 60))
            If TimeDurationItem >= 3610 Then
                TimeDurationItem = 3609
                CalteLor.ItemBoostTimer = 0
            End If
            ' Counts the card toward the merge limit that UseThisItem checks.
            BoostItemMerge = BoostItemMerge + 1
            BoostItemEnabled = True
        End If
    End Sub

    ''' <summary>
    ''' Writes the in-memory MyPoints to ACCOUNTS, matched by the name in CalteLor.nameLbl. The
    ''' close runs on both the success and the error path.
    ''' </summary>
    Sub SaveMyPoints()
        Try
            db.ConnectAccounts()
            db.CMD_ACCT = New OleDbCommand("UPDATE ACCOUNTS SET MyPoints=? WHERE USER_NAME=?", db.STRCON_ACCT)
            db.CMD_ACCT.Parameters.AddWithValue("?", MyPoints)
            db.CMD_ACCT.Parameters.AddWithValue("?", CalteLor.nameLbl.Text)
            db.CMD_ACCT.ExecuteReader()
            db.ConnectAccountsClose()
        Catch ex As Exception
            MsgBox("Point System: " & ex.Message)
        Finally
            db.ConnectAccountsClose()
        End Try
    End Sub

    ''' <summary>
    ''' Finds the member whose code matches the used item's MyReferralCode, which SelectMe copied
    ''' from subitem 16.
    ''' </summary>
    Sub CheckReferrer()
        db.Connectdbase()
        db.CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE MyReferralCode=?", db.STRCON)
        db.CMD.Parameters.AddWithValue("?", MyReferralCodeLbl.Text)
        db.DR = db.CMD.ExecuteReader
        If db.DR.Read Then
            ReferrerID = db.DR.Item("IDNUMBER")
            Dim NumberOfRefersStr As Integer
            ' A NULL count counts as 0. For example, 4 stored referrals become 5 and NULL becomes
            ' 1.
            If IsDBNull(db.DR.Item("NumberOfRefers")) = True Then
                NumberOfRefersStr = 1
            Else
                NumberOfRefersStr = db.DR.Item("NumberOfRefers") + 1
            End If
            ' The count is not raised when the current user is the code's owner.
            If CDbl(CalteLor.UserIDLbl.Text) = ReferrerID Then
            Else
                db.CMD = New OleDbCommand("UPDATE TBLLOGIN SET NumberOfRefers=? WHERE MyReferralCode=?", db.STRCON)
                db.CMD.Parameters.AddWithValue("?", NumberOfRefersStr)
                db.CMD.Parameters.AddWithValue("?", MyReferralCodeLbl.Text)
                db.DR = db.CMD.ExecuteReader
            End If
        Else
            ' ReferrerID 0 makes InsertReferralRewards give nothing.
            ReferrerID = 0
            MsgBox("Wrong Referral Code!")
            ReferralTx.Text = Nothing
            Exit Sub
        End If
        db.ConnectionClose()
    End Sub

    ''' <summary>
    ''' Copies the referral reward rows into that member's bag as Special Items with availability 1.
    ''' It then adds the entry to their history log and to ALLHISTORYLOGS. Nothing is given when the
    ''' current user is that member, or when no member has the code.
    ''' </summary>
    Sub InsertReferralRewards()
        ' Must run first, because it sets ReferrerID, which everything below depends on.
        CheckReferrer()
        Dim RewardItemInt As Integer = 0, RewardItemStr As String = "", RewardPointsInt As Integer, RewardDecscriptionStr As String = "", RewardImageStr As String = "", LevelRequiredInt As Integer, RankRequiredInt As Integer, REWARDITEMTYPEInt As Integer, ITEMIDNUMBERInt As Integer
        Try
            If ReferrerID <> 0 AndAlso CDbl(CalteLor.UserIDLbl.Text) <> ReferrerID Then
                db.ConnectItemShop()
                ' First pass only counts the matching reward rows. The second pass then inserts
                ' one bag item per counted row, so 2 reward rows give the referrer 2 new items.
                db.CMD_SHOP = New OleDbCommand("select * from RewardItems WHERE RewardItemType=2 AND ITEMIDNUMBER=2048", db.STRCON_SHOP)
                db.DR_SHOP = db.CMD_SHOP.ExecuteReader
                While db.DR_SHOP.Read
                    RewardItemInt = RewardItemInt + 1
                End While
                db.CMD_SHOP = New OleDbCommand("select * from RewardItems WHERE RewardItemType=2 AND ITEMIDNUMBER=2048", db.STRCON_SHOP)
                db.DR_SHOP = db.CMD_SHOP.ExecuteReader
                While RewardItemInt > 0
                    If db.DR_SHOP.Read Then
                        Dim RewardIDInt As Integer = CInt(db.DR_SHOP.Item("RewardID"))
                        RewardItemStr = CStr(db.DR_SHOP.Item("ItemReward"))
                        RewardPointsInt = CInt(db.DR_SHOP.Item("RewardPoints"))
                        RewardDecscriptionStr = CStr(db.DR_SHOP.Item("RewardDecscription"))
                        RewardImageStr = CStr(db.DR_SHOP.Item("RewardImage"))
                        LevelRequiredInt = CInt(db.DR_SHOP.Item("LevelRequired"))
                        RankRequiredInt = CInt(db.DR_SHOP.Item("RankRequired"))
                        REWARDITEMTYPEInt = CInt(db.DR_SHOP.Item("RewardItemType"))
                        ITEMIDNUMBERInt = CInt(db.DR_SHOP.Item("ITEMIDNUMBER"))
                    End If
                    ' Each reward becomes a UserItems row owned by ReferrerID. It keeps the
                    ' referral code, has category 'Special Items' and availability 1, so
                    ' loadItemBagp lists it in that member's bag.
                    db.CMD_SHOP = New OleDbCommand("INSERT INTO UserItems (ItemProduct, ItemPoints, ItemCategory, ItemAvailability, ItemDecscription, ItemImage,  LevelRequired,  RankRequired, RewardItemType, ITEMIDNUMBER, MyReferralCode, USERIDNUMBER) VALUES (?, ?, 'Special Items', 1, ?, ?, ?, ?, ?, ?, ?, ?)", db.STRCON_SHOP)
                    db.CMD_SHOP.Parameters.AddWithValue("?", RewardItemStr)
                    db.CMD_SHOP.Parameters.AddWithValue("?", RewardPointsInt)
                    db.CMD_SHOP.Parameters.AddWithValue("?", RewardDecscriptionStr)
                    db.CMD_SHOP.Parameters.AddWithValue("?", RewardImageStr)
                    db.CMD_SHOP.Parameters.AddWithValue("?", LevelRequiredInt)
                    db.CMD_SHOP.Parameters.AddWithValue("?", RankRequiredInt)
                    db.CMD_SHOP.Parameters.AddWithValue("?", REWARDITEMTYPEInt)
                    db.CMD_SHOP.Parameters.AddWithValue("?", ITEMIDNUMBERInt)
                    db.CMD_SHOP.Parameters.AddWithValue("?", MyReferralCodeLbl.Text)
                    db.CMD_SHOP.Parameters.AddWithValue("?", ReferrerID)
                    db.CMD_SHOP.ExecuteReader()
                    RewardItemInt = RewardItemInt - 1
                End While
                db.CloseItemShopCon()
                db.Connectdbase()
                Dim extendHistoryLogs As String = ""
                db.CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE IDNUMBER=?", db.STRCON)
                db.CMD.Parameters.AddWithValue("?", ReferrerID)
                db.DR = db.CMD.ExecuteReader
                db.DR.Read()
                Dim ReferrerName As String = db.DR.Item("USER_NAME")
                ' Prepends the received-item entry to the referrer's stored log, the same
                ' newest-first layout WriteToHistoryLog uses. The entry names the last reward
                ' read.
                extendHistoryLogs = Environment.NewLine & "──────────────────────────" & Environment.NewLine & "Received Item: " & RewardItemStr & vbNewLine & "Bonus Points: " & CStr(RewardPointsInt) & vbNewLine & "Date Received: " & strDATETIMELOG & Environment.NewLine & "──────────────────────────" & Environment.NewLine & db.DR.Item("HistoryLogs")
                db.CMD = New OleDbCommand("UPDATE TBLLOGIN SET HistoryLogs=? WHERE IDNUMBER=?", db.STRCON)
                db.CMD.Parameters.AddWithValue("?", extendHistoryLogs)
                db.CMD.Parameters.AddWithValue("?", ReferrerID)
                db.CMD.ExecuteReader()
                db.ConnectionClose()

                db.ConnectItemShop()
                db.CMD_SHOP = New OleDbCommand("INSERT INTO ALLHISTORYLOGS (IDNUMBER,USER_NAME,ItemProduct,ItemPoints,DATETIMELOG)VALUES(?,?,?,?,?)", db.STRCON_SHOP)
                db.CMD_SHOP.Parameters.AddWithValue("?", ReferrerID)
                db.CMD_SHOP.Parameters.AddWithValue("?", "[" & compname & "] " & ReferrerName)
                db.CMD_SHOP.Parameters.AddWithValue("?", "[Referral Bonus Card Recieved] : " & RewardItemStr)
                db.CMD_SHOP.Parameters.AddWithValue("?", RewardPointsInt)
                db.CMD_SHOP.Parameters.AddWithValue("?", CStr(System.DateTime.Now))
                db.DR_SHOP = db.CMD_SHOP.ExecuteReader
                db.CloseItemShopCon()
            End If
            ' Runs whether or not a reward was given.
            NotifMsg.TimerLbl.Text = "100"
        Catch ex As Exception
            MsgBox("Add Reward: " & ex.Message)
        Finally
            db.CloseItemShopCon()
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the history panel. It is placed against the list's right edge and top, and shows the
    ''' stored log of BagOwner.
    ''' </summary>
    Private Sub ItemBagPn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemBagPn.Click
        UserLogPn.Location = New Point(ItemBagLV1.Location.X + ItemBagLV1.Width - UserLogPn.Width, ItemBagLV1.Location.Y)
        UserLogPn.Width = 195
        UserLogPn.Height = 538
        If UserLogPn.Visible = True Then
            UserLogPn.Visible = False
        ElseIf UserLogPn.Visible = False Then
            UserLogPn.Visible = True
        End If
        db.Connectdbase()
        db.CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE IDNUMBER=?", db.STRCON)
        db.CMD.Parameters.AddWithValue("?", CLng(BagOwner))
        db.DR = db.CMD.ExecuteReader
        db.DR.Read()
        ' A NULL log leaves whatever text HistoryLogs already holds.
        If IsDBNull(db.DR.Item("HistoryLogs")) Then
        Else
            HistoryLogs.Text = db.DR.Item("HistoryLogs")
        End If
        db.ConnectionClose()
    End Sub

    Private Sub CloseHistoryLogLbl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseHistoryLogLbl.Click
        UserLogPn.Visible = False
    End Sub

    ''' <summary>
    ''' In VB an empty string equals Nothing, so both empty and Nothing hide the description label.
    ''' </summary>
    Private Sub ItemProductTx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemProductTx.TextChanged
        If ItemProductTx.Text = Nothing Then
            ItemDescLbl.Visible = False
        ElseIf ItemProductTx.Text Is Nothing = False Then
            ItemDescLbl.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' One pending row is enough to show the link. When there are no rows the link is left as it
    ''' is.
    ''' </summary>
    Sub CheckIfHavePendingItems()
        Try
            db.ConnectItemShop()
            db.CMD_SHOP = New OleDbCommand("select * from TransPendingLogs where IDNUMBER=?", db.STRCON_SHOP)
            db.CMD_SHOP.Parameters.AddWithValue("?", CLng(CalteLor.UserIDLbl.Text))
            db.DR_SHOP = db.CMD_SHOP.ExecuteReader
            If db.DR_SHOP.Read Then
                ShowPendingLbl.Visible = True
            End If
            db.CloseItemShopCon()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the user's pending panel. The list shrinks from 538 to 399 px, 139 px less, to make
    ''' room for the 138 px panel placed below it at y 411.
    ''' </summary>
    Private Sub ShowPendingPn_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowPendingLbl.Click, Label2.Click

        MyPendingLogsPn.Location = New Point(8, 411)
        MyPendingLogsPn.Width = 394
        MyPendingLogsPn.Height = 138
        If MyPendingLogsPn.Visible = True Then
            MyPendingLogsPn.Visible = False
            ItemBagLV1.Height = 538
        ElseIf MyPendingLogsPn.Visible = False Then
            MyPendingLogsPn.Visible = True
            ItemBagLV1.Height = 399
        End If
        MyPendingLogs()
        ' Puts back the normal font and colour that the hover handler enlarges.
        ShowPendingLbl.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ShowPendingLbl.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

    ''' <summary>
    ''' Lists only the current user's TransPendingLogs rows, by IDNUMBER, product, points, date and
    ''' seen flag. The list is hidden while it fills and scrolls to the last row.
    ''' </summary>
    Sub MyPendingLogs()

        MyPendingLV1.Visible = False
        Try
            MyPendingLV1.Items.Clear()
            db.ConnectItemShop()
            db.CMD_SHOP = New OleDbCommand("select * from TransPendingLogs where IDNUMBER=?", db.STRCON_SHOP)
            db.CMD_SHOP.Parameters.AddWithValue("?", CLng(CalteLor.UserIDLbl.Text))
            db.DR_SHOP = db.CMD_SHOP.ExecuteReader
            While db.DR_SHOP.Read
                Dim itm As ListViewItem = MyPendingLV1.Items.Add(db.DR_SHOP("IDNUMBER"))

                itm.SubItems.Add(db.DR_SHOP("ItemProduct"))
                itm.SubItems.Add(db.DR_SHOP("ItemPoints"))
                itm.SubItems.Add(db.DR_SHOP("DATETIMELOG"))
                ' Seen is a boolean column shown as "Yes" or "No".
                If db.DR_SHOP("Seen") = True Then
                    itm.SubItems.Add("Yes")
                ElseIf db.DR_SHOP("Seen") = False Then
                    itm.SubItems.Add("No")
                End If
            End While
        Catch ex As Exception
            MsgBox("MyPendingLogs: " & ex.Message)
        End Try
        db.CloseItemShopCon()

        If MyPendingLV1.Items.Count > 0 Then
            MyPendingLV1.Items(MyPendingLV1.Items.Count - 1).EnsureVisible()
        End If
        MyPendingLV1.Visible = True
    End Sub


    ''' <summary>
    ''' Hovering enlarges the link from 9.75 pt to 11.25 pt. Leaving or pressing the mouse restores
    ''' it.
    ''' </summary>
    Private Sub ShowPendingLbl_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowPendingLbl.MouseHover, ShowPendingLbl.MouseUp
        ShowPendingLbl.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ShowPendingLbl.ForeColor = Color.LightBlue
    End Sub

    Private Sub ShowPendingLbl_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowPendingLbl.MouseLeave, ShowPendingLbl.MouseDown, ShowPendingLbl.MouseLeave, ShowPendingLbl.MouseDown
        ShowPendingLbl.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ShowPendingLbl.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

    ''' <summary>
    ''' Toggles the all-users pending panel and reloads it each time, so the reminder check below
    ''' runs on every click.
    ''' </summary>
    Private Sub AllPendingItemsLbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllPendingItemsLbl.Click, Label3.Click
        AllPendingItemsPn.Location = New Point(10, 11)
        If AllPendingItemsPn.Visible = True Then
            AllPendingItemsPn.Visible = False
        ElseIf AllPendingItemsPn.Visible = False Then
            AllPendingItemsPn.Visible = True
        End If
        AllPendingLogs()
        AllPendingItemsLbl.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AllPendingItemsLbl.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

    Private Sub AllPendingItemsLbl_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllPendingItemsLbl.MouseHover, AllPendingItemsLbl.MouseUp
        AllPendingItemsLbl.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AllPendingItemsLbl.ForeColor = Color.LightBlue
    End Sub

    Private Sub AllPendingItemsLbl_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllPendingItemsLbl.MouseLeave, AllPendingItemsLbl.MouseDown, AllPendingItemsLbl.MouseLeave, AllPendingItemsLbl.MouseDown
        AllPendingItemsLbl.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AllPendingItemsLbl.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

    ''' <summary>
    ''' Lists every TransPendingLogs row, with its own ID in the first column, which
    ''' SelectPendingItem and the double-click handler rely on. It counts the rows into PendingItems
    ''' for the reminder.
    ''' </summary>
    Sub AllPendingLogs()
        PendingItems = 0
        AllPendingLV1.Visible = False
        Try
            AllPendingLV1.Items.Clear()
            db.ConnectItemShop()
            db.CMD_SHOP = New OleDbCommand("select * from TransPendingLogs", db.STRCON_SHOP)
            db.DR_SHOP = db.CMD_SHOP.ExecuteReader
            While db.DR_SHOP.Read
                Dim itm As ListViewItem = AllPendingLV1.Items.Add(db.DR_SHOP("ID"))
                itm.SubItems.Add(db.DR_SHOP("IDNUMBER"))
                itm.SubItems.Add(db.DR_SHOP("USER_NAME"))
                itm.SubItems.Add(db.DR_SHOP("ItemProduct"))
                itm.SubItems.Add(db.DR_SHOP("ItemPoints"))
                itm.SubItems.Add(db.DR_SHOP("DATETIMELOG"))
                If db.DR_SHOP("Seen") = True Then
                    itm.SubItems.Add("Yes")
                ElseIf db.DR_SHOP("Seen") = False Then
                    itm.SubItems.Add("No")
                End If
                PendingItems = PendingItems + 1
            End While
        Catch ex As Exception
            MsgBox("MyPendingLogs: " & ex.Message)
        End Try
        db.CloseItemShopCon()

        If AllPendingLV1.Items.Count > 0 Then
            AllPendingLV1.Items(AllPendingLV1.Items.Count - 1).EnsureVisible()
        End If
        AllPendingLV1.Visible = True
        ' Reminds again only when the count exceeds the last reminded count. For example, after a
        ' reminder at 3 rows, a drop to 1 and a rise to 2 stay silent, while 4 rows remind again
        ' and record 4.
        If SeenPendingItems < PendingItems Then
            Reminded = False
        End If
        If PendingItems > 0 Then
            If Reminded = False Then
                RedeemMSGBoxNotif("There are (" & PendingItems & ") Pending Items" & vbNewLine & "waiting to be served!", "Accept Pending Items")
                System.Threading.Thread.Sleep(1000)
                Reminded = True
                SeenPendingItems = PendingItems
            End If
        End If
    End Sub
    ''' <summary>
    ''' Selecting a row copies its columns into the hidden fields the double-click handler uses.
    ''' </summary>
    Private Sub AllPendingLV1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllPendingLV1.Click
        SelectPendingItem()
    End Sub
    Sub SelectPendingItem()
        If IDx.Text = Nothing Then
        Else
            ' Column indexes follow AllPendingLogs: 0 ID, 1 IDNUMBER, 2 USER_NAME, 3 ItemProduct,
            ' 4 ItemPoints, 5 DATETIMELOG and 6 Seen.
            IDx.Text = AllPendingLV1.SelectedItems.Item(0).SubItems(0).Text
            IDNUMBERx.Text = AllPendingLV1.SelectedItems.Item(0).SubItems(1).Text
            USER_NAMEx.Text = AllPendingLV1.SelectedItems.Item(0).SubItems(2).Text
            ItemProductx.Text = AllPendingLV1.SelectedItems.Item(0).SubItems(3).Text
            ItemPointsx.Text = AllPendingLV1.SelectedItems.Item(0).SubItems(4).Text
            DATETIMELOGx.Text = AllPendingLV1.SelectedItems.Item(0).SubItems(5).Text
            If AllPendingLV1.SelectedItems.Item(0).SubItems(6).Text = "Yes" Then
                Seenx.Text = CStr(True)
            ElseIf AllPendingLV1.SelectedItems.Item(0).SubItems(6).Text = "No" Then
                Seenx.Text = CStr(False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Works on the row held in IDx and the other hidden fields. DialogResult.Yes and No have the
    ''' same values as vbYes and vbNo, so the comparisons below match.
    ''' </summary>
    Private Sub AllPendingLV1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllPendingLV1.DoubleClick
        Dim MsgValue As Integer = MessageBox.Show("Are you sure the Item is ready to be redeemed? " & vbNewLine & vbNewLine & "[YES] if to redeem" & vbNewLine & vbNewLine & "[NO] to seen only", "Pending Redeemed Items", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        ' No only marks the row seen. It stays pending.
        If MsgValue = vbNo Then
            db.ConnectItemShop()
            db.CMD_SHOP = New OleDbCommand("UPDATE TransPendingLogs SET Seen=true WHERE ID=?", db.STRCON_SHOP)
            db.CMD_SHOP.Parameters.AddWithValue("?", CLng(IDx.Text))
            db.CMD_SHOP.ExecuteReader()
            db.CloseItemShopCon()
        ElseIf MsgValue = vbYes Then
            Try
                ' Yes removes the pending row, prepends a received entry to the requesting
                ' member's log, and records the success. TransSuccessLogs keeps the original
                ' request time in DateRequested.
                db.ConnectItemShop()
                db.CMD_SHOP = New OleDbCommand("DELETE FROM TransPendingLogs WHERE ID=?", db.STRCON_SHOP)
                db.CMD_SHOP.Parameters.AddWithValue("?", CLng(IDx.Text))
                db.CMD_SHOP.ExecuteReader()
                db.CloseItemShopCon()
                db.Connectdbase()
                db.CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE IDNUMBER=?", db.STRCON)
                db.CMD.Parameters.AddWithValue("?", CLng(IDNUMBERx.Text))
                db.DR = db.CMD.ExecuteReader
                db.DR.Read()
                HistoryLogs.Text = ""
                HistoryLogs.Text = Environment.NewLine & "──────────────────────────" & Environment.NewLine & DATETIMELOGx.Text & vbNewLine & "Received Item: " & ItemProductx.Text & vbNewLine & "Date Received: " & strDATETIMELOG & Environment.NewLine & "──────────────────────────" & Environment.NewLine & db.DR.Item("HistoryLogs")
                db.CMD = New OleDbCommand("UPDATE TBLLOGIN SET HistoryLogs=? WHERE IDNUMBER=?", db.STRCON)
                db.CMD.Parameters.AddWithValue("?", HistoryLogs.Text)
                db.CMD.Parameters.AddWithValue("?", CLng(IDNUMBERx.Text))
                db.CMD.ExecuteReader()
                db.ConnectionClose()

                db.ConnectItemShop()
                db.CMD_SHOP = New OleDbCommand("INSERT INTO TransSuccessLogs (IDNUMBER,USER_NAME,ItemProduct,ItemPoints,DATETIMELOG,DateRequested)VALUES(?,?,?,?,?,?)", db.STRCON_SHOP)
                db.CMD_SHOP.Parameters.AddWithValue("?", CLng(IDNUMBERx.Text))
                db.CMD_SHOP.Parameters.AddWithValue("?", USER_NAMEx.Text)
                db.CMD_SHOP.Parameters.AddWithValue("?", ItemProductx.Text)
                db.CMD_SHOP.Parameters.AddWithValue("?", CDbl(ItemPointsx.Text))
                db.CMD_SHOP.Parameters.AddWithValue("?", strDATETIMELOG)
                db.CMD_SHOP.Parameters.AddWithValue("?", DATETIMELOGx.Text)
                db.DR_SHOP = db.CMD_SHOP.ExecuteReader
                db.CloseItemShopCon()

                db.ConnectItemShop()
                db.CMD_SHOP = New OleDbCommand("INSERT INTO ALLHISTORYLOGS (IDNUMBER,USER_NAME,ItemProduct,ItemPoints,DATETIMELOG)VALUES(?,?,?,?,?)", db.STRCON_SHOP)
                db.CMD_SHOP.Parameters.AddWithValue("?", CLng(IDNUMBERx.Text))
                db.CMD_SHOP.Parameters.AddWithValue("?", USER_NAMEx.Text)
                db.CMD_SHOP.Parameters.AddWithValue("?", "[Pending Accepted] : " & ItemProductx.Text)
                db.CMD_SHOP.Parameters.AddWithValue("?", CDbl(ItemPointsx.Text))
                db.CMD_SHOP.Parameters.AddWithValue("?", CStr(System.DateTime.Now))
                db.DR_SHOP = db.CMD_SHOP.ExecuteReader
                db.CloseItemShopCon()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
        ' Reloads in both cases, so the accepted or seen row shows its new state and the reminder
        ' count is updated.
        AllPendingLogs()
    End Sub

    ''' <summary>
    ''' Pressing OK while it reads "USE" consumes the item first. In every case the panel closes,
    ''' the list is unlocked and the detail fields are cleared.
    ''' </summary>
    Private Sub OKbtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKbtn.Click
        If OKbtn.Text = "USE" Then
            clicksound()
            GoUseItem()
        End If
        MsgPn.Visible = False
        ItemBagLV1.Enabled = True
        OKbtn.Text = "OK"
        CancelBtn.Visible = False
        Label10.Visible = False
        Label11.Visible = False
        ClearItemInf()
    End Sub

    ''' <summary>
    ''' Leaves the item in the bag. Only the panel and the detail fields are reset.
    ''' </summary>
    Private Sub CancelBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ClearItemInf()
        MsgPn.Visible = False
        Label10.Visible = False
        Label11.Visible = False
        ItemBagLV1.Enabled = True
        CancelBtn.Visible = False
    End Sub

    Private Sub EcardBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EcardBtn.Click
        VoucherEcardPn.Visible = False
    End Sub

    ''' <summary>
    ''' GoUseItem shows this button only when the code is non-empty, which matters because
    ''' Clipboard.SetText rejects an empty string.
    ''' </summary>
    Private Sub Copy1btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy1btn.Click
        Clipboard.SetText(VouchEcodeText1Tx.Text)
    End Sub

    Private Sub Copy2btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy2btn.Click
        Clipboard.SetText(VouchEcodeText2Tx.Text)
    End Sub

    ''' <summary>
    ''' The first click fetches the user's referral code and copies it to the clipboard. Clicks
    ''' after that only toggle the code's visibility.
    ''' </summary>
    Private Sub ShowReferralBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowReferralBtn.Click
        If ReferralTx.Text = Nothing Then
            Try
                db.Connectdbase()
                db.CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE USER_NAME=?", db.STRCON)
                db.CMD.Parameters.AddWithValue("?", CalteLor.nameLbl.Text)
                db.DR = db.CMD.ExecuteReader
                If db.DR.Read Then
                    If IsDBNull(db.DR.Item("MyReferralCode")) = True Then
                        ' A user without a code gets one made from MD5Hasher over the user ID and
                        ' name. It keeps the first five characters, upper-cases them and adds
                        ' "RF-", so a result starting "a1b2c" gives "RF-A1B2C".
                        Dim ReferralHashRoot As String = MD5Hasher(CalteLor.UserIDLbl.Text & CalteLor.nameLbl.Text)
                        ReferralHashRoot = ReferralHashRoot.Substring(0, 5)
                        Dim ReferralHash As String = "RF-" & UCase(ReferralHashRoot)
                        db.CMD = New OleDbCommand("UPDATE TBLLOGIN SET MyReferralCode=? WHERE USER_NAME=?", db.STRCON)
                        db.CMD.Parameters.AddWithValue("?", ReferralHash)
                        db.CMD.Parameters.AddWithValue("?", CalteLor.nameLbl.Text)
                        db.DR = db.CMD.ExecuteReader
                    End If
                End If
                ' Reads the code again, so a newly created code and an existing one are both shown
                ' the same way.
                db.CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE USER_NAME=?", db.STRCON)
                db.CMD.Parameters.AddWithValue("?", CalteLor.nameLbl.Text)
                db.DR = db.CMD.ExecuteReader
                If db.DR.Read Then
                    ReferralTx.Text = db.DR.Item("MyReferralCode")
                End If
                db.ConnectionClose()

            Catch ex As Exception
                If ExMessage = True Then
                    MsgBox(ex.Message)
                End If
                Exit Sub
            Finally
                db.ConnectionClose()
            End Try
            ' An error exits before this point, so nothing is copied and the visibility is not
            ' toggled.
            Clipboard.SetText(ReferralTx.Text)
        End If

        If ReferralTx.Visible = False Then
            ReferralTx.Visible = True
        ElseIf ReferralTx.Visible = True Then
            ReferralTx.Visible = False
        End If
    End Sub

    Private Sub SendToFriendBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SendToFriendBtn.Click
        ' Marks the send as a player-to-player send, not an admin shop send, before SendTo opens.
        sendItemType = 0
        AdminShopMode = False
        ' Requires at least the rank PlerSendrankReq.
        If RankNumber >= PlerSendrankReq Then
            SendToPlayer()
        Else
            MsgBox("You can send send items if you are ranked " & Rank(PlerSendrankReq) & " and Above")
        End If
    End Sub

    ''' <summary>
    ''' Copies subitems 1 to 15 of the selected row into SendTo and opens it. The referral code in
    ''' subitem 16 is not passed on.
    ''' </summary>
    Sub SendToPlayer()
        ' ItemIDLbl is empty when nothing was picked through SelectMe, and after GoUseItem.
        If ItemIDLbl.Text = Nothing Then
            MsgBox("Please select an item to be send!")
            Exit Sub
        End If

        'Load the Selected Item To Send
        SendTo.ItemIDLbl.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(1).Text
        SendTo.ItemProductTx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(2).Text
        SendTo.ItemPointsTx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(3).Text
        SendTo.ItemCategoryTx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(4).Text
        SendTo.ItemAvailabilityTx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(5).Text
        SendTo.ItemDecscriptionTx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(6).Text
        SendTo.ItemImageTx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(7).Text
        SendTo.EcodeText1Tx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(8).Text
        SendTo.EcodeText2Tx.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(9).Text
        SendTo.SpeedupTimerNum.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(10).Text
        SendTo.PointBoostNum.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(11).Text
        SendTo.TimeDurationNum.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(12).Text
        SendTo.LevelRequiredNum.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(13).Text
        SendTo.RankRequiredNum.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(14).Text
        SendTo.RewardItemTypeLbl.Text = ItemBagLV1.SelectedItems.Item(0).SubItems(15).Text
        SendTo.Show()
    End Sub

    ''' <summary>
    ''' SendTo is closed along with the bag, so it never outlives the bag.
    ''' </summary>
    Private Sub Bag_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SendTo.Close()
    End Sub

    ''' <summary>
    ''' No body. Selection is handled by the Click handler through SelectMe.
    ''' </summary>
    Private Sub ItemBagLV1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemBagLV1.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' No body. Double-clicks are handled by ItemBagLV1_DoubleClick.
    ''' </summary>
    Private Sub ItemBagLV1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ItemBagLV1.MouseDoubleClick
    End Sub

    ''' <summary>
    ''' No body. Mouse clicks go through ItemBagLV1_Click.
    ''' </summary>
    Private Sub ItemBagLV1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ItemBagLV1.MouseClick
    End Sub
End Class
