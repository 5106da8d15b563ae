' Runs the admin side of the point item shop form. It deletes shop and reward rows in bulk or one
' at a time, switches the listing between item categories and reward-chest types, and passes a
' selected row to the SendTo form. It also turns time-card minutes into an hours-and-minutes
' label. Shop queries share CMD_SHOP and STRCON_SHOP, opened by ConnectItemShop and closed by
' CloseItemShopCon, while settings reads use the separate CMD_SET and STRCON_SET pair. After a
' change, the list is rebuilt by loadItemShop or by loadItemRewards, chosen by RewardChestChk. The
' category buttons set CategoryListing before they call loadItemShop.
Imports System.Data.OleDb
Partial Public Class PointItemShop
    Inherits System.Windows.Forms.Form

#Region "Sub Routine Functions"
    ''' <summary>
    ''' After a Yes answer, removes every RedeemItem row in 'Vouchers/E-codes' whose stock is 0.
    ''' loadItemShop sits after the Try block, so the list reloads on a No answer and after an error
    ''' too.
    ''' </summary>
    Private Sub DeleteAllZero0StocksToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteAllZero0StocksToolStripMenuItem1.Click
        Try
            Select Case MessageBox.Show("Are you sure you want to delete All Vouchers and E-Cards with 0 Stocks?", "Item Point Shop", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                Case Windows.Forms.DialogResult.Yes
                    ConnectItemShop()
                    ' The category literal must match the stored text exactly, slash included.
                    ' Rows of other categories and reward-chest rows are untouched.
                    CMD_SHOP = New OleDbCommand("DELETE FROM RedeemItem WHERE ItemAvailability=0 AND  ItemCategory='Vouchers/E-codes'", STRCON_SHOP)
                    CMD_SHOP.ExecuteReader()
                    CloseItemShopCon()
            End Select
        Catch ex As Exception
            DeleteItemBtn.Enabled = False
            MsgBox(ex.Message)
            CloseItemShopCon()
        Finally
            CloseItemShopCon()
        End Try
        loadItemShop()
    End Sub
    ''' <summary>
    ''' Same bulk delete as the voucher handler, limited to RedeemItem rows in the 'Items' category
    ''' with 0 stock.
    ''' </summary>
    Private Sub ItemsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemsToolStripMenuItem.Click
        Try
            Select Case MessageBox.Show("Are you sure you want to delete All Items with 0 Stocks?", "Item Point Shop", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                Case Windows.Forms.DialogResult.Yes
                    ConnectItemShop()
                    CMD_SHOP = New OleDbCommand("DELETE FROM RedeemItem WHERE ItemAvailability=0 AND  ItemCategory='Items'", STRCON_SHOP)
                    CMD_SHOP.ExecuteReader()
                    CloseItemShopCon()
            End Select
        Catch ex As Exception
            DeleteItemBtn.Enabled = False
            MsgBox(ex.Message)
            CloseItemShopCon()
        Finally
            CloseItemShopCon()
        End Try
        loadItemShop()
    End Sub

    ''' <summary>
    ''' Deletes the selected row from RewardItems by RewardID when the reward chest is shown,
    ''' otherwise from RedeemItem by IDNUMBER. Every path past the empty-id check still resets the
    ''' form and disables the edit controls, including a No answer.
    ''' </summary>
    Private Sub DeleteItemBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteItemBtn.Click
        If ItemIDLbl.Text = "" Then
            MsgBox("Please Select an Item to delete!")
            Return
        Else
            removeapostrophe()
        End If
        Try
            Select Case MessageBox.Show("Are you sure you want to delete" & vbCrLf & vbCrLf & ItemProductTx.Text & "?", "Item Point Shop", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                Case Windows.Forms.DialogResult.Yes
                    ConnectItemShop()
                    If RewardChestChk.Checked = True Then
                        CMD_SHOP = New OleDbCommand("DELETE FROM RewardItems WHERE RewardID=?", STRCON_SHOP)
                        ' CInt throws on non-numeric label text, and the Catch below reports it
                        ' before any row is deleted.
                        CMD_SHOP.Parameters.AddWithValue("?", CInt(ItemIDLbl.Text))
                    ElseIf RewardChestChk.Checked = False Then
                        CMD_SHOP = New OleDbCommand("DELETE FROM RedeemItem WHERE IDNUMBER=?", STRCON_SHOP)
                        CMD_SHOP.Parameters.AddWithValue("?", CInt(ItemIDLbl.Text))
                    End If
                    CMD_SHOP.ExecuteReader()
                    CloseItemShopCon()
                    ' The row leaves the view only after the DELETE has run. If no row is selected
                    ' this throws after the database row is already gone, and the Catch reports
                    ' it.
                    ItemShopLV1.Items.Remove(ItemShopLV1.SelectedItems(0))
            End Select
        Catch ex As Exception
            DeleteItemBtn.Enabled = False
            MsgBox(ex.Message)
            CloseItemShopCon()
        Finally
            CloseItemShopCon()
        End Try
        DeleteItemBtn.Enabled = False
        DisposeItemImage()
        InitializedThumImage()
        ResetFields()
        InsertItemBtn.Enabled = False
        EditPnl.Enabled = False
        ItemShopLV1.Refresh()
    End Sub
    ''' <summary>
    ''' The password field is usable only while the first code field has text. Emptying the first
    ''' field also clears the second, so no orphan password is kept.
    ''' </summary>
    Private Sub EcodeText1Tx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EcodeText1Tx.TextChanged
        If EcodeText1Tx.Text = Nothing Then
            EcodeText2Tx.Text = Nothing
            EcodeText2Tx.Enabled = False
        Else
            EcodeText2Tx.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Shows Special Items under reward categories with the reward chest box unchecked but enabled.
    ''' If the box was checked, unchecking it raises RewardChestChk_CheckedChanged_1, which reloads
    ''' the list and sets the buttons too.
    ''' </summary>
    Private Sub OtherItemBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherItemBtn.Click
        OtherItemBtn.Enabled = False
        AllItemBtn.Enabled = True
        VoucherEcardBtn.Enabled = True
        RewardChestChk.Checked = False
        RewardChestChk.Enabled = True
        ShowRewardCategory()
        RewardTypeCbx.Text = "Inborn Rewards"
        CategoryListing = "Special Items"
        loadItemShop()
    End Sub
    ''' <summary>
    ''' Switches to the 'Items' listing and locks the reward chest box off. The button states are
    ''' set after loadItemShop, so they hold whatever that load does.
    ''' </summary>
    Private Sub AllItemBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllItemBtn.Click
        RewardChestChk.Checked = False
        RewardChestChk.Enabled = False
        HideRewardCategory()
        CategoryListing = "Items"
        loadItemShop()
        OtherItemBtn.Enabled = True
        AllItemBtn.Enabled = False
        VoucherEcardBtn.Enabled = True
    End Sub
    ''' <summary>
    ''' Same pattern as the Items button for the 'Vouchers/E-codes' listing, with reward categories
    ''' hidden.
    ''' </summary>
    Private Sub VoucherEcardBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoucherEcardBtn.Click
        OtherItemBtn.Enabled = True
        AllItemBtn.Enabled = True
        VoucherEcardBtn.Enabled = False
        RewardChestChk.Checked = False
        RewardChestChk.Enabled = False
        HideRewardCategory()
        CategoryListing = "Vouchers/E-codes"
        loadItemShop()
    End Sub
    ''' <summary>
    ''' sendItemType 1 marks a shop-item send. AdminShopMode is only ever switched on here, never
    ''' off.
    ''' </summary>
    Private Sub SendToBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendToBtn.Click
        sendItemType = 1
        If CalteLor.MemberLvl.Text = "3" Then
            AdminShopMode = True
        End If
        If SendTo.Visible = False Then
            ' Moves this form left by half the SendTo width only while SendTo is hidden, so repeat
            ' clicks do not keep shifting it. For a width of 400 the form moves 200 px; the Double
            ' result is converted to Integer, so 200.5 becomes 200.
            Me.Location = New Point(Me.Location.X - (SendTo.Width / 2), Me.Location.Y)
        End If
        SendToPlayer()
    End Sub
    ''' <summary>
    ''' Copies sub-items 1 to 14 of the first selected row into SendTo, relying on the column order
    ''' the loaders build. Sub-items 15 and 16 exist only in reward rows, so they are read only when
    ''' the reward chest is checked. SendToBtn stays disabled afterwards until other code enables it
    ''' again.
    ''' </summary>
    Public Sub SendToPlayer()
        If ItemIDLbl.Text = Nothing Then
            MsgBox("Please select an item to be send!")
            Return
        Else
            SendTo.ItemIDLbl.Text = ItemShopLV1.SelectedItems(0).SubItems(1).Text
            SendTo.ItemProductTx.Text = ItemShopLV1.SelectedItems(0).SubItems(2).Text
            SendTo.ItemPointsTx.Text = ItemShopLV1.SelectedItems(0).SubItems(3).Text
            SendTo.ItemCategoryTx.Text = ItemShopLV1.SelectedItems(0).SubItems(4).Text
            SendTo.ItemAvailabilityTx.Text = ItemShopLV1.SelectedItems(0).SubItems(5).Text
            SendTo.ItemDecscriptionTx.Text = ItemShopLV1.SelectedItems(0).SubItems(6).Text
            SendTo.ItemImageTx.Text = ItemShopLV1.SelectedItems(0).SubItems(7).Text
            SendTo.EcodeText1Tx.Text = ItemShopLV1.SelectedItems(0).SubItems(8).Text
            SendTo.EcodeText2Tx.Text = ItemShopLV1.SelectedItems(0).SubItems(9).Text
            SendTo.SpeedupTimerNum.Text = ItemShopLV1.SelectedItems(0).SubItems(10).Text
            SendTo.PointBoostNum.Text = ItemShopLV1.SelectedItems(0).SubItems(11).Text
            SendTo.TimeDurationNum.Text = ItemShopLV1.SelectedItems(0).SubItems(12).Text
            SendTo.LevelRequiredNum.Text = ItemShopLV1.SelectedItems(0).SubItems(13).Text
            SendTo.RankRequiredNum.Text = ItemShopLV1.SelectedItems(0).SubItems(14).Text
            If RewardChestChk.Checked = True Then
                SendTo.RewardItemTypeLbl.Text = ItemShopLV1.SelectedItems(0).SubItems(15).Text
                SendTo.ItemNumTypeLbl.Text = ItemShopLV1.SelectedItems(0).SubItems(16).Text
            End If
            SendTo.Show()
            SendToBtn.Enabled = False
        End If
    End Sub
    Private Sub ItemProductTx_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ItemProductTx.KeyPress
        ' Drops any key not in UseOnlyChars except Backspace. The length check runs before the key
        ' is inserted, so with 25 characters already typed a 26th allowed key shows the warning
        ' but is still accepted.
        e.Handled = UseOnlyChars.IndexOf(e.KeyChar) <= -1 AndAlso e.KeyChar <> Convert.ToChar(Keys.Back)
        If ItemProductTx.TextLength > 24 Then
            MsgBox("use maximum of 25 characters only!")
        End If
    End Sub
    Private Sub OKbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKbtn.Click
        MsgPn.Visible = False
        ItemShopLV1.Enabled = True
    End Sub
    Private Sub RankReqCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RankReqCmb.SelectedIndexChanged
        ' Entries are "IDNUMBER:RankID", so the second-to-last piece is the id, e.g. "2:Silver"
        ' gives "2". Text with no colon would index -1 and throw.
        Dim sID() As String = RankReqCmb.Text.Split(":")
        RankID = sID(sID.Length - 2)
    End Sub
    ''' <summary>
    ''' Serves both the check box and the reward-type combo. The checked state picks the loader,
    ''' then the combo text sets the referral radio buttons and whether the product name can be
    ''' edited. Daily Spin also allows 0 points and pulls the spin requirements from Settings. Add
    ''' and Delete appear only for member level "3".
    ''' </summary>
    Private Sub RewardChestChk_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RewardChestChk.CheckedChanged, RewardTypeCbx.SelectedIndexChanged
        If RewardChestChk.Checked = False Then
            loadItemShop()
            RewardTypeCbx.Visible = False
            RewardTypeCbx.Enabled = False
        ElseIf RewardChestChk.Checked = True Then
            loadItemRewards()
            ItemCategoryTx.Text = "Special Items"
            RewardTypeCbx.Visible = True
            RewardTypeCbx.Enabled = True
        End If
        OtherItemBtn.Enabled = False
        AllItemBtn.Enabled = True
        VoucherEcardBtn.Enabled = True
        If RewardTypeCbx.Text = "Refferal Cards" Then
            ReferrerRd.Visible = True
            ReferredRd.Visible = True
            ItemProductTx.Enabled = False
        ElseIf RewardTypeCbx.Text = "Inborn Rewards" Then
            ReferrerRd.Visible = False
            ReferredRd.Visible = False
            ItemProductTx.Enabled = False
        ElseIf RewardTypeCbx.Text = "Daily Spin Rewards" Then
            ReferrerRd.Visible = False
            ReferredRd.Visible = False
            ItemProductTx.Enabled = True
            ItemPointsTx.Minimum = 0
            LoadDailySpinRequired()
            SpecialItemPn.Enabled = True
        End If
        If CalteLor.MemberLvl.Text = "3" Then
            AddItemBtn.Visible = True
            DeleteItemBtn.Visible = True
        Else
            AddItemBtn.Visible = False
            DeleteItemBtn.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Fills the list from RewardItems of one type: Inborn 1, Refferal 2, Daily Spin 3, and 1 for
    ''' any other text. Rows load only for level 3, so other levels see an empty list. The list is
    ''' hidden while it fills and shown again at the end.
    ''' </summary>
    Sub loadItemRewards()
        ItemShopLV1.Visible = False
        Dim iRewardType As Integer = 1
        If RewardTypeCbx.Text = "Inborn Rewards" Then
            iRewardType = 1
        ElseIf RewardTypeCbx.Text = "Refferal Cards" Then
            iRewardType = 2
        ElseIf RewardTypeCbx.Text = "Daily Spin Rewards" Then
            iRewardType = 3
        End If
        Try
            ItemShopLV1.Items.Clear()
            ConnectItemShop()
            If CType(CalteLor.MemberLvl.Text, Double) = 3 Then
                ' iRewardType always comes from the fixed branch above, so only 1, 2 or 3 is
                ' joined into the SQL.
                CMD_SHOP = New OleDbCommand("select * from RewardItems WHERE RewardItemType=" & iRewardType & "", STRCON_SHOP)
                DR_SHOP = CMD_SHOP.ExecuteReader
                Do While DR_SHOP.Read = True
                    ' The first column starts as RewardID and is replaced at the end of the loop
                    ' by the display text.
                    Dim item As ListViewItem = ItemShopLV1.Items.Add(DR_SHOP("RewardID"))
                    item.SubItems.Add(DR_SHOP("RewardID")) '1
                    item.SubItems.Add(DR_SHOP("ItemReward")) '2
                    item.SubItems.Add(DR_SHOP("RewardPoints")) '3
                    item.SubItems.Add(DR_SHOP("RewardCategory")) '4
                    item.SubItems.Add(DR_SHOP("RewardAvailability")) '5
                    ' Rows with no stock are greyed but still listed, so admins can restock them.
                    If DR_SHOP("RewardAvailability") <= 0 Then
                        item.ForeColor = Color.Gray
                    End If
                    item.SubItems.Add(DR_SHOP("RewardDecscription")) '6
                    item.SubItems.Add(DR_SHOP("RewardImage")) '7
                    ' If the category matches none of the three, ItemLocation keeps the folder set
                    ' by an earlier row or call.
                    If DR_SHOP("RewardCategory") = "Vouchers/E-codes" Then
                        ItemLocation = VoucherFolder
                    ElseIf DR_SHOP("RewardCategory") = "Items" Then
                        ItemLocation = ItemFolder
                    ElseIf DR_SHOP("RewardCategory") = "Special Items" Then
                        ItemLocation = SpecialItemFolder
                    End If
                    ' If noitempreview.jpg is missing from the folder, reading it throws. The Catch
                    ' then ends the load, and rows added so far stay in the list.
                    If My.Computer.FileSystem.FileExists(ItemLocation & DR_SHOP("RewardImage")) Then
                        ' Images are keyed by the reward name, and the item's ImageKey uses the
                        ' same name to find its picture.
                        ImageList1.Images.Add(DR_SHOP("ItemReward"), ImageFromFile(ItemLocation & DR_SHOP("RewardImage")))
                    Else
                        ImageList1.Images.Add(DR_SHOP("ItemReward"), ImageFromFile(ItemLocation & "noitempreview.jpg"))
                    End If
                    item.SubItems.Add(DR_SHOP("RewardEcode1")) '8
                    item.SubItems.Add(DR_SHOP("RewardEcode2")) '9
                    item.SubItems.Add(DR_SHOP("SpeedupTimer")) '10
                    item.SubItems.Add(DR_SHOP("PointBoost")) '11
                    item.SubItems.Add(DR_SHOP("TimeDuration")) '12
                    item.SubItems.Add(DR_SHOP("LevelRequired")) '13
                    item.SubItems.Add(DR_SHOP("RankRequired")) '14
                    item.SubItems.Add(DR_SHOP("RewardItemType")) '15
                    item.SubItems.Add(DR_SHOP("ITEMIDNUMBER")) '16
                    item.SubItems.Add(DR_SHOP("Tradable")) '17
                    item.SubItems.Add(DR_SHOP("CHANCE")) '18
                    item.SubItems.Add(DR_SHOP("ID")) '19
                    item.ImageKey = DR_SHOP("ItemReward")
                    ' Example: name "Potion", 50 points and 3 in stock give "Potion [50pts.]", a
                    ' line break, then "(Stocks: 3pcs.)".
                    item.Text = DR_SHOP("ItemReward") & " [" & DR_SHOP("RewardPoints") & "pts.]" & vbCrLf & "(Stocks: " & DR_SHOP("RewardAvailability") & "pcs.)"
                Loop
            End If
        Catch ex As Exception
            MsgBox("LoadItemShop: " & ex.Message)
        Finally
            CloseItemShopCon()
        End Try
        ' Scrolls to the last row once loading ends, so the newest reward is in view.
        If CType(CalteLor.MemberLvl.Text, Double) >= 3 Then
            If ItemShopLV1.Items.Count > 0 Then
                ItemShopLV1.Items(ItemShopLV1.Items.Count - 1).EnsureVisible()
            End If
        End If
        ItemShopLV1.Visible = True
    End Sub
    Private Sub AddedTimeNum_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddedTimeNum.ValueChanged
        AddTime()
    End Sub
    ''' <summary>
    ''' Converts minutes to hours and minutes through seconds. For 135 minutes: 8100 s, 8100 \ 3600
    ''' = 2 hours, (8100 Mod 3600) \ 60 = 15, giving "2hr 15mins.". In time-card mode the minute
    ''' value becomes the stored code; otherwise the code is cleared, with widths matching
    ''' Points2HourChk.
    ''' </summary>
    Public Sub AddTime()
        Dim totalTime = CType(AddedTimeNum.Value * 60, Int32)
        Me.hourTime = totalTime \ 3600
        Me.minuteTime = (totalTime Mod 3600) \ 60
        Label17.Text = String.Format("{0:0}hr {1:0}mins.", Me.hourTime, Me.minuteTime)
        If GSTimeCardMode Then
            EcodeText2Tx.Text = AddedTimeNum.Value
            EcodeText2Tx.Width = 135
        Else
            EcodeText2Tx.Text = Nothing
            EcodeText2Tx.Width = 169
        End If
    End Sub
    ''' <summary>
    ''' Recomputes on click as well, so the label refreshes even when the value has not changed.
    ''' </summary>
    Private Sub AddedTimeNum_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AddedTimeNum.MouseClick
        AddTime()
    End Sub
    Private Sub Points2HourChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Points2HourChk.CheckedChanged
        ' Setting EcodeText1Tx.Text raises EcodeText1Tx_TextChanged, which enables or clears and
        ' disables the second code field before the lines below run.
        If Points2HourChk.Checked = True Then
            GSTimeCardMode = True
            Label7.Text = "Add Free Time Card"
            EcodeText1Tx.Text = "GS-Timer Card"
            Label8.Text = "Time in Minutes"
            EcodeText2Tx.Width = 135
            EcodeText1Tx.Enabled = False
            EcodeText2Tx.Enabled = True
            AddedTimeNum.Enabled = True
            Label16.Enabled = True
            Label17.Enabled = True
            ' Maximum must be raised before Value is set to 10; with the old maximum of 1,
            ' NumericUpDown would throw.
            ItemAvailabilityTx.Maximum = 100
            ItemAvailabilityTx.Value = 10
        ElseIf Points2HourChk.Checked = False Then
            Label7.Text = "Code/ Username / Pin / ItemID"
            Label8.Text = "Password"
            EcodeText1Tx.Text = Nothing
            EcodeText2Tx.Text = Nothing
            EcodeText2Tx.Width = 169
            EcodeText1Tx.Enabled = True
            EcodeText2Tx.Enabled = False
            AddedTimeNum.Enabled = False
            Label16.Enabled = False
            Label17.Enabled = False
            GSTimeCardMode = False
            ' Lowering Maximum first clamps any higher stock down to 1, so the Value assignment
            ' stays in range.
            ItemAvailabilityTx.Maximum = 1
            ItemAvailabilityTx.Value = 1
        End If
    End Sub
    ''' <summary>
    ''' Reads every rank and stores RankID in Rank by read position, starting at 1. Each rank is
    ''' added as "IDNUMBER:RankID" to both rank combos. Rank is indexed by position here but by
    ''' RankRequired in LoadDailySpinRequired, so the two agree only when IDNUMBERs run 1, 2, 3 in
    ''' read order.
    ''' </summary>
    Sub LoadRankLevel()
        Try
            Dim ctr As Integer = 0
            ConnectItemShop()
            CMD_SHOP = New OleDbCommand("select * from Ranks", STRCON_SHOP)
            DR_SHOP = CMD_SHOP.ExecuteReader()
            Do While DR_SHOP.Read = True
                ctr += 1
                Rank(ctr) = DR_SHOP("RankID")
                RankReqCmb.Items.Add(DR_SHOP("IDNUMBER") & ":" & Rank(ctr))
                SpinRankReqCmb.Items.Add(DR_SHOP("IDNUMBER") & ":" & Rank(ctr))
            Loop
            RankReqCmb.Text = "1:" & Rank(1)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            CloseItemShopCon()
        End Try
    End Sub
    ''' <summary>
    ''' Reads settings row 1 and rebuilds its "RankRequired:RankID" text so it matches a combo
    ''' entry. When it matches, the combo's SelectedIndexChanged handler updates reqRankID. If the
    ''' row is missing, Read returns False, the field access throws, and the message box reports it.
    ''' </summary>
    Sub LoadDailySpinRequired()
        Try
            Connectsetting_SET()
            CMD_SET = New OleDbCommand("select * from Settings WHERE SettingsID=1", STRCON_SET)
            DR_SET = CMD_SET.ExecuteReader
            DR_SET.Read()
            SpinRankReqCmb.Text = (DR_SET("RankRequired") & ":" & Rank(DR_SET("RankRequired")))
            SpinLevelReqNum.Value = DR_SET("LevelRequired")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ConnectionClose_SET()
        End Try
    End Sub
    ''' <summary>
    ''' Same id parse as the RankReqCmb handler, stored in reqRankID for the spin requirement.
    ''' </summary>
    Private Sub SpinRankReqCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpinRankReqCmb.SelectedIndexChanged
        Dim sID() As String = SpinRankReqCmb.Text.Split(":")
        reqRankID = sID(sID.Length - 2)
    End Sub
#End Region

End Class
