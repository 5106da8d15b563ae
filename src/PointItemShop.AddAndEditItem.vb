' Manages the add and edit panel of the point item shop form: choosing and storing an item image,
' switching between add and update mode, checking the inputs and writing rows through OleDb
' commands. ItemImagePn_Click stores the picked JPEG under ItemLocation and a preview under its
' Thumb folder, then sets AddedImage, which InitializeAddItem requires before an add.
' InsertItemBtn_Click reads the button caption set by AddItemBtn_Click or EditItemBtn_Click to
' choose between InitializeAddItem and InitializeUpdateItems. The insert and update paths trim the
' text fields, then write to RewardItems, RedeemItem or UserItems depending on RewardChestChk and
' AddisBuy, binding values as positional "?" parameters whose order must follow each SQL column
' list.
Imports System.IO
Imports System.Threading
Imports System.Data
Imports System.Data.OleDb

Partial Public Class PointItemShop
    Inherits System.Windows.Forms.Form

#Region "ADD OR EDIT AN ITEM"
    ''' <summary>
    ''' Both the image panel and Label11 run this handler. The name check comes before any file
    ''' work, so no image is stored while the item name is empty. The stored file is named from
    ''' ItemImageTx.Text, not from the file the user picks.
    ''' </summary>
    Private Sub ItemImagePn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemImagePn.Click, Label11.Click
        ItemImageLocation()
        If ItemProductTx.Text = "" Then
            MsgBox("Put an Item name first.")
            Exit Sub
        End If
        Try
            DisposeItemImage()
            InitializedThumImage()
            Dim openImgDialog As New OpenFileDialog
            ' The filter lists only files ending in .jpg.
            openImgDialog.Filter = "Image (*.jpeg)|*.jpg"
            openImgDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            Dim mLoc = ""
            Dim strImgName = ""
            If openImgDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                mLoc = openImgDialog.FileName
            End If
            ' FileName stays empty when the dialog is cancelled, so a cancel exits here. mLoc is
            ' filled only on OK.
            If openImgDialog.FileName = "" Then 'No File Selected
                Exit Sub
            Else
                DisposeItemImage()
                ' If a file with the target name already exists, the user must confirm. No keeps
                ' the existing file. Yes replaces it with a thumbnail made by CreateThumbnail at
                ' size 256. When no file has that name, the picked file is copied unchanged.
                If My.Computer.FileSystem.FileExists(ItemLocation & ItemImageTx.Text) Then
                    Dim Input As Integer = MessageBox.Show("This image has the same name," & vbNewLine & vbNewLine & _
                                    "and it will be replaced? ", "Add an Item to Redeem Point Shop", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                    If Input = DialogResult.No Then
                        Exit Sub
                    ElseIf Input = DialogResult.Yes Then
                        ' The preview is released before the file is deleted. The pause gives the
                        ' release time to take effect.
                        ItemImagePn.BackgroundImage.Dispose()
                        Thread.Sleep(300)
                        Try
                            My.Computer.FileSystem.DeleteFile(ItemLocation & ItemImageTx.Text) 'Try if Image is free of process to be deleted
                        Catch ex As Exception  'If image is on process to be deleted.
                            ' If the delete throws, the old file stays and the new image gets a
                            ' numeric prefix instead. ImgNum is raised until ImgNum & name is
                            ' free. For example, with 0photo.jpg and 1photo.jpg taken and ImgNum
                            ' at 0, the name becomes 2photo.jpg. ImgNum is not reset here, so
                            ' later renames start from its last value.
                            While My.Computer.FileSystem.FileExists(ItemLocation & ImgNum & ItemImageTx.Text) 'Auto rename if existing
                                ImgNum += 1
                            End While
                            ItemImageTx.Text = ImgNum & ItemImageTx.Text
                        End Try
                        CreateThumbnail(256, mLoc, ItemLocation & ItemImageTx.Text)
                    End If
                Else
                    ' Reached only when no file with the target name exists.
                    My.Computer.FileSystem.CopyFile(mLoc, ItemLocation & ItemImageTx.Text)
                End If
            End If
            ' Each preview gets a new ImageCache_N.jpg instead of overwriting an earlier one.
            While My.Computer.FileSystem.FileExists(ItemLocation & "Thumb\" & "ImageCache_" & ImageCache & ".jpg") 'Auto increment Imagecache
                ImageCache += 1
            End While
            ' The preview is made from the picked source file at size 140 and then loaded from the
            ' cache file, not from the stored item image.
            CreateThumbnail(140, mLoc, ItemLocation & "Thumb\" & "ImageCache_" & ImageCache & ".jpg")
            ItemImagePn.BackgroundImage = ImageFromFile(ItemLocation & "Thumb\" & "ImageCache_" & ImageCache & ".jpg")
            ' AddedImage is set only after the preview loads without throwing. InitializeAddItem
            ' refuses to add until it is True.
            AddedImage = True
        Catch ex As Exception
            ' Any failure while picking, copying or previewing ends here without setting
            ' AddedImage.
            MsgBox("Adding Image: " & ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Switches the panel to update mode. The caption "UPDATE" is what InsertItemBtn_Click tests to
    ''' route the save to InitializeUpdateItems.
    ''' </summary>
    Private Sub EditItemBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditItemBtn.Click
        EditPanelSw()
        AddItemBtn.ForeColor = Color.FromArgb(128, 128, 255)
        EditItemBtn.ForeColor = Color.White
        Label1.Text = "Item Name                     ID:"
        InsertItemBtn.Text = "UPDATE"
        InsertItemBtn.Enabled = True
        ItemCategoryTx.Enabled = False
        ' This overrides the state EditPanelSw just set, so the list stays usable for choosing the
        ' item to update.
        ItemShopLV1.Enabled = True
        ' The item name can be edited only for Daily Spin Rewards. For other reward types it is
        ' locked during an update.
        If RewardTypeCbx.Text = "Daily Spin Rewards" Then
            ItemProductTx.Enabled = True
        Else
            ItemProductTx.Enabled = False
        End If
        ' An empty ItemIDLbl means no item is selected yet. This only warns; the switch to update
        ' mode has already happened.
        If ItemIDLbl.Text = Nothing Then MsgBox("Please Select an Item to be updated!")
    End Sub

    Private Sub AddItemBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddItemBtn.Click
        ' Add mode opens while A is True or fewer than 10 items are listed. For example, with 9
        ' items it opens, but with 10 items and A False the limit message is shown instead.
        If A = True Or ItemShopLV1.Items.Count < 10 Then
            EditPanelSw()
            AddItemBtn.ForeColor = Color.White
            EditItemBtn.ForeColor = Color.FromArgb(128, 128, 255)
            Label1.Text = "Item Name:"
            InsertItemBtn.Text = "ADD ITEM"
            InsertItemBtn.Enabled = True
            ItemCategoryTx.Enabled = True
            ' The fields and the preview are cleared so a new item starts blank.
            ResetFields()
            DisposeItemImage()
            InitializedThumImage()
        Else
            If A = False Then
                If ItemShopLV1.Items.Count >= 10 Then
                    MsgBox("Max items limit to 10, to remove add limitations you have to buy this software!")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles EditPnl and keeps ItemShopLV1 in the opposite state, so the list is locked while the
    ''' panel is open. Callers that need a set state adjust the controls again afterwards.
    ''' </summary>
    Sub EditPanelSw()
        If EditPnl.Enabled = False Then
            EditPnl.Enabled = True
            ItemShopLV1.Enabled = False
        Else
            If EditPnl.Enabled = True Then
                EditPnl.Enabled = False
                ItemShopLV1.Enabled = True
            End If
        End If
    End Sub

    Private Sub InsertItemBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertItemBtn.Click
        If ItemCategoryTx.Text = Nothing Then
            MsgBox("Pls. Choose Item Category")
            ItemCategoryTx.Select()
            Exit Sub
        End If
        ' A point value below 2 needs a Yes to continue. For example, 1 point shows the prompt and
        ' 2 goes straight on. Both accepted paths jump to y.
        If ItemPointsTx.Value >= 2 Then
            GoTo y
        Else
            Dim Input1 As Integer = MessageBox.Show("The Item Points is only " & vbNewLine & vbNewLine & _
                        "[" & ItemPointsTx.Value & "pt.]" & vbNewLine & vbNewLine & "are you sure? ", "Add an Item to Redeem Point Shop", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If Input1 = DialogResult.No Then
                Exit Sub
            Else
                If Input1 = DialogResult.Yes Then
                    GoTo y
                End If
            End If
        End If
y:
        ' The caption set by AddItemBtn_Click or EditItemBtn_Click picks add or update. Any other
        ' caption skips both, but the controls below are still reset.
        If InsertItemBtn.Text = "ADD ITEM" Then
            InitializeAddItem()
        ElseIf InsertItemBtn.Text = "UPDATE" Then
            InitializeUpdateItems()
        End If
        ' These are cleared after every attempt, even when a check inside the add or update path
        ' stopped it.
        SendToBtn.Enabled = False
        RewardChestChk.Checked = False
        Points2HourChk.Checked = False
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ResetFields()
        ' The steps after Me.Close() still run in this handler: admin access is restored and the
        ' item list is reloaded.
        Me.Close()
        AdminItemShopAccess = True
        CalteLor.restartITP()
        loadItemShop()
    End Sub

    ''' <summary>
    ''' Returns every add and edit input to its default. Points, availability and the speed-up timer
    ''' go to 1. Fields that the repeat-voucher path in InitializeAddItem disabled are enabled
    ''' again.
    ''' </summary>
    Sub ResetFields()
        ItemIDLbl.Text = Nothing
        ItemProductTx.Text = Nothing
        ItemPointsTx.Value = 1
        ItemAvailabilityTx.Value = 1
        ItemImageTx.Text = Nothing
        ItemDecscriptionTx.Text = Nothing
        EcodeText1Tx.Text = Nothing
        EcodeText2Tx.Text = Nothing
        ItemProductTx.Enabled = True
        ItemPointsTx.Enabled = True
        ItemAvailabilityTx.Enabled = True
        ItemImagePn.Enabled = True
        SpeedupTimerNum.Value = 1
        Points2HourChk.Checked = False
    End Sub

    ''' <summary>
    ''' Used for every category other than vouchers. If AddItem fails, the panel stays filled so the
    ''' user can correct it. On success the image, fields and panel are cleared and the list is
    ''' reloaded.
    ''' </summary>
    Sub TryToAddThisItem()
        If Not AddItem() Then Exit Sub
        DisposeItemImage()
        InitializedThumImage()
        ResetFields()
        InsertItemBtn.Enabled = False
        EditPnl.Enabled = False
        loadItemShop()
    End Sub

    Private Sub ItemCategoryTx_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemCategoryTx.SelectedIndexChanged
        ' The combo is disabled while the panel is adjusted and enabled again at the end.
        ItemCategoryTx.Enabled = False
        If ItemCategoryTx.Text = "Items" Then

            EcodePnl.Enabled = False
            EcodePnl.Visible = False
            ' Items allow up to 10000 in stock and restore the value kept in StockStoreInt. Items
            ' also hide the e-code panel, while Special Items leave it as it was.
            ItemAvailabilityTx.Maximum = 10000
            ItemAvailabilityTx.Value = StockStoreInt
            SpecialItemPn.Enabled = False
            RankReqCmb.Enabled = True
            LevelRequiredNum.Enabled = True

        ElseIf ItemCategoryTx.Text = "Vouchers/E-codes" Then

            ' Vouchers allow up to 1000 only when gstimercard is True. Otherwise availability is
            ' fixed at 1.
            If gstimercard = True Then
                ItemAvailabilityTx.Maximum = 1000
            Else
                ItemAvailabilityTx.Maximum = 1
                ItemAvailabilityTx.Value = 1
            End If

            EcodePnl.Visible = True
            EcodePnl.Enabled = True

            If RewardTypeCbx.Text = "Daily Spin Rewards" Then
                SpecialItemPn.Enabled = True
            Else
                SpecialItemPn.Enabled = False
            End If
        ElseIf ItemCategoryTx.Text = "Special Items" Then
            ' The current availability is saved in StockStoreInt before it can be forced to 1, so
            ' switching back to Items restores it. For example, 50, then Special Items (which
            ' shows 1), then Items gives 50 again.
            StockStoreInt = ItemAvailabilityTx.Value
            If Points2HourChk.Checked = True Then
                ItemAvailabilityTx.Maximum = 1000
            ElseIf Points2HourChk.Checked = False Then
                ItemAvailabilityTx.Maximum = 1
                ItemAvailabilityTx.Value = 1
            End If
            If RewardTypeCbx.Text = "Daily Spin Rewards" Then
                SpecialItemPn.Enabled = True
            Else
                SpecialItemPn.Enabled = False
            End If
            ShowRewardCategory()
        Else
            ' Any unknown category text falls back to Items.
            ItemCategoryTx.Text = "Items"
        End If
        ItemCategoryTx.Enabled = True
    End Sub

    ''' <summary>
    ''' Enables the reward chest option for special items, but makes it visible only when
    ''' CalteLor.MemberLvl.Text equals 3.
    ''' </summary>
    Sub ShowRewardCategory()
        RewardChestChk.Enabled = True
        If CalteLor.MemberLvl.Text = 3 Then
            RewardChestChk.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Unchecking RewardChestChk also sends AddItem and UpdateItem back to the non-reward tables,
    ''' since both choose their table by this box.
    ''' </summary>
    Sub HideRewardCategory()
        RewardChestChk.Checked = False
        RewardChestChk.Enabled = False
        RewardChestChk.Visible = False
    End Sub

    Sub InitializeAddItem()

        ' The checks run in order (required boxes, then the image, then the voucher code) and stop
        ' at the first failure with a message.
        If ItemProductTx.Text = Nothing Or ItemImageTx.Text = Nothing Or ItemDecscriptionTx.Text = Nothing Then
            MsgBox("Please Complete the Boxes")
            Exit Sub
        End If

        If AddedImage = False Then
            MsgBox("Please insert an image!")
            Exit Sub
        End If

        If ItemCategoryTx.Text = "Vouchers/E-codes" And EcodeText1Tx.Text = Nothing Then
            MsgBox("Vouchers or E-codes needs a Username/Password or PIN-Codes")
            EcodeText1Tx.Focus()
            Exit Sub
        End If

        ' Vouchers call AddItem directly so the panel can stay filled for another code.
        If ItemCategoryTx.Text = "Vouchers/E-codes" Then

            If Not AddItem() Then
                CloseItemShopCon()
                Exit Sub
            End If
            If RewardChestChk.Checked = True Then
                loadItemRewards()
            ElseIf RewardChestChk.Checked = False Then
                loadItemShop()
            End If

            ' When GSTimeCardMode is False, the user may add the same voucher again. Yes clears
            ' only the code boxes and locks the other fields until ResetFields enables them again.
            ' No clears everything.
            If GSTimeCardMode = False Then
                Dim Input1 As Integer = MessageBox.Show("Add another Same Item Voucher or E-Codes?,", "Voucer/E-Codes", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                If Input1 = DialogResult.No Then
                    InsertItemBtn.Enabled = False
                    ResetFields()
                    EditPnl.Enabled = False
                    loadItemShop()
                    Exit Sub
                ElseIf Input1 = DialogResult.Yes Then
                    EcodeText1Tx.Text = Nothing
                    EcodeText2Tx.Text = Nothing
                    EcodeText1Tx.Focus()
                    ItemProductTx.Enabled = False
                    ItemCategoryTx.Enabled = False
                    ItemImagePn.Enabled = False
                    ItemPointsTx.Enabled = False
                    ItemShopLV1.Enabled = False
                    RankReqCmb.Enabled = False
                End If
            End If
        Else
            TryToAddThisItem()
        End If
        ' The shop connection is closed on every path that gets past the checks.
        CloseItemShopCon()
    End Sub

    ''' <summary>
    ''' Builds and runs one INSERT and returns whether it succeeded. Any exception, including bad
    ''' rank text or a database error, shows a message and returns False before the success message
    ''' and the list reload.
    ''' </summary>
    Function AddItem() As Boolean
        Try
        Dim SplitReReqRank() As String = RankReqCmb.Text.Split(":")
        ' The rank ID is the second-to-last ":"-separated part of the combo text, e.g. "A:7:B"
        ' gives 7 and "Gold:4:" gives 4. Text without a colon has no such part and throws here,
        ' inside the Try, as does a part that is not numeric.
        RankID = SplitReReqRank(SplitReReqRank.Length - 2)
        ' With RewardChestChk unchecked, AddisBuy picks the table. True writes one UserItems row
        ' with a count of 1. False writes a RedeemItem row with the chosen availability.
        If AddisBuy = True Then
            RedeemOrUserItems = "UserItems"
            ItemCount = 1
        ElseIf AddisBuy = False Then
            RedeemOrUserItems = "RedeemItem"
            ItemCount = ItemAvailabilityTx.Value
        End If
            Dim Revealed As Boolean
            Revealed = False
            Dim GSMixMatch As Boolean
            GSMixMatch = True
            ConnectItemShop()

            removeapostrophe()
            ' Plain items are always stored with a time duration of 0. The control is reset as
            ' well.
            If ItemCategoryTx.Text = "Items" Then
                TimeDurationNum.Value = 0
            End If
            Dim REWARD_TYPE As Integer
            Dim ITEM_TYPE As Integer
            ' Type codes: Inborn Rewards give 1 and 1. Refferal Cards give reward type 2, with
            ' item type 2048 or 1024 from the radio buttons (or 1 if neither is checked). Daily
            ' Spin Rewards give 3 and 1. Any other text keeps 1 and 1. For example, a referred
            ' card gives 2 and 1024.
            REWARD_TYPE = 1
            ITEM_TYPE = 1
            If RewardTypeCbx.Text = "Inborn Rewards" Then
                REWARD_TYPE = 1
                ITEM_TYPE = 1
            ElseIf RewardTypeCbx.Text = "Refferal Cards" Then 'REWARD TYPE 
                REWARD_TYPE = 2
                If ReferrerRd.Checked Then
                    ITEM_TYPE = 2048 '2048 - Referrer Card
                ElseIf ReferredRd.Checked Then
                    ITEM_TYPE = 1024 '1024 - Referred Card
                End If
            ElseIf RewardTypeCbx.Text = "Daily Spin Rewards" Then
                REWARD_TYPE = 3
            End If
            Dim TRADABLE_TYPE As Integer = 0
            If TradableChk.Checked = True Then
                TRADABLE_TYPE = 1 'TRADABLE
            End If

            If RewardChestChk.Checked = True Then
                ' Reward chest rows get literal empty e-code columns, leaving 15 placeholders. The
                ' 15 arguments must follow the column order, with REWARD_TYPE going to
                ' RewardItemType and ITEM_TYPE to ITEMIDNUMBER.
                CMD_SHOP = New OleDb.OleDbCommand("INSERT INTO RewardItems (ItemReward, RewardPoints, RewardCategory, RewardAvailability, " & _
                                                  "RewardDecscription, RewardImage, RewardEcode1, RewardEcode2, RewardItemType, SpeedupTimer, " & _
                                                  "PointBoost, LevelRequired, RankRequired, TimeDuration, USERIDNUMBER, Tradable, ITEMIDNUMBER) VALUES (" & _
                                                  "?, ?, ?, ?, ?, ?, '', '', ?, ?, ?, ?, ?, ?, ?, ?, ?)", STRCON_SHOP)
                AddShopParameters(CMD_SHOP, ItemProductTx.Text, ItemPointsTx.Value, ItemCategoryTx.Text, ItemCount, _
                                  ItemDecscriptionTx.Text, ItemImageTx.Text, REWARD_TYPE, SpeedupTimerNum.Value, _
                                  PointBoostNum.Value, LevelRequiredNum.Value, RankID, TimeDurationNum.Value, CalteLor.UserIDLbl.Text, TRADABLE_TYPE, ITEM_TYPE)
            ElseIf RewardChestChk.Checked = False Then
                ' 17 placeholders and 17 arguments. These rows always get RewardItemType 0 and
                ' Revealed False, and REWARD_TYPE and ITEM_TYPE are not written.
                CMD_SHOP = New OleDb.OleDbCommand("INSERT INTO " & RedeemOrUserItems & " (ItemProduct, ItemPoints, ItemCategory, ItemAvailability, " & _
                                                  "ItemDecscription, ItemImage, EcodeText1, EcodeText2, RewardItemType, Revealed, " & _
                                                  " SpeedupTimer, " & _
                                                  " PointBoost, " & _
                                                  " LevelRequired, RankRequired, TimeDuration, Tradable, USERIDNUMBER) VALUES (" & _
                                                  "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", STRCON_SHOP)
                AddShopParameters(CMD_SHOP, ItemProductTx.Text, ItemPointsTx.Value, ItemCategoryTx.Text, ItemCount, _
                                  ItemDecscriptionTx.Text, ItemImageTx.Text, EcodeText1Tx.Text, EcodeText2Tx.Text, 0, Revealed, SpeedupTimerNum.Value, PointBoostNum.Value, LevelRequiredNum.Value, RankID, TimeDurationNum.Value, TRADABLE_TYPE, CalteLor.UserIDLbl.Text)
            End If
            CMD_SHOP.ExecuteReader()
            CloseItemShopCon()
        Catch ex As Exception
            MsgBox("Add ItemShop: " & ex.Message)
            Return False
        End Try
        ' The success message appears only for shop additions, not when AddisBuy is True.
        If AddisBuy = False Then MsgBox("Item Added Successfully!")
        ItemShopLV1.Enabled = True
        If RewardChestChk.Checked = True Then
            loadItemRewards()
        ElseIf RewardChestChk.Checked = False Then
            loadItemShop()
        End If
        Return True
    End Function

    Sub InitializeUpdateItems()
        ' Uses the same box and voucher checks as adding, but has no image check.
        If ItemProductTx.Text = Nothing Or ItemImageTx.Text = Nothing Or ItemDecscriptionTx.Text = Nothing Then
            MsgBox("Please Complete the Boxes")
            Exit Sub
        End If

        If ItemCategoryTx.Text = "Vouchers/E-codes" And EcodeText1Tx.Text = Nothing Then
            MsgBox("Vouchers or E-codes needs a Username/Password or PIN-Codes")
            EcodeText1Tx.Focus()
            Exit Sub
        End If
        ' The panel is disabled before UpdateItem runs, so it stays disabled even if the update
        ' fails.
        EditPnl.Enabled = False
        UpdateItem()
    End Sub

    ''' <summary>
    ''' Builds one UPDATE keyed by ItemIDLbl.Text: RewardID for reward chest rows and IDNUMBER for
    ''' RedeemItem rows. UserItems rows are not updated here.
    ''' </summary>
    Sub UpdateItem()
        If ItemProductTx.Text <> "" Then
            Try
                Dim Revealed As Boolean
                Revealed = False
                Dim GSMixMatch As Boolean
                GSMixMatch = True
                ' Trimming happens only when the item name is not empty.
                removeapostrophe()

                Dim REWARD_TYPE As Integer
                Dim ITEM_TYPE As Integer
                REWARD_TYPE = 1
                ITEM_TYPE = 1
                If RewardTypeCbx.Text = "Inborn Rewards" Then
                    REWARD_TYPE = 1
                    ITEM_TYPE = 1
                ElseIf RewardTypeCbx.Text = "Refferal Cards" Then 'REWARD TYPE 
                    REWARD_TYPE = 2
                    If ReferrerRd.Checked Then
                        ITEM_TYPE = 2048 '2048 - Referrer Card
                    ElseIf ReferredRd.Checked Then
                        ITEM_TYPE = 1024 '1024 - Referred Card
                    End If
                ElseIf RewardTypeCbx.Text = "Daily Spin Rewards" Then
                    ' The spin level and rank settings are saved first, through a separate
                    ' connection. A failure there only shows a message, and the item update still
                    ' runs.
                    SaveDailySpinRequired()
                    REWARD_TYPE = 3
                End If
                Dim TRADABLE_TYPE As Integer = 0
                If TradableChk.Checked = True Then
                    TRADABLE_TYPE = 1 'TRADABLE
                End If

                ConnectItemShop()
                If RewardChestChk.Checked = True Then
                    If RewardTypeCbx.Text = "Daily Spin Rewards" Then
                        ' 17 placeholders, filled in order. SLOT receives the item name, the same
                        ' value as ItemReward. Availability is set to 1 and the level and rank
                        ' requirements to 0 in the SQL itself.
                        CMD_SHOP = New OleDb.OleDbCommand("UPDATE RewardItems SET ItemReward=?, SLOT=?, CHANCE=?, RewardPoints=?, RewardCategory=?, RewardAvailability=1, " & _
                                                  "RewardDecscription=?, RewardImage=?, RewardEcode1=?, RewardEcode2=?, SpeedupTimer=?, PointBoost=?, " & _
                                                  "LevelRequired=0, RankRequired=0, TimeDuration=?, RewardItemType=?, Tradable=?, USERIDNUMBER=?, " & _
                                                  "ITEMIDNUMBER=? WHERE RewardID=?", STRCON_SHOP)
                        AddShopParameters(CMD_SHOP, ItemProductTx.Text, ItemProductTx.Text, ChanceNum.Value, ItemPointsTx.Text, ItemCategoryTx.Text, _
                                          ItemDecscriptionTx.Text, ItemImageTx.Text, EcodeText1Tx.Text, EcodeText2Tx.Text, SpeedupTimerNum.Value, PointBoostNum.Value, _
                                          TimeDurationNum.Value, REWARD_TYPE, TRADABLE_TYPE, CalteLor.UserIDLbl.Text, _
                                          ITEM_TYPE, ItemIDLbl.Text)
                    Else
                        ' 12 placeholders. This form leaves the e-code, speed-up, boost and
                        ' duration columns unchanged.
                        CMD_SHOP = New OleDb.OleDbCommand("UPDATE RewardItems SET ItemReward=?, RewardPoints=?, RewardCategory=?, RewardAvailability=1, " & _
                                                  "RewardDecscription=?, RewardImage=?, " & _
                                                  "LevelRequired=?, RankRequired=?, RewardItemType=?, Tradable=?, USERIDNUMBER=?, " & _
                                                  "ITEMIDNUMBER=? WHERE RewardID=?", STRCON_SHOP)
                        AddShopParameters(CMD_SHOP, ItemProductTx.Text, ItemPointsTx.Text, ItemCategoryTx.Text, _
                                          ItemDecscriptionTx.Text, ItemImageTx.Text, _
                                          LevelRequiredNum.Value, RankID, REWARD_TYPE, TRADABLE_TYPE, CalteLor.UserIDLbl.Text, _
                                          ITEM_TYPE, ItemIDLbl.Text)
                    End If

                ElseIf RewardChestChk.Checked = False Then
                    ' 18 placeholders, ending with the key. UpdateItem does not parse RankReqCmb,
                    ' so RankID keeps whatever value it last received.
                    CMD_SHOP = New OleDb.OleDbCommand("UPDATE RedeemItem SET ItemProduct=?, ItemPoints=?, ItemCategory=?, ItemAvailability=?, " & _
                                                  "ItemDecscription=?, ItemImage=?, " & _
                                                  "EcodeText1=?, EcodeText2=?, SpeedupTimer=?, PointBoost=?, " & _
                                                  "LevelRequired=?, RankRequired=?, TimeDuration=?, RewardItemType=?, Revealed=?, Tradable=?, " & _
                                                  "USERIDNUMBER=? WHERE IDNUMBER=?", STRCON_SHOP)
                    AddShopParameters(CMD_SHOP, ItemProductTx.Text, ItemPointsTx.Text, ItemCategoryTx.Text, ItemAvailabilityTx.Text, _
                                      ItemDecscriptionTx.Text, ItemImageTx.Text, _
                                      EcodeText1Tx.Text, EcodeText2Tx.Text, SpeedupTimerNum.Value, PointBoostNum.Value, _
                                      LevelRequiredNum.Value, RankID, TimeDurationNum.Value, 0, Revealed, TRADABLE_TYPE, _
                                      CalteLor.UserIDLbl.Text, ItemIDLbl.Text)
                End If
                CMD_SHOP.ExecuteReader()
                CloseItemShopCon()
            Catch ex As Exception
                MsgBox("Update ItemShop: " & ex.Message)
                Exit Sub
            Finally
                ' Finally closes the connection on failure too. Because the Catch exits, a failed
                ' update skips the list reload below.
                CloseItemShopCon()
            End Try
            If RewardChestChk.Checked = True Then
                loadItemRewards()
            ElseIf RewardChestChk.Checked = False Then
                loadItemShop()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes the spin level and rank requirement to the Settings row whose SettingsID is 1. The
    ''' values are joined into the SQL text, so reqRankID must hold a number. Finally closes the
    ''' settings connection on both paths.
    ''' </summary>
    Sub SaveDailySpinRequired()
        Try
            Connectsetting_SET()
            CMD_SET = New OleDb.OleDbCommand("UPDATE Settings SET LevelRequired=" & SpinLevelReqNum.Value & ", RankRequired=" & reqRankID & " WHERE SettingsID=" & 1 & "", STRCON_SET)
            CMD_SET.ExecuteReader()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            ConnectionClose_SET()
        End Try
    End Sub
    ''' <summary>
    ''' Trims leading and trailing whitespace from the five text fields and writes the results back
    ''' to the controls, so the shown text matches what is stored. Apostrophes are left in place.
    ''' </summary>
    Sub removeapostrophe()
        ItemProductTx.Text = ItemProductTx.Text.Trim
        ItemDecscriptionTx.Text = ItemDecscriptionTx.Text.Trim
        ItemImageTx.Text = ItemImageTx.Text.Trim
        EcodeText1Tx.Text = EcodeText1Tx.Text.Trim
        EcodeText2Tx.Text = EcodeText2Tx.Text.Trim
    End Sub

    ''' <summary>
    ''' OleDb binds parameters by position, so each value is added under "?" in argument order, and
    ''' the caller's order must match the placeholders in its SQL. Each call appends to the
    ''' command's existing parameters, so it expects a new command.
    ''' </summary>
    Private Sub AddShopParameters(ByVal cmd As OleDbCommand, ByVal ParamArray values() As Object)
        For Each value As Object In values
            cmd.Parameters.AddWithValue("?", value)
        Next
    End Sub

#End Region


End Class
