Imports System.Data.OleDb
Public Class Accounts
    ''' <summary>
    ''' Set to each row's user name while loadaccountlist reads TBLLOGIN, so after a load it holds
    ''' the name from the last row read.
    ''' </summary>
    Dim AccountName As String = Nothing
    ''' <summary>
    ''' ORDER BY clause appended to the ACCOUNTS query. LoadPointsSystemAccounts rebuilds it from
    ''' SelectedCategory at the start of every call, so this starting value matters only until the
    ''' first load.
    ''' </summary>
    Dim SearchPointCategory As String = "USER_NAME ASC"
    ''' <summary>
    ''' Clones of every row last loaded into SystemPointLV. PointSystemSearchTx_TextChanged filters
    ''' these instead of querying the database again, and only LoadPointsSystemAccounts refills
    ''' them.
    ''' </summary>
    Dim originalItems As New List(Of ListViewItem)()
    ''' <summary>
    ''' SubItem index that the point-list filter matches against; 1 is the user-name column built in
    ''' LoadPointsSystemAccounts.
    ''' </summary>
    Dim columnIndexToSearch As Integer = 1
    ''' <summary>
    ''' Sort key set by the radio buttons: Name, Points, Level, Rank, Top or Allowed. Any other
    ''' value sorts by name.
    ''' </summary>
    Dim SelectedCategory As String = "Name"
    ''' <summary>
    ''' Routes the shared password panel: "AccountDel" or "PointsEdit" decides what a correct
    ''' password runs and how CloseAskPassPanel re-enables the panels.
    ''' </summary>
    Dim CheckPassFor As String = Nothing
    ''' <summary>
    ''' True when a points edit was abandoned or refused, which tells CloseAskPassPanel to give
    ''' control back to the point-system panel.
    ''' </summary>
    Dim CancelEdit As Boolean = False
    Dim TotalOnline As Integer = 0
    ''' <summary>
    ''' Set by Onlinecheck only while ChechThisPlayer is True and the edited player's name is in the
    ''' online list; ClickUpdate reads it and resets it after refusing.
    ''' </summary>
    Dim IsPlayerOnline As Boolean = False
    Dim ChechThisPlayer As Boolean = False
    ''' <summary>
    ''' Filled by UpdateUserID from TBLLOGIN.IDNUMBER; it stays 0 when the name is not found.
    ''' </summary>
    Dim USERID As Integer = 0

    ''' <summary>
    ''' InitializePanelLocations runs before the form is resized to 437x595, so the centred panels
    ''' use the designer size until MainAccountBtn or PointSystemBtn centres them again.
    ''' loadaccountlist already ends with countallacc, so the accounts are counted twice on load.
    ''' </summary>
    Private Sub Accounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BringToFront()
        InitializePanelLocations()
        loadaccountlist()
        countallacc()
        Me.Width = 437
        Me.Height = 595
        ' Both coordinates come from the width. 437 / 2 = 218.5 is converted to an Integer for
        ' Point, which rounds half to even to 218, so each scan panel starts at (218, 218).
        ScanRFIDPan.Location = New Point(Me.Width / 2, Me.Width / 2)
        ScanSearchRFIDPan.Location = New Point(Me.Width / 2, Me.Width / 2)
    End Sub

    Public Sub CloseAllForms()
        GameList.Close()
        SetConfig.Close()
        UserSettings.Close()
        PointItemShop.Close()
        Bag.Close()
        SendTo.Close()
    End Sub

    ''' <summary>
    ''' Sets the panel positions. The two centred panels use the current form size, so this has to
    ''' run again after every resize.
    ''' </summary>
    Public Sub InitializePanelLocations()
        AskPasswordPnl.Location = New Point(93, 139)
        MainPnl.Location = New Point(0, 23)
        MainPointSystemPn.Location = New Point(0, 23)
        MainPointSystemPn.Width = 638
        MainPointSystemPn.Height = 631
        ' Centres the edit panel on the form. For example, with the form at 640 wide and a panel
        ' 300 wide, X = 320 - 150 = 170.
        EditPlayerPointSystemPn.Location = New Point(Me.Width / 2 - EditPlayerPointSystemPn.Width / 2, Me.Height / 2 - EditPlayerPointSystemPn.Height / 2)
        ' Places the password panel where the edit panel sits, using the edit panel's size. This
        ' overrides the position set at the top, and ShowAskSecurityDialog moves the panel again
        ' when it opens.
        AskPasswordPnl.Location = New Point(Me.Width / 2 - EditPlayerPointSystemPn.Width / 2, Me.Height / 2 - EditPlayerPointSystemPn.Height / 2)
    End Sub
    ''' <summary>
    ''' Selecting a row unlocks the Edit checkbox. DeleteBtn is turned off here and turned back on
    ''' by listviewclicked only after the fields are filled.
    ''' </summary>
    Private Sub AccountsList_Click(sender As Object, e As EventArgs) Handles AccountsList.Click
        DeleteBtn.Enabled = False
        EditChk.Enabled = True
        listviewclicked()
    End Sub
    ''' <summary>
    ''' Copies the selected row into the edit fields. SubItem indices 1-4 (name, online mark, level
    ''' text, restricted text) follow the column order built by loadaccountlist and AccountSearch.
    ''' Kick is offered only for rows marked online.
    ''' </summary>
    Sub listviewclicked()
        IDNUMBERTx.Text = AccountsList.SelectedItems(0).Text
        UsernameTx.Text = AccountsList.SelectedItems(0).SubItems(1).Text
        If AccountsList.SelectedItems(0).SubItems(2).Text = "✔" Then
            KickPlayerBtn.Enabled = True
        Else
            KickPlayerBtn.Enabled = False
        End If
        AccLevCbx.Text = AccountsList.SelectedItems(0).SubItems(3).Text
        RestrictedCbx.Text = AccountsList.SelectedItems(0).SubItems(4).Text
        DeleteBtn.Enabled = True
    End Sub
    ''' <summary>
    ''' Counts TBLLOGIN rows by reading every row, because the data reader gives no row count. If
    ''' the query fails, the label shows "Total: 0".
    ''' </summary>
    Sub countallacc()
        db.ConnectionClose()
        Dim AllAcounts As Integer = 0
        Try
            db.Connectdbase()
            db.CMD = New OleDbCommand("select * from TBLLOGIN", db.STRCON)
            db.DR = db.CMD.ExecuteReader
            While db.DR.Read = True
                AllAcounts = AllAcounts + 1
            End While
            db.ConnectionClose()
        Catch ex As Exception
            MsgBox("case 01: " & ex.Message)
        Finally
            db.ConnectionClose()
        End Try
        NumberOfAccsLbl.Text = "Total: " & AllAcounts
    End Sub

    ''' <summary>
    ''' Rebuilds AccountsList from all TBLLOGIN rows. Onlinecheck runs first because the online mark
    ''' and green highlight come from the names it puts into OnlinePlayersCmb. The Catch is empty,
    ''' so a failure leaves whatever rows were added before it.
    ''' </summary>
    Sub loadaccountlist()
        Dim AllAcounts As Integer = 0
        Try
            Onlinecheck()
            AccountsList.Items.Clear()
            db.Connectdbase()
            db.CMD = New OleDbCommand("select * from TBLLOGIN", db.STRCON)
            db.DR = db.CMD.ExecuteReader
            While db.DR.Read = True
                Dim AccountsListtems As ListViewItem = AccountsList.Items.Add(db.DR.Item("IDNUMBER"))
                AccountsListtems.SubItems.Add(db.DR.Item("USER_NAME"))
                AccountName = db.DR.Item("USER_NAME")
                If OnlinePlayersCmb.Items.Contains(db.DR.Item("USER_NAME")) Then
                    AccountsListtems.SubItems.Add("✔")
                    AccountsListtems.ForeColor = Color.LightBlue
                    AccountsListtems.BackColor = Color.DarkGreen
                Else
                    AccountsListtems.SubItems.Add("x")
                End If


                ' AdminLvl is compared with the text codes 0-3 (Member, VIP, Staff,
                ' Administrator), the same mapping UpdateBtn_Click writes back. Any other value
                ' shows as Member.
                If db.DR.Item("AdminLvl") = "0" Then
                    AccountsListtems.SubItems.Add("Member")
                ElseIf db.DR.Item("AdminLvl") = "1" Then
                    AccountsListtems.SubItems.Add("VIP")
                ElseIf db.DR.Item("AdminLvl") = "2" Then
                    AccountsListtems.SubItems.Add("Staff")
                ElseIf db.DR.Item("AdminLvl") = "3" Then
                    AccountsListtems.SubItems.Add("Administrator")
                Else
                    AccountsListtems.SubItems.Add("Member")
                End If

                ' RestrictAcc becomes the Yes/No text that listviewclicked copies into
                ' RestrictedCbx.
                If db.DR.Item("RestrictAcc") = False Then
                    AccountsListtems.SubItems.Add("No")
                ElseIf db.DR.Item("RestrictAcc") = True Then
                    AccountsListtems.SubItems.Add("Yes")
                End If

                AllAcounts = AllAcounts + 1
            End While
            db.ConnectionClose()
        Catch ex As Exception
        Finally
            db.ConnectionClose()
        End Try
        countallacc()
    End Sub

    ''' <summary>
    ''' In edit mode, enablebuttons locks the list so the selection cannot change while fields are
    ''' being edited.
    ''' </summary>
    Private Sub EditChk_CheckedChanged(sender As Object, e As EventArgs) Handles EditChk.CheckedChanged
        If EditChk.Checked = True Then
            enablebuttons()
        ElseIf EditChk.Checked = False Then
            disablebuttons()
        End If
    End Sub

    Sub enablebuttons()
        PasswordChk.Enabled = True
        ChangePassTx.Enabled = True
        AccLevCbx.Enabled = True
        RestrictedCbx.Enabled = True
        UpdateBtn.Enabled = True
        AccountsList.Enabled = False
    End Sub

    ''' <summary>
    ''' Setting EditChk.Checked to False raises CheckedChanged, which calls this method once more.
    ''' The second pass finds the box already unchecked and raises nothing further.
    ''' </summary>
    Sub disablebuttons()
        EditChk.Checked = False
        PasswordChk.Enabled = False
        UsernameTx.Enabled = False
        ChangePassTx.Enabled = False
        AccLevCbx.Enabled = False
        RestrictedCbx.Enabled = False
        UpdateBtn.Enabled = False
        AccountsList.Enabled = True
    End Sub

    ''' <summary>
    ''' Resets the edit fields to an empty state. The combo defaults match the fallbacks
    ''' UpdateBtn_Click uses.
    ''' </summary>
    Sub clearboxes()
        IDNUMBERTx.Text = Nothing
        PasswordChk.Checked = False
        UsernameTx.Text = Nothing
        ChangePassTx.Text = Nothing
        AccLevCbx.Text = "Member"
        RestrictedCbx.Text = "No"
        UpdateBtn.Enabled = False
        AccountsList.Enabled = True
        EditChk.Checked = False
    End Sub

    ''' <summary>
    ''' Saves the edit fields for the account whose number is in IDNUMBERTx: first to TBLLOGIN, then
    ''' the level to ACCOUNTS. Afterwards the list is rebuilt in whichever view the user was looking
    ''' at.
    ''' </summary>
    Private Sub UpdateBtn_Click(sender As Object, e As EventArgs) Handles UpdateBtn.Click
        Dim Usernhere As String = UsernameTx.Text
        Dim newpassw As String = ChangePassTx.Text
        ' Makes two hashes: nPass from the exact text for CasePassWord, and nPassCase from the
        ' lower-cased text for PASS_WORD. AskingPassBtn_Click also lower-cases before hashing when
        ' case sensitivity is off, so "Secret" and "secret" produce the same PASS_WORD.
        Dim nPass As String = MD5Hasher(newpassw)
        Dim nPassCase As String = MD5Hasher(newpassw.ToLower)
        Dim nrestr As Boolean = False
        Dim AccLev As Integer = 0

        ' Unknown combo text falls back to unrestricted and level 0, the same defaults clearboxes
        ' puts in the boxes.
        If RestrictedCbx.Text = "Yes" Then
            nrestr = True
        ElseIf RestrictedCbx.Text = "No" Then
            nrestr = False
        Else
            nrestr = False
        End If

        If AccLevCbx.Text = "Member" Then
            AccLev = 0
        ElseIf AccLevCbx.Text = "VIP" Then
            AccLev = 1
        ElseIf AccLevCbx.Text = "Staff" Then
            AccLev = 2
        ElseIf AccLevCbx.Text = "Administrator" Then
            AccLev = 3
        Else
            AccLev = 0
        End If

        Try
            db.Connectdbase()
            db.CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE USER_NAME=?", db.STRCON)
            db.CMD.Parameters.AddWithValue("?", UsernameTx.Text)
            db.DR = db.CMD.ExecuteReader
            ' Rejects renaming onto another account's name. A row with the typed name is accepted
            ' only if its IDNUMBER is the one being edited, so saving with an unchanged name
            ' passes.
            If db.DR.Read = True Then
                If Not db.DR.Item("IDNUMBER") = IDNUMBERTx.Text Then
                    errorsound()
                    MsgBox("Sorry, that username is not available!...")
                    db.ConnectionClose()
                    Exit Sub
                End If
            End If
            ' When the password box is empty, the password columns are left out of the UPDATE, so
            ' editing only level or restriction keeps the old password.
            If ChangePassTx.Text = Nothing Then
                db.CMD = New OleDbCommand("UPDATE TBLLOGIN SET USER_NAME=?, RestrictAcc=" & nrestr & ", AdminLvl=" & AccLev & " WHERE IDNUMBER=?", db.STRCON)
            Else
                db.CMD = New OleDbCommand("UPDATE TBLLOGIN SET USER_NAME=?, PASS_WORD='" & nPassCase & "', CasePassWord='" & nPass & "', RestrictAcc=" & nrestr & ", AdminLvl=" & AccLev & " WHERE IDNUMBER=?", db.STRCON)
            End If
            ' OleDb binds ? markers by position, not by name, so these must be added in query
            ' order: the user name first, then the account number.
            db.CMD.Parameters.AddWithValue("?", UsernameTx.Text)
            db.CMD.Parameters.AddWithValue("?", CInt(IDNUMBERTx.Text))
            db.CMD.ExecuteReader()
            db.ConnectionClose()

            'UPDATE ACCOUNTS TO ADMINACCS-----------------
            db.ConnectAccounts()
            ' ACCOUNTS rows are linked to logins by USERID = IDNUMBER, so the new level is copied
            ' there as MemberLvl.
            db.CMD_ACCT = New OleDbCommand("UPDATE ACCOUNTS SET MemberLvl=" & AccLev & " WHERE USERID=?", db.STRCON_ACCT)
            db.CMD_ACCT.Parameters.AddWithValue("?", CInt(IDNUMBERTx.Text))
            db.CMD_ACCT.ExecuteReader()
            db.ConnectAccountsClose()
            MSGBoxNotif("Account name: [" & UsernameTx.Text & "] was updated successfully!", "Accounts")
        Catch exx As Exception
            MsgBox("Accounts Applying: " & exx.Message)
        Finally
            db.ConnectionClose()
            db.ConnectAccountsClose()
        End Try

        ' Refreshes the list: the filtered search view when only online clients are shown,
        ' otherwise the full list.
        If OnlineClientsChk.Checked = True Then
            AccountSearch()
        ElseIf OnlineClientsChk.Checked = False Then
            loadaccountlist()
        End If

        clearboxes()
        disablebuttons()
        EditChk.Checked = False
        IDNUMBERTx.Focus()
    End Sub

    Private Sub PasswordChk_CheckedChanged(sender As Object, e As EventArgs) Handles PasswordChk.CheckedChanged
        If PasswordChk.Checked = True Then
            ChangePassTx.PasswordChar = ""
        ElseIf PasswordChk.Checked = False Then
            ChangePassTx.PasswordChar = "●"
        End If
    End Sub

    ''' <summary>
    ''' Hovering over either search box clears its placeholder and switches it to the typing style.
    ''' </summary>
    Private Sub SearchBoxTx_MouseHover(sender As Object, e As EventArgs) Handles SearchBoxTx.MouseHover, PointSystemSearchTx.MouseHover
        enteringsearch()
    End Sub

    ''' <summary>
    ''' Restores the placeholder text and the dim italic style when the box is left empty.
    ''' </summary>
    Private Sub SearchBoxTx_MouseLeave(sender As Object, e As EventArgs) Handles SearchBoxTx.MouseLeave
        If SearchBoxTx.Text = Nothing Then
            SearchBoxTx.Text = "search accounts here..."
            SearchBoxTx.Font = New Font("Calibri Light", 9, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
            SearchBoxTx.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub SearchBoxTx_MouseClick(sender As Object, e As MouseEventArgs) Handles SearchBoxTx.MouseClick
        enteringsearch()
    End Sub

    ''' <summary>
    ''' Handles key presses in both search boxes. An empty account box runs AccountSearch, whose
    ''' LIKE '%%' pattern matches every name and so brings back the full list.
    ''' </summary>
    Private Sub SearchBoxTx_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SearchBoxTx.KeyPress, PointSystemSearchTx.KeyPress
        If SearchBoxTx.Text = Nothing Then
            AccountSearch()
        Else
            enteringsearch()
        End If
        If PointSystemSearchTx.Text = Nothing And PointSystemSearchTx.Text = "search name here..." Then
            LoadPointsSystemAccounts()
        Else
            enteringsearch()
        End If
    End Sub

    ''' <summary>
    ''' Switches both search boxes to the typing style. Each box is cleared only if it still holds
    ''' its own placeholder, so typed text is never erased.
    ''' </summary>
    Sub enteringsearch()
        SearchBoxTx.Font = New Font("Calibri", 9.75, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        SearchBoxTx.ForeColor = Color.LightBlue
        If SearchBoxTx.Text = "search accounts here..." Then
            SearchBoxTx.Clear()
        End If
        PointSystemSearchTx.Font = New Font("Calibri", 9.75, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        PointSystemSearchTx.ForeColor = Color.LightBlue
        If PointSystemSearchTx.Text = "search name here..." Then
            PointSystemSearchTx.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Shared by both boxes. The account search reruns on each change unless the box is empty or
    ''' shows its placeholder; PointSystemSearchTx_TextChanged also handles changes in the point
    ''' box.
    ''' </summary>
    Private Sub SearchBoxTx_TextChanged(sender As Object, e As EventArgs) Handles SearchBoxTx.TextChanged, PointSystemSearchTx.TextChanged
        If Not SearchBoxTx.Text = "search accounts here..." Then
            If Not SearchBoxTx.Text = Nothing Then
                AccountSearch()
            End If
        End If

        If PointSystemSearchTx.Text = "search name here..." Then
            If Not PointSystemSearchTx.Text = Nothing Then
                LoadPointsSystemAccounts()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads AccountsList with the names that contain the search text, ordered by IDNUMBER.
    ''' Apostrophes are doubled so that a name containing one stays inside the quoted literal. When
    ''' OnlineClientsChk is checked, names not in OnlinePlayersCmb are skipped, and that list is
    ''' only as current as the last Onlinecheck call.
    ''' </summary>
    Sub AccountSearch()
        Dim sSearch As String = SearchBoxTx.Text.Replace("'", "''").Trim()
        Try
            AccountsList.Items.Clear()
            db.Connectdbase()
            db.CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE USER_NAME LIKE '%" & sSearch & "%' ORDER BY IDNUMBER ASC", db.STRCON)
            db.DR = db.CMD.ExecuteReader
            While db.DR.Read
                ' Online-only branch: every row added here gets the check mark and highlight,
                ' since it has already passed the online test.
                If OnlineClientsChk.Checked = True Then
                    If OnlinePlayersCmb.Items.Contains(db.DR.Item("USER_NAME")) Then
                        Dim AccountsListtems As ListViewItem = AccountsList.Items.Add(db.DR.Item("IDNUMBER"))
                        AccountsListtems.SubItems.Add(db.DR.Item("USER_NAME"))
                        AccountsListtems.SubItems.Add("✔")
                        AccountsListtems.ForeColor = Color.LightBlue
                        AccountsListtems.BackColor = Color.DarkGreen

                        If db.DR.Item("AdminLvl") = "0" Then
                            AccountsListtems.SubItems.Add("Member")
                        ElseIf db.DR.Item("AdminLvl") = "1" Then
                            AccountsListtems.SubItems.Add("VIP")
                        ElseIf db.DR.Item("AdminLvl") = "2" Then
                            AccountsListtems.SubItems.Add("Staff")
                        ElseIf db.DR.Item("AdminLvl") = "3" Then
                            AccountsListtems.SubItems.Add("Administrator")
                        Else
                            AccountsListtems.SubItems.Add("Member")
                        End If

                        If db.DR.Item("RestrictAcc") = False Then
                            AccountsListtems.SubItems.Add("No")
                        ElseIf db.DR.Item("RestrictAcc") = True Then
                            AccountsListtems.SubItems.Add("Yes")
                        End If
                    End If
                ElseIf OnlineClientsChk.Checked = False Then
                    ' All-accounts branch: it builds the same columns as loadaccountlist, so
                    ' listviewclicked reads the same indices.
                    Dim AccountsListtems As ListViewItem = AccountsList.Items.Add(db.DR.Item("IDNUMBER"))
                    AccountsListtems.SubItems.Add(db.DR.Item("USER_NAME"))
                    If OnlinePlayersCmb.Items.Contains(db.DR.Item("USER_NAME")) Then
                        AccountsListtems.SubItems.Add("✔")
                        AccountsListtems.ForeColor = Color.LightBlue
                        AccountsListtems.BackColor = Color.DarkGreen
                    Else
                        AccountsListtems.SubItems.Add("x")
                    End If

                    If db.DR.Item("AdminLvl") = "0" Then
                        AccountsListtems.SubItems.Add("Member")
                    ElseIf db.DR.Item("AdminLvl") = "1" Then
                        AccountsListtems.SubItems.Add("VIP")
                    ElseIf db.DR.Item("AdminLvl") = "2" Then
                        AccountsListtems.SubItems.Add("Staff")
                    ElseIf db.DR.Item("AdminLvl") = "3" Then
                        AccountsListtems.SubItems.Add("Administrator")
                    Else
                        AccountsListtems.SubItems.Add("Member")
                    End If

                    If db.DR.Item("RestrictAcc") = False Then
                        AccountsListtems.SubItems.Add("No")
                    ElseIf db.DR.Item("RestrictAcc") = True Then
                        AccountsListtems.SubItems.Add("Yes")
                    End If
                End If
            End While
            db.ConnectionClose()
        Catch exx As Exception
            db.ConnectionClose()
            MsgBox("Account Search:  " & exx.Message)
        Finally
            db.ConnectionClose()
        End Try
    End Sub

    ''' <summary>
    ''' Toggling the online filter reruns the search. enteringsearch runs first so a placeholder is
    ''' cleared instead of being searched for as text.
    ''' </summary>
    Private Sub OnlineClientsChk_CheckedChanged(sender As Object, e As EventArgs) Handles OnlineClientsChk.CheckedChanged
        enteringsearch()
        AccountSearch()
    End Sub

    ''' <summary>
    ''' Clicking the online list refreshes it from the onlines table.
    ''' </summary>
    Private Sub OnlinePlayersCmb_MouseClick(sender As Object, e As MouseEventArgs) Handles OnlinePlayersCmb.MouseClick
        Onlinecheck()
    End Sub

    Private Sub AskPasswordCloseBtn_Click(sender As Object, e As EventArgs) Handles AskPasswordXBtn.Click
        CloseAskPassPanel()
    End Sub

    ''' <summary>
    ''' Cancel marks the edit as abandoned, so CloseAskPassPanel hands control back to the point
    ''' panel.
    ''' </summary>
    Private Sub AskCancelBtn_Click(sender As Object, e As EventArgs) Handles AskCancelBtn.Click
        CancelEdit = True
        CloseAskPassPanel()
    End Sub

    ''' <summary>
    ''' Switches to the accounts view at 437x595 and centres the panels again for that size.
    ''' </summary>
    Private Sub MainAccountBtn_Click(sender As Object, e As EventArgs) Handles MainAccountBtn.Click
        MainPnl.Location = New Point(1, 32)
        MainPnl.Enabled = True
        MainPnl.Visible = True
        MainPointSystemPn.Enabled = False
        MainPointSystemPn.Visible = False
        Me.Width = 437
        Me.Height = 595
        InitializePanelLocations()
    End Sub

    ''' <summary>
    ''' Switches to the point-system view and loads its list, then widens the form to 640 and
    ''' centres the panels again for the new width.
    ''' </summary>
    Private Sub PointSystemBtn_Click(sender As Object, e As EventArgs) Handles PointSystemBtn.Click
        MainPointSystemPn.Location = New Point(1, 32)
        MainPnl.Enabled = False
        MainPnl.Visible = False
        MainPointSystemPn.Enabled = True
        MainPointSystemPn.Visible = True
        LoadPointsSystemAccounts()
        Me.Width = 640
        Me.Height = 595
        InitializePanelLocations()
    End Sub

    ''' <summary>
    ''' Rebuilds SystemPointLV from ACCOUNTS in the order picked by SelectedCategory, then copies
    ''' the rows into originalItems for the name filter. Columns are 0 IDNUMBER, 1 name, 2 points,
    ''' 3-4 progress, 5 level, 6 rank, 7 MyRanking/60, 8 played hours, 9 PointSystemEnabled and 10
    ''' USERID; SystemPointClick reads them by these indices.
    ''' </summary>
    Public Sub LoadPointsSystemAccounts()
        SystemPointLV.Items.Clear()
        originalItems.Clear()
        ' Each branch assigns a fixed clause, so the text appended after ORDER BY is always one of
        ' six known strings.
        If SelectedCategory = "Name" Then
            SearchPointCategory = "USER_NAME ASC"
        ElseIf SelectedCategory = "Points" Then
            SearchPointCategory = "MyPoints DESC"
        ElseIf SelectedCategory = "Level" Then
            SearchPointCategory = "MyLevel DESC"
        ElseIf SelectedCategory = "Rank" Then
            SearchPointCategory = "MyRanking DESC"
        ElseIf SelectedCategory = "Top" Then
            SearchPointCategory = "PlayedHours DESC"
        ElseIf SelectedCategory = "Allowed" Then
            SearchPointCategory = "PointSystemEnabled ASC"
        Else
            SearchPointCategory = "USER_NAME ASC"
        End If
        db.ConnectAccounts()
        Try
            db.CMD_ACCT = New OleDbCommand("SELECT * FROM ACCOUNTS ORDER BY " & SearchPointCategory & "", db.STRCON_ACCT)
            db.DR_ACCT = db.CMD_ACCT.ExecuteReader
            While db.DR_ACCT.Read = True
                Dim SysListItem As ListViewItem = SystemPointLV.Items.Add(db.DR_ACCT.Item("IDNUMBER"))
                SysListItem.SubItems.Add(db.DR_ACCT.Item("USER_NAME"))
                SysListItem.SubItems.Add(db.DR_ACCT.Item("MyPoints"))
                SysListItem.SubItems.Add(db.DR_ACCT.Item("MyMinuteProgress"))
                SysListItem.SubItems.Add(db.DR_ACCT.Item("MyMainProgress"))
                SysListItem.SubItems.Add(db.DR_ACCT.Item("MyLevel"))
                SysListItem.SubItems.Add(db.DR_ACCT.Item("MyRank"))
                ' MyRanking is divided by 60 and shown with two decimals; for example, 150 shows
                ' as 2.50.
                Dim RankLv As Double = db.DR_ACCT.Item("MyRanking") / 60
                SysListItem.SubItems.Add(RankLv.ToString("N2"))
                ' PlayedHours is divided by 60 twice; for example, 5400 gives 1.5, shown as 1.50.
                Dim PlayedHrs As Double = (db.DR_ACCT.Item("PlayedHours") / 60) / 60
                SysListItem.SubItems.Add(PlayedHrs.ToString("N2"))
                SysListItem.SubItems.Add(db.DR_ACCT.Item("PointSystemEnabled"))
                SysListItem.SubItems.Add(db.DR_ACCT.Item("USERID"))
            End While
            db.ConnectAccountsClose()
        Catch
        Finally
            db.ConnectionClose()
        End Try
        ' Clones are stored because a ListViewItem can belong to only one ListView at a time. The
        ' stored copies can then be cloned again by the filter.
        For Each item As ListViewItem In SystemPointLV.Items
            originalItems.Add(DirectCast(item.Clone(), ListViewItem))
        Next
    End Sub

    ''' <summary>
    ''' Bound to the Click event of all six sort radio buttons. The checked one sets the category,
    ''' and the list reloads in that order.
    ''' </summary>
    Private Sub PointSystemNameRdb_CheckedChanged(sender As Object, e As EventArgs) Handles PointSystemNameRdb.Click, PointSystemPointsRdb.Click, PointSystemLvlRdb.Click, PointSystemRankRdb.Click, PointSystemTopRdb.Click, PointSystemAllowrdRdb.Click
        If PointSystemNameRdb.Checked = True Then
            SelectedCategory = "Name"
        ElseIf PointSystemPointsRdb.Checked = True Then
            SelectedCategory = "Points"
        ElseIf PointSystemLvlRdb.Checked = True Then
            SelectedCategory = "Level"
        ElseIf PointSystemRankRdb.Checked = True Then
            SelectedCategory = "Rank"
        ElseIf PointSystemTopRdb.Checked = True Then
            SelectedCategory = "Top"
        ElseIf PointSystemAllowrdRdb.Checked = True Then
            SelectedCategory = "Allowed"
        End If
        LoadPointsSystemAccounts()
    End Sub

    ''' <summary>
    ''' Requires a member chosen in the point list, since SystemPointClick fills SysUsernameTx. The
    ''' edit panel opens only after the password panel accepts.
    ''' </summary>
    Private Sub PointEditBtn_Click(sender As Object, e As EventArgs) Handles PointEditBtn.Click
        If SysUsernameTx.Text = Nothing Then
            MsgBox("Please Select Member!")
            Exit Sub
        End If
        CheckPassFor = "PointsEdit"
        EditPlayerPointSystemPn.Location = New Point(Me.Width / 2 - EditPlayerPointSystemPn.Width / 2, Me.Height / 2 - EditPlayerPointSystemPn.Height / 2)
        AskPasswordPnl.Location = New Point(Me.Width / 2 - EditPlayerPointSystemPn.Width / 2, Me.Height / 2 - EditPlayerPointSystemPn.Height / 2)
        ' ShowAskSecurityDialog moves the password panel once more, to the horizontal centre at Y
        ' = 250.
        ShowAskSecurityDialog()
    End Sub

    ''' <summary>
    ''' Account number 1 cannot be deleted; the text is compared with the number 1, so "1" matches.
    ''' Every other deletion goes through the password panel with CheckPassFor set to "AccountDel".
    ''' </summary>
    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        If IDNUMBERTx.Text = 1 Then
            MsgBox("You cannot delete Admin Account, change it's password instead!")
            Exit Sub
        End If
        CheckPassFor = "AccountDel"
        ShowAskSecurityDialog()
    End Sub

    ''' <summary>
    ''' Shows the password panel and disables both main panels, so nothing else can be clicked until
    ''' CloseAskPassPanel runs.
    ''' </summary>
    Sub ShowAskSecurityDialog()
        ' Centres the panel horizontally. For example, at 437 wide with a panel 250 wide, X =
        ' 218.5 - 125 = 93.5, which converts to 94.
        AskPasswordPnl.Location = New Point(Me.Width / 2 - AskPasswordPnl.Width / 2, 250)
        AskPasswordPnl.Visible = True
        MainPointSystemPn.Enabled = False
        MainPnl.Enabled = False
    End Sub

    ''' <summary>
    ''' Hashes the typed password, lower-cased unless CalteLor.CaseSensitiveChk is checked, and
    ''' compares it with the hash held in CalteLor.SecretPassLbl. On a match, CheckPassFor chooses
    ''' between deletion and the points editor. The box is cleared and the panel closed on both
    ''' paths.
    ''' </summary>
    Private Sub AskingPassBtn_Click(sender As Object, e As EventArgs) Handles AskingPassBtn.Click
        If CalteLor.SecretPassLbl.Text = MD5Hasher(If(CalteLor.CaseSensitiveChk.Checked, AskingPassTx.Text, AskingPassTx.Text.ToLower)) Then
            If CheckPassFor = "AccountDel" Then
                DelAccount()
            ElseIf CheckPassFor = "PointsEdit" Then
                CancelEdit = False
                EditPlayerPoints()
            End If
        Else
            MsgBox("Wrong Password!")
            AskingPassTx.Clear()
            CancelEdit = True
            CloseAskPassPanel()
        End If
        AskingPassTx.Clear()
        CloseAskPassPanel()
    End Sub
    ''' <summary>
    ''' Hides the password panel and restores the panel that opened it. After an accepted points
    ''' edit CancelEdit is False, so the point panel stays disabled behind the edit panel;
    ''' EditPlayerPointSystemPn_VisibleChanged re-enables it when that panel hides.
    ''' </summary>
    Sub CloseAskPassPanel()
        If CheckPassFor = "AccountDel" Then
            AskPasswordPnl.Visible = False
            MainPnl.Enabled = True
        ElseIf CheckPassFor = "PointsEdit" Then
            AskPasswordPnl.Visible = False
            If CancelEdit = True Then
                MainPointSystemPn.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the edit panel for the member named in SysUsernameTx and loads that member's points
    ''' and accumulation flag from ACCOUNTS. If no row matches, the fields keep their previous
    ''' values.
    ''' </summary>
    Public Sub EditPlayerPoints()
        If CancelEdit = False Then
            MainPointSystemPn.Enabled = False
        End If
        EditPlayerPointSystemPn.Visible = True
        MainPointSystemPn.Enabled = False
        Try
            db.ConnectAccounts()
            db.CMD_ACCT = New OleDbCommand("SELECT * FROM ACCOUNTS WHERE USER_NAME=?", db.STRCON_ACCT)
            db.CMD_ACCT.Parameters.AddWithValue("?", SysUsernameTx.Text)
            db.DR_ACCT = db.CMD_ACCT.ExecuteReader
            If db.DR_ACCT.Read = True Then
                PlayerNamePointsLbl.Text = db.DR_ACCT.Item("USER_NAME")
                AskSystemPointsTx.Text = db.DR_ACCT.Item("MyPoints")
                ' Setting the Yes radio raises AccumilateYesRdb_CheckedChanged, which sets the No
                ' radio to the opposite value.
                AccumilateYesRdb.Checked = db.DR_ACCT.Item("PointSystemEnabled")
                USERIDLbl.Text = db.DR_ACCT.Item("USERID")
            End If
        Catch ex As Exception
            MsgBox("Loading Account Info: " & ex.Message)
        Finally
            db.ConnectAccountsClose()
        End Try
    End Sub
    ''' <summary>
    ''' Refills OnlinePlayersCmb from the onlines table; the other methods treat that list as the
    ''' set of online user names. An exception carrying the quoted message text is not shown to the
    ''' user. When ChechThisPlayer is set, the name in PlayerNamePointsLbl is checked against the
    ''' refreshed list.
    ''' </summary>
    Sub Onlinecheck()
        OnlinePlayersCmb.Items.Clear()
        Try
            db.Connectcheckonline("Onlinecheck")
            db.CMD_OL = New OleDbCommand("SELECT * FROM onlines", db.STRCON_OL)
            db.DR_OL = db.CMD_OL.ExecuteReader
            While db.DR_OL.Read = True
                OnlinePlayersCmb.Items.Add(db.DR_OL.Item("USER_NAME"))
                TotalOnline += 1
            End While
            db.ConnectcheckonlineClose()
        Catch ex As Exception
            If Not ex.Message = "No data exists for the row/column." Then
                MsgBox("Account Online Check: " & ex.Message)
            End If
        Finally
            db.ConnectcheckonlineClose()
        End Try
        If ChechThisPlayer = True Then
            If OnlinePlayersCmb.Items.Contains(PlayerNamePointsLbl.Text) Then
                ' This method only ever sets the flag to True; ClickUpdate resets it after using
                ' it.
                IsPlayerOnline = True
            End If
        End If
    End Sub
    Private Sub UpdateSystemPointsBtn_Click(sender As Object, e As EventArgs) Handles UpdateSystemPointsBtn.Click
        ClickUpdate()
    End Sub
    ''' <summary>
    ''' Saves the edited points only if the player is not online; setting ChechThisPlayer makes
    ''' Onlinecheck fill IsPlayerOnline. Whatever the outcome, the edit panel closes, the detail
    ''' fields are cleared and the list reloads.
    ''' </summary>
    Sub ClickUpdate()
        ChechThisPlayer = True
        Onlinecheck()
        If IsPlayerOnline = False Then
            Try
                db.ConnectAccounts()
                ' The checkbox state is joined into the SQL as True or False, while points and
                ' name are bound by position in that order. Non-numeric points text makes CDbl
                ' throw, the Catch reports it, and nothing is written.
                db.CMD_ACCT = New OleDbCommand("UPDATE ACCOUNTS SET MyPoints=?, PointSystemEnabled=" & AccumilateYesRdb.Checked & " WHERE USER_NAME=?", db.STRCON_ACCT)
                db.CMD_ACCT.Parameters.AddWithValue("?", CDbl(AskSystemPointsTx.Text))
                db.CMD_ACCT.Parameters.AddWithValue("?", PlayerNamePointsLbl.Text)
                db.CMD_ACCT.ExecuteReader()
                db.ConnectAccountsClose()
            Catch ex As Exception
                MsgBox("Point System: " & ex.Message)
            Finally
                db.ConnectAccountsClose()
            End Try
            db.ConnectAccountsClose()
        ElseIf IsPlayerOnline = True Then
            MsgBox("Cannot Update Member is online!")
            IsPlayerOnline = False
        End If
        ' Hiding the panel raises EditPlayerPointSystemPn_VisibleChanged, which re-enables the
        ' point panel.
        EditPlayerPointSystemPn.Visible = False
        PointEditBtn.Enabled = False
        ScanRFID.Enabled = False
        SysUsernameTx.Clear()
        SysRankTx.Clear()
        SysLevelTx.Clear()
        SysPointsTx.Clear()
        ' Putting the placeholder back raises the TextChanged handlers. The
        ' LoadPointsSystemAccounts call that follows rebuilds the list and originalItems in full.
        PointSystemSearchTx.Text = "search name here..."
        LoadPointsSystemAccounts()
    End Sub
    ''' <summary>
    ''' After a Yes confirmation, removes the account from TBLLOGIN, ACCOUNTS (by USERID), onlines
    ''' (by name) and UserItems (by USERIDNUMBER), in that order. It then removes the row from the
    ''' list and offers to delete the save folder. A failure partway through skips the remaining
    ''' deletes.
    ''' </summary>
    Sub DelAccount()
        Dim tempAccNa As String
        Try
            ' The name is saved before clearboxes empties UsernameTx, because the save-folder path
            ' is built from it afterwards.
            tempAccNa = UsernameTx.Text
            If MessageBox.Show("Are you sure you want to delete?" & vbCrLf & vbCrLf & UsernameTx.Text & "'s account?", "Account Management", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                db.Connectdbase()
                db.CMD = New OleDbCommand("DELETE FROM TBLLOGIN WHERE IDNUMBER=?", db.STRCON)
                db.CMD.Parameters.AddWithValue("?", CInt(IDNUMBERTx.Text))
                db.CMD.ExecuteReader()
                db.ConnectionClose()

                db.ConnectAccounts()
                db.CMD_ACCT = New OleDbCommand("DELETE FROM ACCOUNTS WHERE USERID=?", db.STRCON_ACCT)
                db.CMD_ACCT.Parameters.AddWithValue("?", CInt(IDNUMBERTx.Text))
                db.CMD_ACCT.ExecuteReader()
                db.ConnectAccountsClose()

                db.Connectcheckonline("DelAccount")
                db.CMD_OL = New OleDbCommand("DELETE FROM onlines WHERE USER_NAME=?", db.STRCON_OL)
                db.CMD_OL.Parameters.AddWithValue("?", UsernameTx.Text)
                db.CMD_OL.ExecuteReader()
                db.ConnectcheckonlineClose()

                db.ConnectItemShop()
                db.CMD_SHOP = New OleDbCommand("DELETE FROM UserItems WHERE USERIDNUMBER=?", db.STRCON_SHOP)
                db.CMD_SHOP.Parameters.AddWithValue("?", CInt(IDNUMBERTx.Text))
                db.CMD_SHOP.ExecuteReader()
                db.CloseItemShopCon()

                Me.AccountsList.Items.Remove(Me.AccountsList.SelectedItems(0))
                clearboxes()
                disablebuttons()

            ' Save-folder path: the mod01 prefix parts followed by the account name.
            Dim txt As String = mod01.DBkS & mod01.GSserverFolder & mod01.BkS & mod01.GSSaveMainFolder & mod01.BkS & mod01.GSroot & mod01.protroot & mod01.GSaccounts & tempAccNa

            If My.Computer.FileSystem.DirectoryExists(txt) Then
                If MessageBox.Show("Do you want to delete " & tempAccNa & "'s save games (Save Folder) as well?", "Account Management", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    ' With a blank name the path would be only the shared prefix, so nothing is
                    ' deleted in that case.
                    If tempAccNa = Nothing Then Exit Sub
                    My.Computer.FileSystem.DeleteDirectory(txt, FileIO.DeleteDirectoryOption.DeleteAllContents)
                End If
            End If
            End If
        Catch ex As Exception
            DeleteBtn.Enabled = False
            MsgBox("Deleting Account: " & ex.Message)
            db.ConnectionClose()
        End Try
        ' Runs on every path, including No and errors: the list is reloaded and the search box
        ' emptied.
        DeleteBtn.Enabled = False
        loadaccountlist()
        SearchBoxTx.Text = Nothing
    End Sub

    ''' <summary>
    ''' Keeps the point panel disabled exactly while the edit panel is visible; every show or hide
    ''' of the edit panel passes through here.
    ''' </summary>
    Private Sub EditPlayerPointSystemPn_VisibleChanged(sender As Object, e As EventArgs) Handles EditPlayerPointSystemPn.VisibleChanged
        If EditPlayerPointSystemPn.Visible = True Then
            MainPointSystemPn.Enabled = False
        ElseIf EditPlayerPointSystemPn.Visible = False Then
            MainPointSystemPn.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Closes the edit panel without saving.
    ''' </summary>
    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        EditPlayerPointSystemPn.Visible = False
    End Sub

    Private Sub SystemPointLV_Click(sender As Object, e As EventArgs) Handles SystemPointLV.Click
        SystemPointClick()
    End Sub
    ''' <summary>
    ''' Copies the selected point-list row into the detail fields, using the column indices set in
    ''' LoadPointsSystemAccounts, and unlocks the edit, RFID and bag controls. Any failure shows a
    ''' message and exits before the bag is refreshed.
    ''' </summary>
    Sub SystemPointClick()
        Try
            SysIDNUMBERTx.Text = SystemPointLV.SelectedItems(0).Text
            SysUsernameTx.Text = SystemPointLV.SelectedItems(0).SubItems(1).Text
            SysPointsTx.Text = SystemPointLV.SelectedItems(0).SubItems(2).Text
            SysLevelTx.Text = SystemPointLV.SelectedItems(0).SubItems(5).Text
            SysRankTx.Text = SystemPointLV.SelectedItems(0).SubItems(6).Text
            ' The column text is compared with a Boolean and converted first, so "True" gives Yes
            ' and "False" gives No.
            If SystemPointLV.SelectedItems(0).SubItems(9).Text = True Then
                SysAllowedCmb.Text = "Yes"
            ElseIf SystemPointLV.SelectedItems(0).SubItems(9).Text = False Then
                SysAllowedCmb.Text = "No"
            End If
            USERIDLbl.Text = SystemPointLV.SelectedItems(0).SubItems(10).Text
            PointEditBtn.Enabled = True
            ScanRFID.Enabled = True
            ShowBagsChk.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        If ShowBagsChk.Checked = True Then
            ShowBag()
        End If
    End Sub
    ''' <summary>
    ''' Shows the Bag form against the right edge of this form for the member in USERIDLbl, hiding
    ''' its points, pending and log elements. Nothing happens when USERIDLbl is empty.
    ''' </summary>
    Sub ShowBag()
        If Not USERIDLbl.Text = Nothing Then
            ClearBag()
            If Not Bag.Visible = True Then
                Bag.Show()
            End If
            Bag.Location = New Point(Me.Location.X + Me.Width, Me.Location.Y)
            Bag.MyPointsLbl.Visible = False
            Bag.AllPendingItemsLbl.Visible = False
            Bag.PendingLbl.Visible = False
            Bag.UserLogPn.Visible = False
            Bag.ShowOtherBag(USERIDLbl.Text)
        End If
    End Sub

    ''' <summary>
    ''' Resets the item preview to the no-item image under the server's ItemShop folder and empties
    ''' the description.
    ''' </summary>
    Sub ClearBag()
        Bag.ItemImagePn.BackgroundImage = ImageFromFile(mod01.GSsrvSysPath & "\[ItemShop]\Items\" & "noitempreview.jpg")
        Bag.ItemDescLbl.Text = ""
    End Sub
    Private Sub ShowBagsChk_CheckedChanged(sender As Object, e As EventArgs) Handles ShowBagsChk.CheckedChanged
        If ShowBagsChk.Checked = True Then
            ShowBag()
        ElseIf ShowBagsChk.Checked = False Then
            Bag.Close()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the No radio opposite to Yes, including when EditPlayerPoints sets Yes from the
    ''' database.
    ''' </summary>
    Private Sub AccumilateYesRdb_CheckedChanged(sender As Object, e As EventArgs) Handles AccumilateYesRdb.CheckedChanged
        If AccumilateYesRdb.Checked = True Then
            AccumilateNoRdb.Checked = False
        ElseIf AccumilateYesRdb.Checked = False Then
            AccumilateNoRdb.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the TBLLOGIN IDNUMBER of the member in SysUsernameTx into that member's
    ''' ACCOUNTS.USERID, the link that UpdateBtn_Click and DelAccount match on. An unknown name
    ''' leaves USERID at 0, and 0 is written.
    ''' </summary>
    Public Sub UpdateUserID()
        USERID = 0
        db.Connectdbase()
        db.CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE USER_NAME=?", db.STRCON)
        db.CMD.Parameters.AddWithValue("?", SysUsernameTx.Text)
        db.DR = db.CMD.ExecuteReader
        If db.DR.Read = True Then
            USERID = db.DR.Item("IDNUMBER")
        End If
        db.ConnectionClose()
        MsgBox("2: " & USERID)
        db.ConnectAccounts()
        db.CMD_ACCT = New OleDbCommand("UPDATE ACCOUNTS SET USERID=" & USERID & " WHERE USER_NAME=?", db.STRCON_ACCT)
        db.CMD_ACCT.Parameters.AddWithValue("?", SysUsernameTx.Text)
        db.CMD_ACCT.ExecuteReader()
        db.ConnectAccountsClose()
    End Sub
    Private Sub KickPlayerBtn_Click(sender As Object, e As EventArgs) Handles KickPlayerBtn.Click
        KickUser()
    End Sub

    ''' <summary>
    ''' Number of ticks left before a kick completes. It is reset to 7 after each kick and set to 9
    ''' by LogoutAllPlayers.
    ''' </summary>
    Dim KickCountdown As Integer = 7

    ''' <summary>
    ''' Flags the selected user's onlines row with KickUser = true and starts the countdown. The row
    ''' itself is deleted only when KickTimer_Tick reaches the end.
    ''' </summary>
    Sub KickUser()
        Try
            db.Connectcheckonline("KickUser")
            db.CMD_OL = New OleDbCommand("UPDATE onlines SET KickUser=true WHERE USER_NAME=?", db.STRCON_OL)
            db.CMD_OL.Parameters.AddWithValue("?", UsernameTx.Text)
            db.DR_OL = db.CMD_OL.ExecuteReader()
            db.ConnectcheckonlineClose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            db.ConnectcheckonlineClose()
        End Try
        KickTimer.Enabled = True
        KickTimer.Start()
    End Sub

    ''' <summary>
    ''' Each tick shows the current count on both kick buttons and disables them. Starting from 7,
    ''' the ticks show 7, 6 … 0 and decrement each time; the ninth tick sees -1 and takes the delete
    ''' branch (the eleventh tick when starting from 9). That branch deletes one user's row, or
    ''' every onlines row when KickAllStuckup is set, then resets the buttons, counter and mode and
    ''' reloads the list.
    ''' </summary>
    Private Sub KickTimer_Tick(sender As Object, e As EventArgs) Handles KickTimer.Tick
        KickPlayerBtn.Text = KickCountdown
        KickPlayerBtn.Enabled = False
        KickAllStuckBtn.Text = KickCountdown
        KickAllStuckBtn.Enabled = False
        If KickCountdown >= 0 Then
            KickCountdown -= 1
            KickPlayerBtn.Refresh()
            KickAllStuckBtn.Refresh()
        ElseIf KickCountdown <= 1 Then
            db.Connectcheckonline("KickTimer_Tick")
            If KickAllStuckup = False Then
                db.CMD_OL = New OleDbCommand("DELETE FROM onlines WHERE USER_NAME=?", db.STRCON_OL)
                db.CMD_OL.Parameters.AddWithValue("?", UsernameTx.Text)
                db.DR_OL = db.CMD_OL.ExecuteReader
            ElseIf KickAllStuckup = True Then
                db.CMD_OL = New OleDbCommand("DELETE FROM onlines", db.STRCON_OL)
                db.DR_OL = db.CMD_OL.ExecuteReader
            End If
            db.ConnectcheckonlineClose()
            KickTimer.Stop()
            KickTimer.Enabled = False
            KickPlayerBtn.Text = "Kick"
            KickPlayerBtn.Enabled = False
            KickAllStuckBtn.Text = "Kick All Stuck"
            KickAllStuckBtn.Enabled = False
            ' Unchecking the online filter raises its CheckedChanged, which reruns AccountSearch
            ' before loadaccountlist rebuilds the full list.
            OnlineClientsChk.Checked = False
            KickCountdown = 7
            KickAllStuckup = False
            clearboxes()
            loadaccountlist()
        End If
    End Sub
    ''' <summary>
    ''' Selects the delete-all branch at the end of the countdown; it is cleared when the countdown
    ''' finishes.
    ''' </summary>
    Dim KickAllStuckup As Boolean = False
    Private Sub KickAllStuckBtn_Click(sender As Object, e As EventArgs) Handles KickAllStuckBtn.Click
        KickAllStuckupPlayers()
    End Sub
    ''' <summary>
    ''' Starts the countdown in all-rows mode without flagging any rows, so the rows are simply
    ''' removed when it ends.
    ''' </summary>
    Sub KickAllStuckupPlayers()
        KickAllStuckup = True
        KickTimer.Enabled = True
        KickTimer.Start()
    End Sub

    Private Sub LogoutAllbtn_Click(sender As Object, e As EventArgs) Handles LogoutAllbtn.Click
        LogoutAllPlayers()
    End Sub
    ''' <summary>
    ''' Flags every onlines row for kicking, then runs the all-rows countdown. KickCountdown is set
    ''' to 9 after Start, which still takes effect because the Windows Forms timer ticks on the UI
    ''' thread only after this handler returns.
    ''' </summary>
    Sub LogoutAllPlayers()
        Try
            db.Connectcheckonline("LogoutAllPlayers")
            db.CMD_OL = New OleDbCommand("UPDATE onlines SET KickUser=true", db.STRCON_OL)
            db.DR_OL = db.CMD_OL.ExecuteReader()
            db.ConnectcheckonlineClose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            db.ConnectcheckonlineClose()
        End Try
        KickAllStuckupPlayers()
        KickCountdown = 9
    End Sub

    ''' <summary>
    ''' Filters the point list from the originalItems copy with a case-insensitive substring test on
    ''' the name column, adding clones so the stored items stay detached. For example, "ann" keeps
    ''' "banner" and "SCANNER". Sort then applies whatever sort order the ListView is set to.
    ''' </summary>
    Private Sub PointSystemSearchTx_TextChanged(sender As Object, e As EventArgs) Handles PointSystemSearchTx.TextChanged
        SystemPointLV.Items.Clear()
        Dim searchText As String = PointSystemSearchTx.Text.ToLower()
        For Each originalItem As ListViewItem In originalItems
            If originalItem.SubItems(columnIndexToSearch).Text.ToLower().Contains(searchText) Then
                SystemPointLV.Items.Add(DirectCast(originalItem.Clone(), ListViewItem))
            End If
        Next
        SystemPointLV.Sort()
    End Sub
    Private Sub HistoryLogBtn_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TransactionLogs.Show()
    End Sub

    ''' <summary>
    ''' Enter submits the scanned card; SuppressKeyPress keeps the key from reaching the text box.
    ''' </summary>
    Private Sub ScanCardTx_KeyDown(sender As Object, e As KeyEventArgs) Handles ScanCardTx.KeyDown
        If e.KeyCode = Keys.Enter Then
            UpdateMemberCard(sender, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Looks up which login owns the scanned card code. On a match, the owner's name goes into the
    ''' point search box, which filters the list to that member, and the owner is reported. In both
    ''' cases the scan box is cleared and its panel hidden.
    ''' </summary>
    Sub CheckRFID()
        Try
            db.Connectdbase()
            db.CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE RFIDCode=?", db.STRCON)
            db.CMD.Parameters.AddWithValue("?", SearchRFIDTx.Text)
            db.DR = db.CMD.ExecuteReader
            If db.DR.Read = True Then
                PointSystemSearchTx.Text = db.DR.Item("USER_NAME")
                SysUsernameTx.Text = db.DR.Item("USER_NAME")
                MsgBox("This Member Card already owned by: " & db.DR.Item("USER_NAME"))
            Else
                MsgBox("This RFID Card is not yet registered!")
            End If

            SearchRFIDTx.Text = Nothing
            ScanSearchRFIDPan.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            db.ConnectionClose()
        End Try
    End Sub

    ''' <summary>
    ''' Stores the scanned code in the selected member's RFIDCode. A NULL code is set directly. Any
    ''' other value, including the empty string DelRFID leaves, is blanked first and then set after
    ''' a one-second pause that blocks the UI thread. Errors are ignored, and the panel closes
    ''' afterwards.
    ''' </summary>
    Sub UpdateMemberCard(sender As Object, e As EventArgs)
        If Not ScanCardTx.Text = Nothing Then
            Try
                db.Connectdbase()
                db.CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE USER_NAME=?", db.STRCON)
                db.CMD.Parameters.AddWithValue("?", SysUsernameTx.Text)
                db.DR = db.CMD.ExecuteReader
                If db.DR.Read = True Then
                    If IsDBNull(db.DR.Item("RFIDCode")) Then
                        db.CMD = New OleDbCommand("UPDATE TBLLOGIN SET RFIDCode=? WHERE USER_NAME=?", db.STRCON)
                        db.CMD.Parameters.AddWithValue("?", ScanCardTx.Text)
                        db.CMD.Parameters.AddWithValue("?", SysUsernameTx.Text)
                        db.DR = db.CMD.ExecuteReader
                    Else
                        System.Threading.Thread.Sleep(1000)
                        db.CMD = New OleDbCommand("UPDATE TBLLOGIN SET RFIDCode='' WHERE USER_NAME=?", db.STRCON)
                        db.CMD.Parameters.AddWithValue("?", SysUsernameTx.Text)
                        db.DR = db.CMD.ExecuteReader
                        db.CMD = New OleDbCommand("UPDATE TBLLOGIN SET RFIDCode=? WHERE USER_NAME=?", db.STRCON)
                        db.CMD.Parameters.AddWithValue("?", ScanCardTx.Text)
                        db.CMD.Parameters.AddWithValue("?", SysUsernameTx.Text)
                        db.DR = db.CMD.ExecuteReader
                    End If
                End If
                MsgBox(SysUsernameTx.Text & "'s RFID Saved!")
            Catch ex As Exception

            Finally
                db.ConnectionClose()
            End Try
            ScanRFIDPan.Visible = False
            ScanCardTx.Text = Nothing
        End If
    End Sub

    Private Sub CloseScanPanelLbl_Click(sender As Object, e As EventArgs) Handles CloseScanPanelLbl.Click
        ScanRFIDPan.Visible = False
    End Sub
    ''' <summary>
    ''' Opens the card-scan panel for the member in SysUsernameTx, hides the search-scan panel, and
    ''' focuses the input box so the scanned code and its Enter arrive there.
    ''' </summary>
    Private Sub ScanRFID_Click(sender As Object, e As EventArgs) Handles ScanRFID.Click
        ScanSearchRFIDPan.Visible = False
        Button2.Text = "Clear RFID of " & SysUsernameTx.Text
        ScanCardTx.Text = Nothing
        ScanRFIDPan.Visible = True
        ScanRFIDPan.BringToFront()
        ScanRFIDPan.Select()
        ScanCardTx.Select()
        ScanCardTx.Focus()
    End Sub

    ''' <summary>
    ''' Hovering gives focus back to the card box, so a scan still lands there after focus has moved
    ''' elsewhere.
    ''' </summary>
    Private Sub ScanRFIDPan_MouseHover(sender As Object, e As EventArgs) Handles ScanRFIDPan.MouseHover, ScanRFID.MouseHover
        ScanCardTx.Select()
        ScanCardTx.Focus()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        DelRFID()
    End Sub

    ''' <summary>
    ''' Sets the member's RFIDCode to an empty string rather than NULL, so a later UpdateMemberCard
    ''' takes its replace path.
    ''' </summary>
    Sub DelRFID()
        Try
            db.Connectdbase()
            db.CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE USER_NAME=?", db.STRCON)
            db.CMD.Parameters.AddWithValue("?", SysUsernameTx.Text)
            db.DR = db.CMD.ExecuteReader
            If db.DR.Read = True Then
                db.CMD = New OleDbCommand("UPDATE TBLLOGIN SET RFIDCode='' WHERE USER_NAME=?", db.STRCON)
                db.CMD.Parameters.AddWithValue("?", SysUsernameTx.Text)
                db.DR = db.CMD.ExecuteReader
            End If
            ScanCardTx.Text = Nothing
            ScanRFIDPan.Visible = False
            MsgBox(SysUsernameTx.Text & "'s RFID record Cleared!")
        Catch ex As Exception

        Finally
            db.ConnectionClose()
        End Try
        SearchRFIDTx.Text = Nothing
    End Sub

    ''' <summary>
    ''' Swaps to the search-scan panel and focuses its input box.
    ''' </summary>
    Private Sub SearchRFIDBtn_Click(sender As Object, e As EventArgs) Handles SearchRFIDBtn.Click
        ScanRFIDPan.Visible = False
        ScanSearchRFIDPan.Visible = True
        FocusScanSearchTxtbx()
    End Sub
    ''' <summary>
    ''' Enter runs the card-owner lookup.
    ''' </summary>
    Private Sub SearchRFIDTx_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchRFIDTx.KeyDown
        If e.KeyCode = Keys.Enter Then
            CheckRFID()
            e.SuppressKeyPress = True
        End If
    End Sub
    ''' <summary>
    ''' A second button that clears the card code in the same way as Button2.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        DelRFID()
    End Sub

#Region "BubblePanel Movements"
    Private Sub ScanSearchRFIDPan_MouseHover(sender As Object, e As EventArgs) Handles ScanSearchRFIDPan.MouseHover, SearchRFIDTx.MouseHover
        FocusScanSearchTxtbx()
    End Sub

    Sub FocusScanSearchTxtbx()
        SearchRFIDTx.Select()
        SearchRFIDTx.Focus()
    End Sub
#End Region


    ''' <summary>
    ''' Closes the search-scan panel.
    ''' </summary>
    Private Sub Label15_Click(sender As Object, e As EventArgs) Handles Label15.Click
        ScanSearchRFIDPan.Visible = False
    End Sub
End Class
