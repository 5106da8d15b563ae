''' <summary>
''' Lists the rows of the ALLHISTORYLOGS table in AllHistoryLogsLV, either every row in date order
''' or only the rows whose chosen column contains the search text. Both loads share the module-level
''' STRCON_SHOP, CMD_SHOP and DR_SHOP: ConnectItemShop is called before the query, and
''' CloseItemShopCon after the Try block, so it also runs when an error has been shown. SearchChk
''' picks the search mode: when checked, only SearchBtn starts a search; when clear, typing in
''' SearchBoxTx searches live. Key presses are filtered against UseOnlyChars before they reach the
''' box.
''' </summary>
Public Class TransactionLogs
    ''' <summary>
    ''' Characters that KeyPress lets into the search box: letters, digits, underscore, slash and
    ''' space. Backspace is also let through; every other key is dropped.
    ''' </summary>
    Private ReadOnly UseOnlyChars As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789_/ "
    Private Sub TransactionLogs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Sub LoadHistoryLogs()
        Try
            AllHistoryLogsLV.Items.Clear()
            Call ConnectItemShop()
            ' Oldest entries come first, so the newest rows end up at the bottom of the list.
            CMD_SHOP = New OleDb.OleDbCommand("select * from ALLHISTORYLOGS ORDER BY DATETIMELOG ASC", STRCON_SHOP)
            DR_SHOP = CMD_SHOP.ExecuteReader
            Do While DR_SHOP.Read
                ' Subitems go in the order IDNUMBER, USER_NAME, ItemProduct, points, DATETIMELOG,
                ' after ID as the first column; the list view's columns have to follow this order.
                With AllHistoryLogsLV.Items.Add(DR_SHOP.Item("ID"))
                    .SubItems.Add(DR_SHOP.Item("IDNUMBER"))
                    .SubItems.Add(DR_SHOP.Item("USER_NAME"))
                    .SubItems.Add(DR_SHOP.Item("ItemProduct"))
                    ' Two point values are shown as words: 65535 as "Free" and 65536 as "TOP". Any
                    ' other value is shown as the number itself.
                    If DR_SHOP.Item("ItemPoints") = 65535 Then
                        .SubItems.Add("Free")
                    ElseIf DR_SHOP.Item("ItemPoints") = 65536 Then
                        .SubItems.Add("TOP")
                    Else
                        .SubItems.Add(DR_SHOP.Item("ItemPoints"))
                    End If
                    .SubItems.Add(DR_SHOP.Item("DATETIMELOG"))
                End With
            Loop
        Catch ex As Exception
            MsgBox("LoadItemShop: " & ex.Message)
        End Try
        Call CloseItemShopCon()
        AllHistoryLogsLV.Visible = True
    End Sub

    Private Sub LoadHistoryBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadHistoryBtn.Click
        Call LoadHistoryLogs()
    End Sub

    Sub SearchTransactions()
        Dim STRSEARCH As String = SearchBoxTx.Text.Trim
        ' USER_NAME is used when no radio button is checked.
        Dim SELECTEDOPTION As String = "USER_NAME"
        If Me.IDRDBtn.Checked = True Then
            SELECTEDOPTION = "IDNUMBER"
        ElseIf Me.NameRDBtn.Checked = True Then
            SELECTEDOPTION = "USER_NAME"
        ElseIf Me.DescRDBtn.Checked = True Then
            SELECTEDOPTION = "ItemProduct"
        ElseIf Me.PointsRDBtn.Checked = True Then
            SELECTEDOPTION = "ItemPoints"
        ElseIf Me.DateRDBtn.Checked = True Then
            SELECTEDOPTION = "DATETIMELOG"
        End If

        Try
            AllHistoryLogsLV.Items.Clear()
            Call ConnectItemShop()
            ' The column name is put into the SQL text directly, but it can only be one of the
            ' five fixed names chosen above. The user's text goes in only through the parameter.
            CMD_SHOP = New OleDb.OleDbCommand("SELECT * FROM ALLHISTORYLOGS WHERE " & SELECTEDOPTION & " LIKE ? ORDER BY ID ASC", STRCON_SHOP)
            ' OleDb binds "?" placeholders by position, so the name "@SEARCH" plays no part. The %
            ' wildcards give a substring match: "ann" matches "Joanne". An empty search becomes
            ' LIKE '%%', which matches every row whose column is not null.
            CMD_SHOP.Parameters.AddWithValue("@SEARCH", "%" & STRSEARCH & "%")
            DR_SHOP = CMD_SHOP.ExecuteReader

            Do While DR_SHOP.Read
                With AllHistoryLogsLV.Items.Add(DR_SHOP.Item("ID"))
                    .SubItems.Add(DR_SHOP.Item("IDNUMBER"))
                    .SubItems.Add(DR_SHOP.Item("USER_NAME"))
                    .SubItems.Add(DR_SHOP.Item("ItemProduct"))
                    If DR_SHOP.Item("ItemPoints") = 65535 Then
                        .SubItems.Add("Free")
                    ElseIf DR_SHOP.Item("ItemPoints") = 65536 Then
                        .SubItems.Add("TOP")
                    Else
                        .SubItems.Add(DR_SHOP.Item("ItemPoints"))
                    End If
                    .SubItems.Add(DR_SHOP.Item("DATETIMELOG"))
                End With
            Loop

        Catch ex As Exception
            MsgBox("LoadItemShop: " & ex.Message)
        End Try
        Call CloseItemShopCon()
    End Sub

    Sub enteringsearch()
        SearchBoxTx.Font = New Font("Calibri", 9.75, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        SearchBoxTx.ForeColor = Color.Black

        ' The placeholder text is cleared only when it is still unchanged, so anything the user
        ' typed stays.
        If SearchBoxTx.Text = "search here..." Then
            SearchBoxTx.Clear()
        End If
    End Sub

    Private Sub SearchBoxTx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchBoxTx.TextChanged
        ' In manual mode, typing never starts a search.
        If SearchChk.Checked = True Then
            Exit Sub
        End If

        If SearchChk.Checked = True Then
            Exit Sub
        End If

        If SearchBoxTx.Text = "search here..." Then
            Exit Sub
        End If
        ' In VB, comparing a string with Nothing treats Nothing as an empty string, so an emptied
        ' box does not start a search.
        If SearchBoxTx.Text = Nothing Then
        Else
            SearchTransactions()
        End If

    End Sub

    Private Sub SearchBoxTx_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SearchBoxTx.KeyPress
        If SearchChk.Checked = True Then
            enteringsearch()
            Exit Sub
        End If

        If SearchChk.Checked = True Then
            Exit Sub
        End If

        ' Setting Handled to True stops the character from reaching the box. This blocks "%" and
        ' "'" from being typed into the LIKE pattern.
        e.Handled = Not UseOnlyChars.IndexOf(e.KeyChar) > -1 AndAlso Not e.KeyChar = Convert.ToChar(Keys.Back)

        ' KeyPress fires before the character is added, so Text still holds the old contents here.
        ' On the first key in an empty box, the search matches every row.
        If SearchBoxTx.Text = Nothing Then
            SearchTransactions()
        Else
            enteringsearch()
        End If
    End Sub

    Private Sub SearchBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchBtn.Click
        SearchTransactions()
    End Sub

    Private Sub SearchChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchChk.CheckedChanged
        ' The search button is enabled only in manual mode, where it is the only way to start a
        ' search.
        If SearchChk.Checked = True Then
            Me.SearchBtn.Enabled = True
        ElseIf SearchChk.Checked = False Then
            Me.SearchBtn.Enabled = False
        End If
    End Sub
End Class
