' Shows a ranking of regular accounts by played hours, next to an announcement text stored in the
' item-shop database. On load the form fills the account lists, reads the announcement, and shows
' the edit label only to level-3 members. Picking a count in TopPlayerCmb stores it in the field a
' and rebuilds the lists with that many ranked entries. The edit label toggles the announcement
' box between read-only and editable, and switching back to read-only saves the text.
Imports System.Data.OleDb
Public Class TopPlayers
    Dim a As Integer
    Private Sub Top_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TopPlayerCmb.Text = "5"
        loadaccountlist()

        ' The Text string is compared with the number 3 through Visual Basic's implicit
        ' conversion.
        If CalteLor.MemberLvl.Text = 3 Then
            EditAnnouncementLbl.Visible = True
        End If
        LoadAnnouncement()

    End Sub
    Sub LoadAnnouncement()
        Try
            db.ConnectItemShop()
            db.CMD_SHOP = New OleDbCommand("select * from ANNOUNCEMENT where IDNUMBER=1", db.STRCON_SHOP)
            db.DR_SHOP = db.CMD_SHOP.ExecuteReader
            If db.DR_SHOP.Read = True Then
                AnnouncementRtx.Text = db.DR_SHOP("Announcement")
                ' Doubled single quotes in the stored text are shown as one quote.
                AnnouncementRtx.Text = AnnouncementRtx.Text.Replace("''", "'").Trim
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            db.CloseItemShopCon()
        End Try
    End Sub
    Public Sub loadaccountlist()
        Try
            Dim placeno As Integer = 1
            AccountsList.Items.Clear()
            SelectedTopPlayerList.Items.Clear()
            db.ConnectAccounts()
            ' Rows come back sorted by hours from highest to lowest, so list order is ranking
            ' order.
            db.CMD_ACCT = New OleDbCommand("SELECT * FROM ACCOUNTS WHERE PlayedHours <> 0 ORDER BY PlayedHours DESC", db.STRCON_ACCT)
            db.DR_ACCT = db.CMD_ACCT.ExecuteReader
            Do While db.DR_ACCT.Read = True
                If db.DR_ACCT("MemberLvl") = 0 Then
                    Dim ALI As ListViewItem = AccountsList.Items.Add(db.DR_ACCT("IDNUMBER"))
                    ALI.SubItems.Add(db.DR_ACCT("USER_NAME"))
                    ' Only MemberLvl 0 accounts reach this point. The ranked list takes at most a
                    ' entries, and each needs more than 75000 hours. Because of the descending
                    ' sort, once one row fails the hours test, no later row can pass it.
                    If SelectedTopPlayerList.Items.Count < a And db.DR_ACCT("PlayedHours") > 75000 Then
                        Dim trophy As String = " 🏆 "
                        ' Places 1 to 5 get the trophy and later places get the medal, so with a =
                        ' 10 places 6 to 10 show medals.
                        If placeno <= 5 Then
                            trophy = " 🏆 "
                        Else
                            trophy = " 🏅 "
                        End If
                        SelectedTopPlayerList.Items.Add(trophy & placeno & "     " & db.DR_ACCT("USER_NAME") & " =  (  " & db.DR_ACCT("PlayedHours") & "  )")
                        placeno += 1
                    End If
                    ALI.SubItems.Add(db.DR_ACCT("PlayedHours"))
                End If
            Loop
            db.ConnectAccountsClose()
        Catch ex As Exception
            MsgBox("Top Players : " & ex.Message)
        Finally
            db.ConnectionClose()
        End Try
    End Sub

    Private Sub TopPlayerCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopPlayerCmb.SelectedIndexChanged
        a = TopPlayerCmb.SelectedItem
        ' Each ranked row is given 20 pixels, so choosing 10 makes the list 200 pixels tall.
        SelectedTopPlayerList.Height = TopPlayerCmb.SelectedItem * 20
        loadaccountlist()
    End Sub


    Private Sub EditAnnouncementLbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditAnnouncementLbl.Click
        ' The first click unlocks editing. The next click locks the box again and saves the text.
        If AnnouncementRtx.ReadOnly = True Then
            AnnouncementRtx.ReadOnly = False
            AnnouncementRtx.BackColor = Color.FromArgb(0, 0, 0)
            EditAnnouncementLbl.ForeColor = Color.Gray
        ElseIf AnnouncementRtx.ReadOnly = False Then
            AnnouncementRtx.ReadOnly = True
            AnnouncementRtx.BackColor = Color.FromArgb(0, 0, 43)
            EditAnnouncementLbl.ForeColor = Color.Yellow
            UpdateAnnouncement()
        End If

    End Sub
    Sub UpdateAnnouncement()
        Try
            AnnouncementRtx.Text = AnnouncementRtx.Text.Trim
            db.ConnectItemShop()
            ' OleDb binds ? placeholders by position, so the order in which parameters are added
            ' matters, not their names.
            db.CMD_SHOP = New OleDbCommand("UPDATE ANNOUNCEMENT SET Announcement=? WHERE IDNUMBER=1", db.STRCON_SHOP)
            db.CMD_SHOP.Parameters.AddWithValue("@Announcement", AnnouncementRtx.Text)
            db.CMD_SHOP.ExecuteReader()

        Catch ex As Exception
            db.CloseItemShopCon()
            MsgBox(ex.Message)
        Finally
            db.CloseItemShopCon()
        End Try
    End Sub
End Class
