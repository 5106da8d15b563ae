' Lets the logged-in user pick another account and send it an item whose details are already
' filled into this form's text boxes. On load the form places itself beside the shop or bag form
' and fills the account list from TBLLOGIN, filtered by the caller's member level and
' AdminShopMode; the search box refills the same list with a LIKE query. Clicking an account
' copies its ID and name into the form and, when ShowBagsChk is checked, shows that account's
' items in Bag. SendNow inserts the item for the chosen ID, logs the send, then removes the source
' item or lowers shop stock, and prepends entries to HistoryLogs in TBLLOGIN. The module-level
' CMD, DR, CMD_SHOP and DR_SHOP objects and both connections are shared, so each database step
' opens, uses and closes them in turn.
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Public Class SendTo

    ''' <summary>
    ''' Docks the form against the right edge of PointItemShop in AdminShopMode, otherwise against
    ''' Bag. The bag checkbox is only made visible for member level "3".
    ''' </summary>
    Private Sub SendTo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If AdminShopMode Then
            Me.Location = New Point(PointItemShop.Location.X + PointItemShop.Width, PointItemShop.Location.Y)
        Else

            Me.Location = New Point(Bag.Location.X + Bag.Width, Bag.Location.Y)
        End If
        loadaccountlist()
        If CalteLor.MemberLvl.Text = "3" Then
            ShowBagsChk.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the list with the ID as item text and the user name as SubItems(1), the layout
    ''' listviewclicked reads back. Level "3" in AdminShopMode sees every account, including its
    ''' own. Level "3" outside that mode sees all but its own name. Any other level also loses
    ''' accounts whose AdminLvl is "3".
    ''' </summary>
    Sub loadaccountlist()
        Try
            AccountsList.Items.Clear()
            Connectdbase()
            CMD = New OleDbCommand("select * from TBLLOGIN", STRCON)
            DR = CMD.ExecuteReader
            Do While DR.Read = True


                If CalteLor.MemberLvl.Text = "3" Then
                    If AdminShopMode Then
                        AccountsList.Items.Add(DR("IDNUMBER")).SubItems.Add(DR("USER_NAME"))
                    Else
                        ' The caller's own account is matched by user name, not by ID.
                        If Not DR("USER_NAME") = CalteLor.nameLbl.Text Then
                            AccountsList.Items.Add(DR("IDNUMBER")).SubItems.Add(DR("USER_NAME"))
                        End If
                    End If

                Else
                    If Not DR("USER_NAME") = CalteLor.nameLbl.Text Then
                        If Not DR("AdminLvl") = "3" Then
                            AccountsList.Items.Add(DR("IDNUMBER")).SubItems.Add(DR("USER_NAME"))
                        End If
                    End If
                End If

            Loop
            ConnectionClose()
        Catch ex As Exception
            MsgBox("Send To : " & ex.Message)
        Finally
            ConnectionClose()
        End Try
    End Sub
    Public Sub SelectedItem()


    End Sub

    ''' <summary>
    ''' The placeholder text and an empty box are both ignored, so clearing the box leaves the last
    ''' result in place until KeyPress refreshes it.
    ''' </summary>
    Private Sub SearchBoxTx_TextChanged(sender As Object, e As EventArgs) Handles SearchBoxTx.TextChanged
        If Not SearchBoxTx.Text = "search accounts here..." Then
            If Not SearchBoxTx.Text = Nothing Then
                AccountSearch()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs the same level and mode filter as loadaccountlist, but only over names containing the
    ''' trimmed text, ordered by ID. For example, "jo" becomes the pattern "%jo%", and an empty box
    ''' becomes "%%", which matches every name.
    ''' </summary>
    Sub AccountSearch()
        Dim SearchTx As String = SearchBoxTx.Text.Trim
        Try
            AccountsList.Items.Clear()
            Connectdbase()
            CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE USER_NAME LIKE ? ORDER BY IDNUMBER ASC", STRCON)
            ' OleDb binds "?" markers by position, so the name given here is ignored.
            CMD.Parameters.AddWithValue("?", "%" & SearchTx & "%")
            DR = CMD.ExecuteReader
            Do While DR.Read = True
                If CalteLor.MemberLvl.Text = "3" Then
                    If AdminShopMode Then
                        AccountsList.Items.Add(DR("IDNUMBER")).SubItems.Add(DR("USER_NAME"))
                    Else
                        If Not DR("USER_NAME") = CalteLor.nameLbl.Text Then
                            AccountsList.Items.Add(DR("IDNUMBER")).SubItems.Add(DR("USER_NAME"))
                        End If
                    End If
                Else
                    If Not DR("USER_NAME") = CalteLor.nameLbl.Text Then
                        If Not DR("AdminLvl") = "3" Then
                            AccountsList.Items.Add(DR("IDNUMBER")).SubItems.Add(DR("USER_NAME"))
                        End If
                    End If
                End If
            Loop

            ConnectionClose()

        Catch ex As Exception
            ConnectionClose()
            MsgBox("Account Search:  " & ex.Message)
        Finally
            ConnectionClose()
        End Try
    End Sub

    Private Sub SearchBoxTx_MouseHover(sender As Object, e As EventArgs) Handles SearchBoxTx.MouseHover
        enteringsearch()
    End Sub

    ''' <summary>
    ''' Restores the grey italic placeholder when the box is left empty. The string must match the
    ''' literal tested in SearchBoxTx_TextChanged and enteringsearch.
    ''' </summary>
    Private Sub SearchBoxTx_MouseLeave(sender As Object, e As EventArgs) Handles SearchBoxTx.MouseLeave
        If SearchBoxTx.Text = Nothing Then
            SearchBoxTx.Text = "search accounts here..."
            SearchBoxTx.Font = New Font("Calibri Light", 9.0!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
            SearchBoxTx.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub SearchBoxTx_MouseClick(sender As Object, e As MouseEventArgs) Handles SearchBoxTx.MouseClick
        enteringsearch()
    End Sub
    ''' <summary>
    ''' KeyPress fires before the key changes Text. So the first key typed into an empty box first
    ''' lists all accounts, and TextChanged then narrows the list.
    ''' </summary>
    Private Sub SearchBoxTx_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SearchBoxTx.KeyPress
        If SearchBoxTx.Text = Nothing Then
            AccountSearch()
        Else
            enteringsearch()
        End If
    End Sub
    ''' <summary>
    ''' Switches to the typing style and removes the placeholder so the search only sees real input.
    ''' </summary>
    Sub enteringsearch()
        SearchBoxTx.Font = New Font("Calibri", 9.75!, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        SearchBoxTx.ForeColor = Color.LightBlue
        If SearchBoxTx.Text = "search accounts here..." Then
            SearchBoxTx.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Moves the shop form right by half this form's width before closing. The Double result is
    ''' rounded when it becomes an Integer coordinate.
    ''' </summary>
    Private Sub BackCloseBtn_Click(sender As Object, e As EventArgs) Handles BackCloseBtn.Click
        PointItemShop.Location = New Point(PointItemShop.Location.X + Me.Width / 2, PointItemShop.Location.Y)
        Me.Close()
    End Sub

    Private Sub AccountsList_Click(sender As Object, e As EventArgs) Handles AccountsList.Click
        SendItemBtn.Enabled = True
        listviewclicked()
    End Sub

    ''' <summary>
    ''' Needs at least one selected row, since it reads SelectedItems(0). It fills the recipient
    ''' fields that SendNow later uses.
    ''' </summary>
    Sub listviewclicked()
        IDNUMBERTx.Text = AccountsList.SelectedItems(0).Text
        UsernameTx.Text = AccountsList.SelectedItems(0).SubItems(1).Text
        ShowBagsChk.Enabled = True
        If ShowBagsChk.Checked Then
            RelocateAll()
            ShowBag()
        End If
    End Sub
    ''' <summary>
    ''' Lines the three forms up from the left screen edge. For example, a shop 400 wide puts this
    ''' form at x=400, and if this form is 300 wide, Bag goes to x=700.
    ''' </summary>
    Sub RelocateAll()
        PointItemShop.Location = New Point(0, PointItemShop.Location.Y)
        Me.Location = New Point(PointItemShop.Location.X + PointItemShop.Width, PointItemShop.Location.Y)
        Bag.Location = New Point(Me.Location.X + Me.Width, Me.Location.Y)
    End Sub

    ''' <summary>
    ''' Checking opens the selected account's bag and realigns the forms; unchecking closes Bag.
    ''' </summary>
    Private Sub ShowBagsChk_CheckedChanged(sender As Object, e As EventArgs) Handles ShowBagsChk.CheckedChanged
        If ShowBagsChk.Checked Then
            ShowBag()
            RelocateAll()
        Else
            If Not ShowBagsChk.Checked Then
                Bag.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does nothing unless a row with a non-empty ID is selected. It hides Bag's labels and panel
    ''' for the viewer's own points and pending items, then loads the chosen account's items by ID.
    ''' </summary>
    Sub ShowBag()
        If AccountsList.SelectedItems.Count > 0 AndAlso Not AccountsList.SelectedItems(0).Text = Nothing Then
            ClearBag()
            If Not Bag.Visible Then
                Bag.Show()
            End If

            Bag.MyPointsLbl.Visible = False
            Bag.AllPendingItemsLbl.Visible = False
            Bag.PendingLbl.Visible = False
            Bag.UserLogPn.Visible = False
            Bag.ShowOtherBag(AccountsList.SelectedItems(0).Text)
        End If
    End Sub
    Sub ClearBag()
        ' Resets the preview to the default image under GSsrvSysPath so the previous item's
        ' details don't linger.
        Bag.ItemImagePn.BackgroundImage = ImageFromFile(GSsrvSysPath & "\[ItemShop]\Items\noitempreview.jpg")
        Bag.ItemDescLbl.Text = ""
    End Sub
    Private Sub SendItemBtn_Click(sender As Object, e As EventArgs) Handles SendItemBtn.Click
        SendNow()
    End Sub
    Sub SendNow()
        Try
            ' The label text is compared numerically, so any type above 0 blocks the send.
            ' Non-numeric text throws and is reported by the catch.
            If RewardItemTypeLbl.Text > 0 Then
                MsgBox("You cannot send a reward items...")
                Exit Sub
            End If
            If ItemAvailabilityTx.Text = 0 Then
                MsgBox("Out of stocks!...")
                Exit Sub
            End If

            Dim ItemRevealed As Boolean = True
            ' Trimmed values are written back into the boxes so the insert and the log strings use
            ' the same text.
            ItemProductTx.Text = ItemProductTx.Text.Trim
            ItemDecscriptionTx.Text = ItemDecscriptionTx.Text.Trim
            ItemImageTx.Text = ItemImageTx.Text.Trim
            EcodeText1Tx.Text = EcodeText1Tx.Text.Trim
            EcodeText2Tx.Text = EcodeText2Tx.Text.Trim

            ConnectItemShop()
            ' The new row always gets ItemAvailability 1. The remaining values are bound in column
            ' order, so parameters must be added in exactly this sequence.
            CMD_SHOP = New OleDbCommand("INSERT INTO UserItems (ItemProduct, ItemPoints, ItemCategory, ItemAvailability, ItemDecscription, ItemImage, EcodeText1, EcodeText2, RewardItemType, Revealed,  SpeedupTimer,  PointBoost,  LevelRequired,  RankRequired,  TimeDuration, USERIDNUMBER) VALUES (?,?,?,1,?,?,?,?,?,?,?,?,?,?,?,?)", STRCON_SHOP)
            CMD_SHOP.Parameters.AddWithValue("?", ItemProductTx.Text)
            ' Val reads the leading number and yields 0 for blank text, e.g. "12abc" gives 12.
            CMD_SHOP.Parameters.AddWithValue("?", Val(ItemPointsTx.Text))
            CMD_SHOP.Parameters.AddWithValue("?", ItemCategoryTx.Text)
            CMD_SHOP.Parameters.AddWithValue("?", ItemDecscriptionTx.Text)
            CMD_SHOP.Parameters.AddWithValue("?", ItemImageTx.Text)
            CMD_SHOP.Parameters.AddWithValue("?", EcodeText1Tx.Text)
            CMD_SHOP.Parameters.AddWithValue("?", EcodeText2Tx.Text)
            CMD_SHOP.Parameters.AddWithValue("?", Val(RewardItemTypeLbl.Text))
            CMD_SHOP.Parameters.AddWithValue("?", ItemRevealed)
            CMD_SHOP.Parameters.AddWithValue("?", Val(SpeedupTimerNum.Text))
            CMD_SHOP.Parameters.AddWithValue("?", Val(PointBoostNum.Text))
            CMD_SHOP.Parameters.AddWithValue("?", Val(LevelRequiredNum.Text))
            CMD_SHOP.Parameters.AddWithValue("?", Val(RankRequiredNum.Text))
            CMD_SHOP.Parameters.AddWithValue("?", Val(TimeDurationNum.Text))
            ' The recipient is the ID that listviewclicked copied from the selected row.
            CMD_SHOP.Parameters.AddWithValue("?", Val(IDNUMBERTx.Text))
            CMD_SHOP.ExecuteReader()

            'AllHistoryLogs

            Dim UsernameHis As String = "[Send Item] : " & ItemProductTx.Text & " to [ " & UsernameTx.Text & " ]"
            Dim AdminHis As String = "[Send Item] : " & ItemProductTx.Text & " from [Admin]"

            ' The shared log records the sender's ID, "[compname] name", and the time as a
            ' culture-formatted string.
            CMD_SHOP = New OleDbCommand("INSERT INTO ALLHISTORYLOGS (IDNUMBER,USER_NAME,ItemProduct,ItemPoints,DATETIMELOG)VALUES(?,?,?,?,?)", STRCON_SHOP)
            CMD_SHOP.Parameters.AddWithValue("?", Val(CalteLor.UserIDLbl.Text))
            CMD_SHOP.Parameters.AddWithValue("?", "[" & compname & "] " & CalteLor.nameLbl.Text)
            CMD_SHOP.Parameters.AddWithValue("?", UsernameHis)
            CMD_SHOP.Parameters.AddWithValue("?", Val(ItemPointsTx.Text))
            CMD_SHOP.Parameters.AddWithValue("?", CStr(Date.Now))
            DR_SHOP = CMD_SHOP.ExecuteReader


            ' For type 0, the UserItems row named by ItemIDLbl is deleted and the bag reloaded.
            ' For type 1, the RedeemItem stock is lowered. Any other value changes neither.
            If sendItemType = 0 Then
                CMD_SHOP = New OleDbCommand("DELETE FROM UserItems WHERE IDNUMBER=?", STRCON_SHOP)
                CMD_SHOP.Parameters.AddWithValue("?", Val(ItemIDLbl.Text))
                CMD_SHOP.ExecuteReader()
                Bag.ItemBagLV1.Clear()
                Bag.loadItemBagp()
            ElseIf sendItemType = 1 Then
                If ItemAvailabilityTx.Text > 0 Then
                    ' The text is converted to a number and back, e.g. "5" becomes "4". The else
                    ' branch keeps stock from dropping below 0.
                    ItemAvailabilityTx.Text -= 1
                Else
                    ItemAvailabilityTx.Text = 0
                End If

                CMD_SHOP = New OleDbCommand("UPDATE RedeemItem SET ItemAvailability=? WHERE IDNUMBER=?", STRCON_SHOP)
                CMD_SHOP.Parameters.AddWithValue("?", Val(ItemAvailabilityTx.Text))
                CMD_SHOP.Parameters.AddWithValue("?", Val(ItemIDLbl.Text))
                CMD_SHOP.ExecuteReader()
                PointItemShop.ItemShopLV1.Clear()
                ' Closing and reshowing the shop form reloads its list with the new stock.
                PointItemShop.Close()
                PointItemShop.Show()
            End If

            ' The shop connection is closed before the account database is opened for the history
            ' updates.
            CloseItemShopCon()

            'history for username
            MsgBox("Item sent successfully!")
            ' Despite its name, this holds an account ID. In AdminShopMode the entry goes to the
            ' recipient as "Recieved Item: " plus AdminHis; otherwise it goes to the sender with
            ' UsernameHis.
            Dim username As String = CalteLor.UserIDLbl.Text
            Dim log As String = ""
            Dim status As String = ""
            If AdminShopMode Then
                log = AdminHis
                status = "Recieved Item: "
                username = IDNUMBERTx.Text

            Else
                log = UsernameHis
            End If

            Connectdbase()
            CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE IDNUMBER=?", STRCON)
            CMD.Parameters.AddWithValue("?", Val(username))
            DR = CMD.ExecuteReader
            ' If no row matches, reading HistoryLogs throws and the catch reports it, while the
            ' item insert and stock change above remain.
            DR.Read()

            ' The new entry is prepended, so the newest appears first: separator, timestamp,
            ' status and text, separator, then the existing log.
            Dim UsernameLog As String = Environment.NewLine & "──────────────────────────" & Environment.NewLine & Date.Now & vbCrLf & status & log & vbCrLf & "════════════════════════════════" & Environment.NewLine & DR("HistoryLogs").ToString

            CMD = New OleDbCommand("UPDATE TBLLOGIN SET HistoryLogs=? WHERE IDNUMBER=?", STRCON)
            CMD.Parameters.AddWithValue("?", UsernameLog)
            CMD.Parameters.AddWithValue("?", Val(username))
            CMD.ExecuteReader()
            ConnectionClose()


            ' Only outside AdminShopMode does the recipient get a separate entry, because in admin
            ' mode the entry above was already written to the recipient.
            If Not AdminShopMode Then
                'history for the receiver
                Connectdbase()
                CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE IDNUMBER=?", STRCON)
                CMD.Parameters.AddWithValue("?", Val(IDNUMBERTx.Text))
                DR = CMD.ExecuteReader
                DR.Read()

                Dim username2Log As String = Environment.NewLine & "──────────────────────────" & Environment.NewLine & Date.Now & vbCrLf & "Recieved Item: " & ItemProductTx.Text & " from: [ " & CalteLor.nameLbl.Text & " ]" & vbCrLf & "════════════════════════════════" & Environment.NewLine & DR("HistoryLogs").ToString

                CMD = New OleDbCommand("UPDATE TBLLOGIN SET HistoryLogs=? WHERE IDNUMBER=?", STRCON)
                CMD.Parameters.AddWithValue("?", username2Log)
                CMD.Parameters.AddWithValue("?", Val(IDNUMBERTx.Text))
                CMD.ExecuteReader()
                ConnectionClose()
            End If

        Catch ex As Exception
            ' Exit Sub skips the reloads and the close below, but Finally still closes the shop
            ' connection.
            MsgBox("Add ItemShop: " & ex.Message)
            Exit Sub
        Finally
            CloseItemShopCon()
        End Try
        ' After a successful send the admin shop list is refreshed, the bag is always reloaded,
        ' and the form closes.
        If AdminShopMode Then
            PointItemShop.loadItemShop()
        End If

        Bag.loadItemBagp()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Doubles each single quote and trims the item fields, e.g. "O'Neil" becomes "O''Neil".
    ''' </summary>
    Sub removeapostrophe()
        ItemProductTx.Text = ItemProductTx.Text.Replace("'", "''").Trim
        ItemDecscriptionTx.Text = ItemDecscriptionTx.Text.Replace("'", "''").Trim
        ItemImageTx.Text = ItemImageTx.Text.Replace("'", "''").Trim
        EcodeText1Tx.Text = EcodeText1Tx.Text.Replace("'", "''").Trim
        EcodeText2Tx.Text = EcodeText2Tx.Text.Replace("'", "''").Trim
    End Sub
End Class
