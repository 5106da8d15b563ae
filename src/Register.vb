''' <summary>
''' Runs a draggable account-registration form that checks an optional referral code, validates the
''' username and password, and inserts a new TBLLOGIN row holding two hashed forms of the password.
''' The apply handler reads back the new row's IDNUMBER into a field. When a referral code was
''' entered, InsertReferralRewards then uses that ID to copy reward rows from the item-shop database
''' into the new user's items and to append history log entries. The remaining handlers drag the
''' window, filter username keystrokes, toggle password visibility and restyle buttons from
''' SkinThemes colours and images.
''' </summary>
Public Class Register

    ''' <summary>
    ''' Whitelist checked by the username KeyPress handler: ASCII letters, digits and underscore.
    ''' </summary>
    Private ReadOnly UseOnlyChars As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789_"
    ''' <summary>
    ''' Drag state shared by the three mouse handlers; mousex/mousey hold the cursor's offset from
    ''' the form's top-left corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' Set only after a matching referral row is found; otherwise it stays Nothing, and the reward
    ''' insert then substitutes an empty string.
    ''' </summary>
    Private MyReferralCode As String
    ''' <summary>
    ''' IDNUMBER read back after the insert; InsertReferralRewards concatenates it into its SQL, so
    ''' it must be set before that call.
    ''' </summary>
    Private NewID As String
    ''' <summary>
    ''' Username copied before the text box is cleared, for use in the ALLHISTORYLOGS entry.
    ''' </summary>
    Private UsernameCard As String

    ''' <summary>
    ''' Keeps the grab point under the cursor: with the cursor at X=500 and Left=420, mousex is 80,
    ''' so moving the cursor to 600 sets Left to 520.
    ''' </summary>
    Private Sub Register_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown, AccountRegLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
        ' The form is made translucent and not topmost while dragging; MouseUp restores full
        ' opacity but not TopMost.
        Me.TopMost = False
        Me.Opacity = 0.75
    End Sub

    Private Sub Register_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove, AccountRegLbl.MouseMove
        If drag Then
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
        End If
    End Sub

    Private Sub Register_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp, AccountRegLbl.MouseUp
        Me.Opacity = 1
        drag = False
    End Sub

    Private Sub Register_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The referral label and box are revealed only when licenseLevel is 2 and Referral is
        ' true; otherwise they keep their designer visibility.
        If licenseLevel = 2 Then
            If Referral Then
                ReferralLbl.Visible = True
                ReferralTx.Visible = True
            End If
        End If
    End Sub

    Private Sub Register_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        forceskinRegister()
    End Sub

    Private Sub USER_NAMEBx_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles USER_NAMEBx.KeyPress
        ' Rejects any key outside the whitelist except Backspace. The length check only warns:
        ' TextLength is measured before this key is added, and the key is not blocked.
        e.Handled = Not UseOnlyChars.IndexOf(e.KeyChar) >= 0 AndAlso Not e.KeyChar = Convert.ToChar(Keys.Back)
        If USER_NAMEBx.TextLength > 16 Then
            MsgBox("use maximum of 16 characters only!")
        End If
    End Sub

    Private Sub ApplyBtn_Click(sender As Object, e As EventArgs) Handles ApplyBtn.Click
        ' The referral code is checked before anything else; an unknown code clears the box and
        ' stops, so no account is created.
        If Not ReferralTx.Text = Nothing Then
            Connectdbase()
            CMD = New OleDb.OleDbCommand("SELECT * FROM TBLLOGIN WHERE MyReferralCode=?", STRCON)
            CMD.Parameters.AddWithValue("@MyReferralCode", ReferralTx.Text)
            DR = CMD.ExecuteReader

            If DR.Read Then
                MyReferralCode = ReferralTx.Text
                MessageBox.Show("You have been reffered to us by " & DR("USER_NAME") & ", Thanks!", "Referral Code")
            Else
                MsgBox("Wrong Referral Code!")
                ReferralTx.Text = Nothing
                ConnectionClose()
                Exit Sub
            End If
            ConnectionClose()
        End If

        AccountRegLbl.Focus()
        ' Accepted usernames are 3 to 25 characters long.
        If USER_NAMEBx.Text.Length < 3 Then
            errorsound()
            MSGBoxError("You cannot use lessthan 2 characters in username!", "Account Registration")
            Exit Sub
        End If

        If USER_NAMEBx.Text.Length > 25 Then
            errorsound()
            MSGBoxError("You cannot use morethan 25 characters in username!", "Account Registration")
            Exit Sub
        End If

        ' The retype comparison runs only while the password is masked, because checking
        ' ShowPassChk hides the retype box.
        If ShowPassChk.Checked = False Then
            If ShowPassChk.Checked = False Then
                If Not PASS_WORDBX.Text = RetypePassBx.Text Then
                    errorsound()
                    MSGBoxError("Password retype mismatch!...", "Account Registration")
                    Exit Sub
                End If
            End If
        End If
        ' Reserved names are compared case-insensitively, so "PUBLIC" is rejected too.
        If USER_NAMEBx.Text.ToLower = "public" Or USER_NAMEBx.Text.ToLower = "[public]" Then
            errorsound()
            MSGBoxError("You cannot use Public as username!", "Account Registration")
            Exit Sub
        End If
        If USER_NAMEBx.Text = Nothing Or PASS_WORDBX.Text = Nothing Then
            errorsound()
            MSGBoxError("Pls. complete all required fields!", "Account Registration")
            Exit Sub
        End If

        Dim USERNAME As String = USER_NAMEBx.Text
        Dim PASSWORD As String = PASS_WORDBX.Text

        ' The hasher is applied to the password as typed and to its lowercase form; the lowercase
        ' result goes to PASS_WORD and the as-typed one to CasePassWord.
        Dim CaseSensitive As String = MD5Hasher(PASSWORD)
        Dim CaseInsensitive As String = MD5Hasher(PASSWORD.ToLower)
        UsernameCard = USER_NAMEBx.Text
        Try
            Connectdbase()
            CMD = New OleDb.OleDbCommand("SELECT * FROM TBLLOGIN WHERE USER_NAME=?", STRCON)
            CMD.Parameters.AddWithValue("@USER_NAME", USER_NAMEBx.Text)
            DR = CMD.ExecuteReader
            ' An existing row with this username blocks registration; the connection is closed at
            ' the end of the method.
            If DR.Read Then
                errorsound()
                MSGBoxError("Sorry, that username is not available!...", "Account Registration")
            Else
                ' The OleDb placeholders are positional, so parameters must be added in column
                ' order.
                CMD = New OleDb.OleDbCommand("INSERT INTO TBLLOGIN (USER_NAME,PASS_WORD,CasePassWord)VALUES(?,?,?)", STRCON)
                CMD.Parameters.AddWithValue("@USER_NAME", USER_NAMEBx.Text)
                CMD.Parameters.AddWithValue("@PASS_WORD", CaseInsensitive)
                CMD.Parameters.AddWithValue("@CasePassWord", CaseSensitive)
                CMD.ExecuteReader()

                ' IDNUMBER is not supplied in the insert, so the row is queried again to learn the
                ' ID the database assigned.
                CMD = New OleDb.OleDbCommand("SELECT * FROM TBLLOGIN WHERE USER_NAME=?", STRCON)
                CMD.Parameters.AddWithValue("@USER_NAME", USER_NAMEBx.Text)
                DR = CMD.ExecuteReader
                If DR.Read Then
                    NewID = DR("IDNUMBER")
                End If

                ' The login connection is closed before the rewards step, which opens its own
                ' connections.
                ConnectionClose()

                ' Reaching here with a non-empty referral box means the code matched earlier,
                ' because a mismatch exits.
                If Not ReferralTx.Text = Nothing Then
                    InsertReferralRewards()
                End If

                PopupSound()
                MSGBoxNotif("Account name: [" & USER_NAMEBx.Text & "] was registered successfully!", "Account Registration")
                ' The login form is prefilled with the new username and the plain password before
                ' the fields are cleared and this form closes.
                CalteLor.usernamebox.Text = USER_NAMEBx.Text
                CalteLor.passwordbox.Text = PASS_WORDBX.Text
                USER_NAMEBx.Text = Nothing : PASS_WORDBX.Text = Nothing : RetypePassBx.Text = Nothing

                Me.Close()
            End If
        Catch ex As Exception
            ' On any error the connection is closed and the message shown; the ConnectionClose
            ' after the Try also runs on every path.
            ConnectionClose()
            MSGBoxError("Register Applying: " & ex.Message, "Account Registration")
        End Try
        ConnectionClose()
    End Sub

    ''' <summary>
    ''' Copies every RewardItems row with type 2 and item 1024 into UserItems for NewID. It then
    ''' prepends a log entry to the user's HistoryLogs and adds an ALLHISTORYLOGS row. Both log
    ''' steps use the values of the last reward row read.
    ''' </summary>
    Sub InsertReferralRewards()
        Dim RewardLimit As Integer = 0
        Dim RewardID As Integer
        Dim ItemRewardS As String = ""
        Dim RewardDecscriptionS As String = ""
        Dim RewardImageS As String = ""
        Dim RewardPointsS As Integer
        Dim LevelRequiredS As Integer
        Dim RankRequiredS As Integer
        Dim RewardItemTypeS As Integer
        Dim ITEMIDNUMBERS As Integer

        Try
            ConnectItemShop()
            'chk first avail item
            CMD_SHOP = New OleDb.OleDbCommand("select * from RewardItems WHERE RewardItemType=2 AND ITEMIDNUMBER=1024", STRCON_SHOP)
            DR_SHOP = CMD_SHOP.ExecuteReader()
            While DR_SHOP.Read
                RewardLimit += 1
            End While
            If RewardLimit > 0 Then
                MSGBoxNotif("You've got Rewards in your bag, go check it out!", "Loyal Chest Rewards!")
            End If

            ' The query is reopened because the first reader was consumed; with 2 matching rows
            ' the loop reads and inserts twice.
            CMD_SHOP = New OleDb.OleDbCommand("select * from RewardItems WHERE RewardItemType=2 AND ITEMIDNUMBER=1024", STRCON_SHOP)
            DR_SHOP = CMD_SHOP.ExecuteReader()
            While RewardLimit > 0
                If DR_SHOP.Read Then
                    RewardID = DR_SHOP("RewardID")
                    ItemRewardS = DR_SHOP("ItemReward")
                    RewardPointsS = DR_SHOP("RewardPoints")
                    RewardDecscriptionS = DR_SHOP("RewardDecscription")
                    RewardImageS = DR_SHOP("RewardImage")
                    LevelRequiredS = DR_SHOP("LevelRequired")
                    RankRequiredS = DR_SHOP("RankRequired")
                    RewardItemTypeS = DR_SHOP("RewardItemType")
                    ITEMIDNUMBERS = DR_SHOP("ITEMIDNUMBER")
                End If

                ' Numeric fields are concatenated into the SQL, and text fields go through the
                ' four positional ? parameters, added below in the same order.
                CMD_SHOP = New OleDb.OleDbCommand("INSERT INTO UserItems (ItemProduct, ItemPoints, ItemCategory, ItemAvailability, ItemDecscription, ItemImage,  LevelRequired,  RankRequired, RewardItemType, ITEMIDNUMBER, MyReferralCode, USERIDNUMBER) VALUES (?, " & RewardPointsS & ", 'Special Items', 1, ?, ?, " & LevelRequiredS & ", " & RankRequiredS & ", " & RewardItemTypeS & ", " & ITEMIDNUMBERS & ", ?, " & NewID & ")", STRCON_SHOP)
                CMD_SHOP.Parameters.AddWithValue("@ItemProduct", ItemRewardS)
                CMD_SHOP.Parameters.AddWithValue("@ItemDecscription", RewardDecscriptionS)
                CMD_SHOP.Parameters.AddWithValue("@ItemImage", RewardImageS)
                CMD_SHOP.Parameters.AddWithValue("@MyReferralCode", If(MyReferralCode, ""))
                CMD_SHOP.ExecuteReader()
                RewardLimit -= 1
            End While
            CloseItemShopCon()

            Connectdbase()
            Dim GetAllLogs As String = ""
            ' Fetches the user's existing HistoryLogs so the new entry can be placed before it,
            ' keeping the newest entry first.
            CMD = New OleDb.OleDbCommand("SELECT * FROM TBLLOGIN WHERE IDNUMBER=" & NewID & "" & "", STRCON)
            DR = CMD.ExecuteReader
            DR.Read()
            GetAllLogs &= Environment.NewLine & "──────────────────────────" & Environment.NewLine & "Received Item: " & ItemRewardS & vbNewLine & "Bonus Points: " & RewardPointsS & vbNewLine & "Date Received: " & strDATETIMELOG & Environment.NewLine & "──────────────────────────" & Environment.NewLine & DR("HistoryLogs")

            CMD = New OleDb.OleDbCommand("UPDATE TBLLOGIN SET HistoryLogs=? WHERE IDNUMBER=" & NewID & "" & "", STRCON)
            CMD.Parameters.AddWithValue("@HistoryLogs", GetAllLogs)
            CMD.ExecuteReader()
            ConnectionClose()

            'To History
            ConnectItemShop()
            ' The user name is stored with compname in brackets as a prefix, and the current time
            ' is embedded as text.
            CMD_SHOP = New OleDb.OleDbCommand("INSERT INTO ALLHISTORYLOGS (IDNUMBER,USER_NAME,ItemProduct,ItemPoints,DATETIMELOG)VALUES(" & NewID & ",?,?," & RewardPointsS & ",'" & Date.Now & "')", STRCON_SHOP)
            CMD_SHOP.Parameters.AddWithValue("@USER_NAME", "[" & compname & "] " & UsernameCard)
            CMD_SHOP.Parameters.AddWithValue("@ItemProduct", "[Referral Bonus Card Recieved]" & " : " & ItemRewardS)
            DR_SHOP = CMD_SHOP.ExecuteReader()
            CloseItemShopCon()

            NotifMsg.TimerLbl.Text = 100

        Catch ex As Exception
            MsgBox("Add Reward: " & ex.Message)
        Finally
            ' Runs whether or not an error occurred; on success the shop connection was already
            ' closed above.
            CloseItemShopCon()
        End Try
    End Sub

    Private Sub ShowPassChk_CheckedChanged(sender As Object, e As EventArgs) Handles ShowPassChk.CheckedChanged
        ' Checked shows the password in plain text and hides the retype box and its label;
        ' unchecked restores the mask character and the retype field.
        If ShowPassChk.Checked = True Then
            PASS_WORDBX.PasswordChar = Nothing
            RetypePassBx.Visible = False
            Label3.Visible = False
        Else
            If ShowPassChk.Checked = False Then
                PASS_WORDBX.PasswordChar = ("●")
                RetypePassBx.Visible = True
                Label3.Visible = True
            End If
        End If
    End Sub

    'THEMES

    Private Sub ApplyBtn_MouseHover(sender As Object, e As EventArgs) Handles ApplyBtn.MouseHover
        ' The ApplyBtn handlers swap ForeColor and background image from SkinThemes: QColor1 on
        ' hover, QColor2 while pressed, QColor3 at rest.
        dingsound()
        ApplyBtn.ForeColor = Color.FromArgb(SkinThemes.QColor1)
        ApplyBtn.BackgroundImage = SkinThemes.imgfile_mshover
    End Sub

    Private Sub ApplyBtn_MouseLeave(sender As Object, e As EventArgs) Handles ApplyBtn.MouseLeave
        ApplyBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        ApplyBtn.BackgroundImage = SkinThemes.imgfile_MsLeave
    End Sub

    Private Sub ApplyBtn_MouseDown(sender As Object, e As MouseEventArgs) Handles ApplyBtn.MouseDown
        ApplyBtn.ForeColor = Color.FromArgb(SkinThemes.QColor2)
        ApplyBtn.BackgroundImage = SkinThemes.imgfile_MsDown
    End Sub

    Private Sub ApplyBtn_MouseUp(sender As Object, e As MouseEventArgs) Handles ApplyBtn.MouseUp
        ApplyBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        ApplyBtn.BackgroundImage = SkinThemes.imgfile_MsUp
    End Sub

    Private Sub XcloseBtn_MouseHover(sender As Object, e As EventArgs) Handles XcloseBtn.MouseHover
        ' The close label grows to size 10 on hover and returns to 9 on leave or press.
        XcloseBtn.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XcloseBtn.ForeColor = Color.FromArgb(SkinThemes.QColor1)
    End Sub

    Private Sub XcloseBtn_MouseLeave(sender As Object, e As EventArgs) Handles XcloseBtn.MouseLeave
        XcloseBtn.Font = New Font("Microsoft Sans Serif", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XcloseBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
    End Sub

    Private Sub XcloseBtn_MouseDown(sender As Object, e As MouseEventArgs) Handles XcloseBtn.MouseDown
        XcloseBtn.Font = New Font("Microsoft Sans Serif", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XcloseBtn.ForeColor = Color.FromArgb(SkinThemes.QColor2)
    End Sub

    Private Sub XcloseBtn_Click(sender As Object, e As EventArgs) Handles XcloseBtn.Click
        ' Closes without registering; typed values are discarded.
        Me.Close()
    End Sub
End Class
