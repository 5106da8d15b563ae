''' <summary>
''' The point system's jobs, run in this process through the program's own routines, forms and tile
''' handlers against a fresh share. Besides the seeded admin there are two players: ann (id 2,
''' logged in) and bob (id 3). Message boxes are closed as they come up and collected in Shown,
''' with the exceptions that reach the message loop.
''' </summary>
Public Class PointSystemTests
    Implements IDisposable

    ''' <summary>
    ''' F is the project's default-form collection, and Main is the main form's default instance,
    ''' whose routines the tests call.
    ''' </summary>
    Private ReadOnly F As Global.CalteLor.My.MyProject.MyForms = Global.CalteLor.My.MyProject.Forms
    Private ReadOnly Main As Global.CalteLor.CalteLor = F.CalteLor
    ''' <summary>
    ''' Holds the text of every message box and every exception met; most tests end by asserting
    ''' that it is empty.
    ''' </summary>
    Private ReadOnly Shown As New List(Of String)
    ''' <summary>
    ''' Looks for open message boxes every 200 ms.
    ''' </summary>
    Private ReadOnly Closer As New Timer With {.Interval = 200}

    Public Sub New()
        TestShare.CopyThemesBesideTestHost()
        TestShare.Rebuild()
        ' The empty HistoryLogs let the tests find the entries appended to them.
        TestShare.Query("dbase.mdb", "INSERT INTO TBLLOGIN (IDNUMBER, USER_NAME, HistoryLogs) VALUES (2, 'ann', ''), (3, 'bob', '')")
        ' ann: 190 played minutes (3 h, level 3), 600 ranking minutes (10 h, rank 7 Bronze-II).
        TestShare.Query("Accounts.mdb", "INSERT INTO ACCOUNTS (USER_NAME, USERID, MyPoints, PlayedMinutes, MyRanking, PlayedHours) VALUES ('ann', 2, 100, 190, 600, 80000), ('bob', 3, 0, 60, 60, 90000)")
        AddHandler Closer.Tick, Sub()
                                    ' Boxes are found by type name, and their text is read from
                                    ' the private msgbox_text field by reflection. ToList takes a
                                    ' snapshot because closing a box changes OpenForms during the
                                    ' loop.
                                    For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                        Shown.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                        box.Close()
                                    Next
                                End Sub
        Closer.Start()
        ' Exceptions that reach the message loop are recorded as well, so Assert.Empty(Shown) also
        ' fails on them.
        AddHandler Application.ThreadException, AddressOf Caught
        ' Devariable and the theme load come before the settings below, and login comes last so it
        ' runs under those settings.
        Devariable()
        Main.LoadThemesDb()
        MessageBoxIMG = True
        licenseLevel = 2 : PointSystem = True : RankPointsEnabled = True : LevelHardProgress = False
        EnableRankDown = False : ChestRewards = False
        LogIn("ann", "2")
    End Sub

    Private Sub Caught(sender As Object, e As Threading.ThreadExceptionEventArgs)
        Shown.Add(e.Exception.ToString())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Stop()
        RemoveHandler Application.ThreadException, AddressOf Caught
        ' Main's Timer2 is stopped so no point-system tick runs after the test.
        Main.Timer2.Stop()
        ' Setting the default forms to Nothing disposes them, so each test opens them fresh.
        F.PointItemShop = Nothing : F.Bag = Nothing : F.SendTo = Nothing : F.DailySpin = Nothing
        F.TopPlayers = Nothing : F.MyProfile = Nothing : F.NotifMsg = Nothing
    End Sub

    ''' <summary>What LoginButton does for the point system: labels, then the ACCOUNTS row.</summary>
    Private Sub LogIn(name As String, id As String)
        Main.nameLbl.Text = name : Main.UserIDLbl.Text = id : Main.MemberLvl.Text = "0" : Main.loginStatus.Text = "in"
        ' Reads the player's ACCOUNTS row into the point-system values, as login does.
        Main.ConnectPlayerPointSystemDbase()
    End Sub

    Private Shared Sub Click(c As Control)
        ' Control.OnClick is protected, so it is invoked by reflection; this raises Click on
        ' panels, which have no PerformClick. DoEvents then runs whatever the handler queued.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub LoginSetsLevelAndRankAfterTheRankDownForAbsence()
        ' Rank down is on: the absence below is past HoursAbsent's 72, and each absent hour costs
        ' 1 ranking minute.
        EnableRankDown = True : HoursAbsent = 72 : RankExpDownPH = 1
        ' The last login is set 100.5 h back through the private field. The expected 500 shows
        ' that only whole hours count, so the half hour keeps the count at 100 while the test
        ' runs.
        GetType(Global.CalteLor.CalteLor).GetField("LastLoginStr", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Main, Now.AddHours(-100.5))
        Main.StartPointSystem()
        ' Stopped so that no tick changes the values being asserted.
        Main.Timer2.Stop()
        ' 100 h absent take 100 ranking minutes: 500 min = 8 h reach RankLv(6) = 7 but not 9.
        Assert.Equal(500, MyRanking)
        Assert.Equal(6, RankNumber)
        Assert.Equal("Bronze-I", Main.RankLbl.Text)
        ' Bronze-I's rank points, compared to six digits.
        Assert.Equal(0.09, RankPts, 6)
        ' 190 played minutes are 3 whole hours, which is level 3.
        Assert.Equal(3, MyLevel)
        Assert.Equal("Lvl. 3", Main.LevelLbl.Text)
        Assert.Empty(Shown)
        ' Whole hours count: 120 played minutes are 2 h, level 2.
        PlayedMinutes = 120
        Main.LevellingSystem()
        Assert.Equal(2, MyLevel)
    End Sub

    <Fact>
    Public Sub ACompletedBarPaysPointsAndSavesThem()
        ' A bar whose progress has reached its limit of 10 pays 2 points: 100 + 2 = 102, and the
        ' progress is saved back as 0.
        PointsPerComplete = 2 : ProgressBarTimeLimit = 10 : MyMainProgress = 10
        Main.MyPointSystemDoWork()
        Dim acct As Object() = Row("Accounts.mdb", "SELECT MyPoints, MyRank, MyLevel, MyMainProgress FROM ACCOUNTS WHERE USER_NAME='ann'")
        Assert.Equal(102.0, CDbl(acct(0)))
        Assert.Equal("Bronze-II", acct(1))
        Assert.Equal(3L, acct(2))
        Assert.Equal(0L, acct(3))
        ' The next bar adds Bronze-II's rank points.
        MyMainProgress = 10
        ' 102 + 2 + Bronze-II's 0.105 rank points = 104.105.
        Main.MyPointSystemDoWork()
        Assert.Equal(104.105, CDbl(Row("Accounts.mdb", "SELECT MyPoints FROM ACCOUNTS WHERE USER_NAME='ann'")(0)), 6)
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub BuyingTakesPointsAndStockAndPutsTheItemInTheBag()
        ' Card 5 costs 30 points, has 2 in stock and needs rank 3; Card 6 costs 20 points, has 1
        ' in stock and needs rank 1.
        TestShare.Query("ItemShop.mdb", "INSERT INTO RedeemItem (ItemProduct, ItemPoints, ItemCategory, ItemAvailability, ItemDecscription, ItemImage, EcodeText1, SpeedupTimer, RankRequired) VALUES ('Card 5', 30, 'Vouchers/E-codes', 2, 'A card', 'Card 5.jpg', 'CODE-5', 1, 3), ('Card 6', 20, 'Vouchers/E-codes', 1, 'A card', 'Card 6.jpg', 'CODE-6', 1, 1)")
        Click(Main.StorePn)
        Dim shop As Global.CalteLor.PointItemShop = F.PointItemShop
        ' A payout while the shop is open reloads the rank names; the item keeps its rank 3.
        Main.RankingSystem()
        shop.ItemShopLV1.Items(0).Selected = True
        shop.SelectMe()
        ' 100 − 30 leaves 70, the stock of 2 becomes 1, and the bag row copies the item with 1 in
        ' stock, rank 3 and its code.
        Click(shop.RedeemBtn)
        Assert.Equal(70.0, CDbl(Row("Accounts.mdb", "SELECT MyPoints FROM ACCOUNTS WHERE USER_NAME='ann'")(0)))
        Assert.Equal(1L, Row("ItemShop.mdb", "SELECT ItemAvailability FROM RedeemItem")(0))
        Dim bag As Object() = Row("ItemShop.mdb", "SELECT ItemProduct, ItemAvailability, RankRequired, EcodeText1, RewardItemType, Revealed FROM UserItems WHERE USERIDNUMBER=2")
        Assert.Equal({"Card 5", 1L, 3L, "CODE-5", 0L, False}, bag)
        Assert.Equal("Buy Successful!", shop.MsgDescLb.Text)
        ' The next item bought is recorded at its own price, not the one selected before it.
        shop.ItemShopLV1.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = "Card 6").Selected = True
        shop.SelectMe()
        Click(shop.RedeemBtn)
        ' The bag rows record 30 and 20, and 70 − 20 leaves 50.
        Assert.Equal({30L, 20L}, TestShare.Query("ItemShop.mdb", "SELECT ItemPoints FROM UserItems ORDER BY IDNUMBER").Select(Function(r) r(0)))
        Assert.Equal(50.0, CDbl(Row("Accounts.mdb", "SELECT MyPoints FROM ACCOUNTS WHERE USER_NAME='ann'")(0)))
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub AnAdminOpensAWheelSlotWithItsChanceAndSlot()
        Main.MemberLvl.Text = "3"
        Click(Main.StorePn)
        Dim shop As Global.CalteLor.PointItemShop = F.PointItemShop
        shop.RewardChestChk.Checked = True
        shop.RewardTypeCbx.Text = "Daily Spin Rewards"
        ' Picks the wheel row whose 20th column holds slot 5 of the seeded Daily Spin rewards.
        shop.ItemShopLV1.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(19).Text = "5").Selected = True
        shop.SelectMe()
        ' Selecting the row loads its chance of 10 and speed-up of 1 into the editors.
        Assert.Equal({10D, 1D}, {shop.ChanceNum.Value, shop.SpeedupTimerNum.Value})
        Assert.Equal("5", shop.IDslotTx.Text)
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub ANewPlayersLoyalChestGivesTheChestItems()
        TestShare.Query("ItemShop.mdb", "INSERT INTO RewardItems (ItemReward, RewardPoints, RewardCategory, RewardAvailability, RewardItemType) VALUES ('Cap', 5, 'Special Items', 1, 1), ('Mug', 8, 'Special Items', 1, 1)")
        ChestRewards = True
        LogIn("bob", "3")
        ' Both chest items land in bob's bag, Mug first by IDNUMBER although Cap was inserted
        ' first, and GiftLv becomes 1.
        Assert.Equal({"Mug", "Cap"}, TestShare.Query("ItemShop.mdb", "SELECT ItemProduct FROM UserItems WHERE USERIDNUMBER=3 ORDER BY IDNUMBER").Select(Function(r) r(0)))
        Assert.Equal(1L, Row("Accounts.mdb", "SELECT GiftLv FROM ACCOUNTS WHERE USER_NAME='bob'")(0))
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub ATrialAdminAddsAShopItem()
        ' A trial licence (licenseLevel 2, set in the constructor) combined with member level 3.
        Main.MemberLvl.Text = "3"
        Click(Main.StorePn)
        Dim shop As Global.CalteLor.PointItemShop = F.PointItemShop
        Click(shop.AddItemBtn)
        Assert.True(shop.EditPnl.Enabled)
        shop.ItemCategoryTx.Text = "Items"
        shop.ItemProductTx.Text = "Mouse"
        shop.ItemDecscriptionTx.Text = "USB mouse"
        shop.ItemPointsTx.Value = 50
        ' Only the number before the colon is stored, giving RankRequired 3.
        shop.RankReqCmb.Text = "3:Iron-III"
        ' Set once a picture is picked (an OpenFileDialog).
        GetType(Global.CalteLor.PointItemShop).GetField("AddedImage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(shop, True)
        Click(shop.InsertItemBtn)
        Assert.Equal({"Mouse", 50L, "Items", 3L, 0L, False}, Row("ItemShop.mdb", "SELECT ItemProduct, ItemPoints, ItemCategory, RankRequired, RewardItemType, Revealed FROM RedeemItem"))
        ' The success message is the only one shown.
        Assert.Equal({"Item Added Successfully!"}, Shown)
    End Sub

    <Fact>
    Public Sub UsingAVoucherShowsItsCodeAndABoostCardBoostsThePoints()
        ' The 1.1 s sleep puts the constructor's login more than a second before started, outside
        ' the window of accepted times below.
        Threading.Thread.Sleep(1100)
        Dim started As Date = Now
        ' ann holds a voucher with both codes, and a x2 boost that lasts 10 minutes.
        TestShare.Query("ItemShop.mdb", "INSERT INTO UserItems (ItemProduct, ItemPoints, ItemCategory, ItemAvailability, ItemDecscription, ItemImage, EcodeText1, EcodeText2, PointBoost, TimeDuration, USERIDNUMBER) VALUES " &
                        "('Card 5', 30, 'Vouchers/E-codes', 1, 'A card', 'Card 5.jpg', 'CODE-5', 'PW', 0, 0, 2), ('Boost x2', 10, 'Special Items', 1, 'Ten minutes', 'Boost.jpg', '', '', 2, 10, 2)")
        Click(Main.BagPn)
        Dim bag As Global.CalteLor.Bag = F.Bag
        For Each name As String In {"Card 5", "Boost x2"}
            bag.ItemBagLV1.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = name).Selected = True
            bag.SelectMe()
            bag.UseThisItem()
            ' UseThisItem turns OK into USE before the button is clicked.
            Assert.Equal("USE", bag.OKbtn.Text)
            Click(bag.OKbtn)
            If name = "Card 5" Then Assert.Equal({True, "CODE-5", "PW"}, {CObj(bag.VoucherEcardPn.Visible), bag.VouchEcodeText1Tx.Text, bag.VouchEcodeText2Tx.Text})
        Next
        Assert.Equal(3, PointBoostItem)
        ' The boost's 10 minutes are kept as 600 seconds.
        Assert.Equal(600, TimeDurationItem)
        Assert.True(BoostItemEnabled)
        ' Both used items are gone from every bag.
        Assert.Empty(TestShare.Query("ItemShop.mdb", "SELECT * FROM UserItems"))
        ' Both are logged as done at the time of use, not at the time the program started.
        Dim times As New List(Of String)
        ' Lists every second from started − 1 s to now + 1 s as a "[date] time" prefix.
        For s As Integer = -1 To CInt((Now - started).TotalSeconds) + 1
            Dim t As Date = started.AddSeconds(s)
            ' VB's Date-to-string prints only the date for midnight (t.Date) and only the time for
            ' day one (a Date built from the time's ticks), which gives the log's two parts.
            times.Add("[" & t.Date & "] " & New Date(t.TimeOfDay.Ticks))
        Next
        Dim logs As List(Of Object()) = TestShare.Query("ItemShop.mdb", "SELECT IDNUMBER, DATETIMELOG FROM TransSuccessLogs")
        Assert.Equal(2, logs.Count)
        ' Both log rows carry 2, ann's id.
        Assert.All(logs, Sub(l) Assert.Equal(2L, l(0)))
        ' A log passes if it starts with any listed second; on failure, the message shows the
        ' stored value.
        Assert.All(logs, Sub(l) Assert.True(times.Any(Function(x) CStr(l(1)).StartsWith(x)), CStr(l(1))))
        Assert.Contains("Used Item: Boost x2", CStr(Row("dbase.mdb", "SELECT HistoryLogs FROM TBLLOGIN WHERE IDNUMBER=2")(0)))
        Assert.True(Shown.Count = 0, String.Join(vbLf, Shown))
        ' The used item left the list, so sending asks for an item.
        PlerSendrankReq = 0
        Click(bag.SendToFriendBtn)
        Assert.Equal({"Please select an item to be send!"}, Shown)
    End Sub

    <Fact>
    Public Sub AReferralCardGivesItsReferrerEachRewardOnceAndAnUnknownCodeNothing()
        ' bob owns RF-BOB; RF-GONE, the code on Card B, belongs to nobody.
        TestShare.Query("dbase.mdb", "UPDATE TBLLOGIN SET MyReferralCode='RF-BOB' WHERE IDNUMBER=3")
        ' These two type-2 rewards are what a known code pays its referrer.
        TestShare.Query("ItemShop.mdb", "INSERT INTO RewardItems (ItemReward, RewardItemType, ITEMIDNUMBER) VALUES ('Cap', 2, 2048), ('Mug', 2, 2048)")
        TestShare.Query("ItemShop.mdb", "INSERT INTO UserItems (ItemProduct, ItemPoints, ItemCategory, ItemAvailability, ItemDecscription, ItemImage, RewardItemType, MyReferralCode, USERIDNUMBER) VALUES " &
                        "('Card A', 5, 'Special Items', 1, 'A card', 'Card.jpg', 2, 'RF-BOB', 2), ('Card B', 5, 'Special Items', 1, 'A card', 'Card.jpg', 2, 'RF-GONE', 2)")
        Click(Main.BagPn)
        Dim bag As Global.CalteLor.Bag = F.Bag
        For Each name As String In {"Card A", "Card B"}
            bag.ItemBagLV1.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = name).Selected = True
            bag.SelectMe()
            bag.UseThisItem()
            Click(bag.OKbtn)
        Next
        ' bob gets Cap and Mug once each from Card A. Since these are the only two rows left,
        ' ann's two cards are both used up, and Card B gives nothing but its message.
        Assert.Equal({"Cap", "Mug"}, TestShare.Query("ItemShop.mdb", "SELECT ItemProduct FROM UserItems WHERE USERIDNUMBER=3 ORDER BY ItemProduct").Select(Function(r) r(0)))
        Assert.Equal(2, TestShare.Query("ItemShop.mdb", "SELECT * FROM UserItems").Count)
        Assert.Equal({"Wrong Referral Code!"}, Shown)
    End Sub

    <Fact>
    Public Sub TheDailySpinPutsTheWonItemInTheBagAndRecordsTheDay()
        ' Only ID 4 keeps a chance among the type-3 rewards, so the wheel can land only on Prize
        ' 4.
        TestShare.Query("ItemShop.mdb", "UPDATE RewardItems SET CHANCE=0 WHERE RewardItemType=3 AND ID<>4")
        ' The wheel is reloaded after the change of chances.
        DailySpinVar.LoadRoulette()
        Main.SetBasicDate()
        ' No rank or level is needed, and up to 10 charges are allowed.
        DailySpinrankReq = 0 : levReq2Spint = 0 : DailySpinMaxChargeNum = 10
        ' ann holds an extra spin; charging is off (the setting's default).
        TestShare.Query("Accounts.mdb", "UPDATE ACCOUNTS SET DailySpinCount=1 WHERE USER_NAME='ann'")
        Click(Main.DailySpinPn)
        Dim spin As Global.CalteLor.DailySpin = F.DailySpin
        Assert.True(spin.btnSpin.Visible)
        Click(spin.btnSpin)
        Dim until As Date = Now.AddSeconds(15)
        ' The button hides when the spin ends; the loop pumps messages for up to 15 s.
        Do While spin.btnSpin.Visible AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.Equal({"Prize 4", 3L}, Row("ItemShop.mdb", "SELECT ItemProduct, RewardItemType FROM UserItems WHERE USERIDNUMBER=2"))
        ' Today's date, in MM/dd/yyyy form, marks the day as spun.
        Assert.Equal(Now.ToString("MM/dd/yyyy"), Row("Accounts.mdb", "SELECT DailySpin FROM ACCOUNTS WHERE USER_NAME='ann'")(0))
        ' The free spin neither used the extra spin nor charged.
        Assert.Equal({1L, 0L}, Row("Accounts.mdb", "SELECT DailySpinCount, DailySpinCharge FROM ACCOUNTS WHERE USER_NAME='ann'"))
        ' The next player on this PC, who has never spun, gets the spin (lastSpinDate was kept).
        F.DailySpin = Nothing
        Devariable()
        LogIn("bob", "3")
        Click(Main.DailySpinPn)
        ' bob, who has never spun, sees the button even though ann spun today.
        Assert.True(F.DailySpin.btnSpin.Visible)
        Assert.Empty(Shown)
        ' bob has the rank but not the level asked for.
        F.DailySpin = Nothing
        ' Level 99 is out of reach, so the button stays hidden and one message is shown.
        levReq2Spint = 99
        Click(Main.DailySpinPn)
        Assert.False(F.DailySpin.btnSpin.Visible)
        Assert.Single(Shown)
    End Sub

    <Fact>
    Public Sub SendingAnItemMovesItToTheOtherPlayersBag()
        TestShare.Query("ItemShop.mdb", "INSERT INTO UserItems (ItemProduct, ItemPoints, ItemCategory, ItemAvailability, ItemDecscription, ItemImage, EcodeText1, USERIDNUMBER) VALUES ('Card 5', 30, 'Vouchers/E-codes', 1, 'A card', 'Card 5.jpg', 'CODE-5', 2)")
        ' Fills RankNumber for ann before it is used as the requirement.
        Main.RankingSystem()
        ' ann is exactly at the rank needed to send.
        PlerSendrankReq = RankNumber
        Click(Main.BagPn)
        Dim bag As Global.CalteLor.Bag = F.Bag
        bag.ItemBagLV1.Items(0).Selected = True
        bag.SelectMe()
        Click(bag.SendToFriendBtn)
        Dim sendTo As Global.CalteLor.SendTo = F.SendTo
        sendTo.AccountsList.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = "bob").Selected = True
        ' Clicking the list after selecting bob takes him as the recipient.
        Click(sendTo.AccountsList)
        Click(sendTo.SendItemBtn)
        ' The item's owner becomes 3 with its code kept; bob's history names ann, and the shared
        ' log names bob.
        Assert.Equal({3L, "CODE-5"}, Row("ItemShop.mdb", "SELECT USERIDNUMBER, EcodeText1 FROM UserItems"))
        Assert.Contains("from: [ ann ]", CStr(Row("dbase.mdb", "SELECT HistoryLogs FROM TBLLOGIN WHERE IDNUMBER=3")(0)))
        Assert.Equal("[Send Item] : Card 5 to [ bob ]", Row("ItemShop.mdb", "SELECT ItemProduct FROM ALLHISTORYLOGS")(0))
        Assert.Equal({"Item sent successfully!"}, Shown)
        ' An admin sends from the shop; a search that empties the list keeps the picked account.
        TestShare.Query("ItemShop.mdb", "INSERT INTO RedeemItem (ItemProduct, ItemPoints, ItemCategory, ItemAvailability, ItemDecscription, ItemImage, EcodeText1, SpeedupTimer, Tradable) VALUES ('Card 6', 20, 'Vouchers/E-codes', 1, 'A card', 'Card 6.jpg', 'CODE-6', 1, 1)")
        ' Member level 3 opens the shop with its send option, and Tradable 1 shows as a checked
        ' TradableChk.
        Main.MemberLvl.Text = "3"
        F.SendTo = Nothing
        Click(Main.StorePn)
        Dim shop As Global.CalteLor.PointItemShop = F.PointItemShop
        shop.ItemShopLV1.Items(0).Selected = True
        shop.SelectMe()
        Assert.True(shop.TradableChk.Checked)
        Click(shop.SendToBtn)
        sendTo = F.SendTo
        sendTo.AccountsList.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = "bob").Selected = True
        Click(sendTo.AccountsList)
        ' The search text matches nobody, which empties the list after bob was picked.
        sendTo.SearchBoxTx.Text = "nobody"
        Click(sendTo.SendItemBtn)
        ' The item still reaches bob and is logged as coming from [Admin].
        Assert.Contains("Recieved Item: [Send Item] : Card 6 from [Admin]", CStr(Row("dbase.mdb", "SELECT HistoryLogs FROM TBLLOGIN WHERE IDNUMBER=3")(0)))
        Assert.Equal({"Item sent successfully!", "Item sent successfully!"}, Shown)
    End Sub

    <Fact>
    Public Sub MyReferralCodeShowsTheCodeOnTheFirstClick()
        Click(Main.BagPn)
        Dim bag As Global.CalteLor.Bag = F.Bag
        Click(bag.ShowReferralBtn)
        Assert.True(bag.ReferralTx.Visible)
        ' The code shown is ann's own from TBLLOGIN, with its RF- prefix.
        Assert.Equal(CStr(Row("dbase.mdb", "SELECT MyReferralCode FROM TBLLOGIN WHERE IDNUMBER=2")(0)), bag.ReferralTx.Text)
        Assert.StartsWith("RF-", bag.ReferralTx.Text)
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub TopPlayersListsPlayersByPlayedTime()
        Click(Main.TopPn)
        Dim top As Global.CalteLor.TopPlayers = F.TopPlayers
        ' bob has fewer played minutes (60 against 190) but more PlayedHours (90000 against 80000)
        ' and comes first, so the order follows PlayedHours.
        Assert.Equal({"bob", "ann"}, top.AccountsList.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
        Assert.Equal(2, top.SelectedTopPlayerList.Items.Count)
        ' The first entry of the detail list is bob's.
        Assert.Contains("bob", CStr(top.SelectedTopPlayerList.Items(0)))
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub MyProfileShowsLevelAndRank()
        ' Level and rank are worked out before the profile opens and shows them.
        Main.LevellingSystem()
        Main.RankingSystem()
        Click(Main.StatusPn)
        Dim profile As Global.CalteLor.MyProfile = F.MyProfile
        Assert.Equal("Lv.:3", profile.LevelLbl.Text)
        Assert.Equal("Rank: Bronze-II", profile.RankLbl.Text)
        ' 10 h of the 9 h to 12 h between Bronze-II and Bronze-III.
        Assert.Equal(33.33.ToString("N2") & "%", profile.RankProgressLbl.Text)
        Assert.Empty(Shown)
    End Sub
End Class
