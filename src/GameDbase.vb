' Shows the saved-game location records from the SvGLocation table in a ListView, filters them by
' title or app text and by category, and copies a chosen row's save settings into the GameList
' form. Loading and searching both open the shared connection with ConnectSAVDBeGames_SAVDB and
' reuse the shared CMD_SAVDB and DR_SAVDB. Each row is filled in a fixed column order and the
' connection is then closed with ConnectionClose_SAVDB. SelectList and SelectSaveInfo read cells
' back by subitem index, so the layout built in LoadSaveGameList and SearchGames must change
' together with them. Boolean flags are shown as "✔" or "x".
Imports System.Data.OleDb


Public Class GameDbase

    ''' <summary>
    ''' If the list already holds items, for example from an earlier showing of the same form
    ''' instance, they are kept rather than reloaded.
    ''' </summary>
    Private Sub GameDbase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If SGList.Items.Count = 0 Then
            LoadSaveGameList()
        End If
    End Sub

    ''' <summary>
    ''' Builds one ListView row per record with this layout: 0 IDNUMBER, 1 title, 2 app, 3
    ''' arguments, 4 directory, 5/6/7 first switch, path and folder, 8/9/10 second, 11/12/13 third,
    ''' 14/15 active save switch and path, 16/17 registry switch and path, 18 category, 19
    ''' RunCMDfirst, 20 RunREGfirst.
    ''' </summary>
    Sub LoadSaveGameList()
        Dim GameNumCnt As Integer = 0
        Try
            SGList.Items.Clear()
            ConnectSAVDBeGames_SAVDB()
            ' Ascending IDNUMBER order makes the list order follow the record ids.
            CMD_SAVDB = New OleDbCommand("select * from SvGLocation ORDER BY IDNUMBER ASC", STRCON_SAVDB)
            DR_SAVDB = CMD_SAVDB.ExecuteReader()

            While DR_SAVDB.Read

                Dim lst As ListViewItem
                ' The id becomes the item's own text, not a subitem, which is why SelectList reads
                ' it with SelectedItems(0).Text.
                lst = SGList.Items.Add(DR_SAVDB("IDNUMBER"))
                lst.SubItems.Add(DR_SAVDB("GameTitle"))
                lst.SubItems.Add(DR_SAVDB("GameApp"))
                lst.SubItems.Add(DR_SAVDB("Arguments"))
                lst.SubItems.Add(DR_SAVDB("GameDirectory"))

                If DR_SAVDB("SvFldrSwitch") = True Then
                    lst.SubItems.Add("✔")
                Else
                    lst.SubItems.Add("x")
                End If

                ' Unlike the active paths below, these columns are added without a DBNull check. A
                ' null here makes the add fail, so filling stops at that row and the catch reports
                ' it.
                lst.SubItems.Add(DR_SAVDB("OriginalSavePath"))
                lst.SubItems.Add(DR_SAVDB("Folder"))

                If DR_SAVDB("SvFldrSwitch2") = True Then
                    lst.SubItems.Add("✔")
                Else
                    lst.SubItems.Add("x")
                End If
                lst.SubItems.Add(DR_SAVDB("OriginalSavePath2"))
                lst.SubItems.Add(DR_SAVDB("Folder2"))

                If DR_SAVDB("SvFldrSwitch3") = True Then
                    lst.SubItems.Add("✔")
                Else
                    lst.SubItems.Add("x")
                End If
                lst.SubItems.Add(DR_SAVDB("OriginalSavePath3"))
                lst.SubItems.Add(DR_SAVDB("Folder3"))

                ' $$ active save file
                If DR_SAVDB("ActiveSaveFileSwitch") = True Then
                    lst.SubItems.Add("✔")
                Else
                    lst.SubItems.Add("x")
                End If

                ' An empty string is added for a null path so the column still exists and every
                ' later index (16, 17, 18…) stays in place.
                If IsDBNull(DR_SAVDB("ActiveSavePath")) = False Then
                    lst.SubItems.Add(DR_SAVDB("ActiveSavePath"))
                Else
                    lst.SubItems.Add("")
                End If

                ' $$ active reg save
                If DR_SAVDB("ActiveRegSaveSwitch") = True Then
                    lst.SubItems.Add("✔")
                Else
                    lst.SubItems.Add("x")
                End If
                If IsDBNull(DR_SAVDB("ActiveRegSavePath")) = False Then
                    lst.SubItems.Add(DR_SAVDB("ActiveRegSavePath"))
                Else
                    lst.SubItems.Add("")
                End If

                lst.SubItems.Add(DR_SAVDB("GameCategory"))

                If DR_SAVDB("RunCMDfirst") = True Then
                    lst.SubItems.Add("✔")
                Else
                    lst.SubItems.Add("x")
                End If

                If DR_SAVDB("RunREGfirst") = True Then
                    lst.SubItems.Add("✔")
                Else
                    lst.SubItems.Add("x")
                End If

                GameNumCnt = GameNumCnt + 1
            End While
            ConnectionClose_SAVDB()
        Catch ex As Exception
            MsgBox("Message: BB01 " & ex.Message)
        End Try
        ' This call runs whether or not the try failed, so the close also happens after an
        ' exception thrown partway through the rows.
        ConnectionClose_SAVDB()
        ' The total comes from a separate full-table query, not from the rows added above.
        countaGames()
    End Sub

    ''' <summary>
    ''' Counts rows by reading the whole table one record at a time. If the read fails, the label
    ''' shows the count reached so far, possibly 0.
    ''' </summary>
    Sub countaGames()
        Dim gameCount As Integer = 0
        Try
            ConnectSAVDBeGames_SAVDB()
            CMD_SAVDB = New OleDbCommand("select * from SvGLocation", STRCON_SAVDB)
            DR_SAVDB = CMD_SAVDB.ExecuteReader()
            While DR_SAVDB.Read
                gameCount = gameCount + 1
            End While
            ConnectionClose_SAVDB()
        Catch ex As Exception
            MsgBox("case 01: " & ex.Message)
        End Try
        ConnectionClose_SAVDB()
        ' Always reflects the whole table, even when SearchGames has narrowed the list.
        TotalGames.Text = "Total Games: " & gameCount
    End Sub

    ''' <summary>
    ''' Clears the list, then refills it only with records matching the search box text and,
    ''' optionally, the chosen category.
    ''' </summary>
    Sub SearchGames()
        Try
            SGList.Items.Clear()

            Dim whichDB As String = ""
            ' If SearchCatCbx holds neither label, whichDB stays empty and no column name comes
            ' before LIKE. The command then fails, the catch shows B06, and the list stays empty.
            If SearchCatCbx.Text = "Game Title" Then
                whichDB = "GameTitle"
            End If
            If SearchCatCbx.Text = "Game App" Then
                whichDB = "GameApp"
            End If

            ConnectSAVDBeGames_SAVDB()

            Dim qrypart As String
            ' OleDb binds "?" placeholders by position, not by name, so the parameters must be
            ' added in the order they appear: category first, then the search word.
            qrypart = "GameCategory=? AND "
            ' In VB a String compared with Nothing is also equal when empty, so an empty category
            ' box drops the category filter just as "All" does.
            If (CBool((SearchGameCategory.Text = Nothing))) Or CBool((SearchGameCategory.Text = "All")) Then
                qrypart = ""
            End If

            Dim SearchWord As String = SearchBoxTx.Text.Trim

            ' Example: category "RPG" and search text " zel " with "Game Title" selected give
            ' "WHERE GameCategory=? AND GameTitle LIKE ? ORDER BY IDNUMBER ASC", bound to "RPG"
            ' and "%zel%". Only the column name is concatenated, from one of the two fixed strings
            ' above.
            CMD_SAVDB = New OleDbCommand("SELECT * FROM SvGLocation WHERE " & qrypart & whichDB & " LIKE ? ORDER BY IDNUMBER ASC", STRCON_SAVDB)
            If qrypart <> "" Then
                CMD_SAVDB.Parameters.AddWithValue("@GameCategory", SearchGameCategory.Text)
            End If
            ' Wildcards on both sides make this a contains match. An empty box gives "%%", which
            ' matches every non-null value in the column.
            CMD_SAVDB.Parameters.AddWithValue("@SearchWord", "%" & SearchWord & "%")
            DR_SAVDB = CMD_SAVDB.ExecuteReader()

            While DR_SAVDB.Read

                Dim lst As ListViewItem
                ' The row layout here must stay identical to LoadSaveGameList, because the
                ' selection methods read cells by fixed index.
                lst = SGList.Items.Add(DR_SAVDB("IDNUMBER"))
                lst.SubItems.Add(DR_SAVDB("GameTitle"))
                lst.SubItems.Add(DR_SAVDB("GameApp"))
                lst.SubItems.Add(DR_SAVDB("Arguments"))
                lst.SubItems.Add(DR_SAVDB("GameDirectory"))
                If DR_SAVDB("SvFldrSwitch") = True Then
                    lst.SubItems.Add("✔")
                Else
                    lst.SubItems.Add("x")
                End If
                lst.SubItems.Add(DR_SAVDB("OriginalSavePath"))
                lst.SubItems.Add(DR_SAVDB("Folder"))

                If DR_SAVDB("SvFldrSwitch2") = True Then
                    lst.SubItems.Add("✔")
                Else
                    lst.SubItems.Add("x")
                End If
                lst.SubItems.Add(DR_SAVDB("OriginalSavePath2"))
                lst.SubItems.Add(DR_SAVDB("Folder2"))

                If DR_SAVDB("SvFldrSwitch3") = True Then
                    lst.SubItems.Add("✔")
                Else
                    lst.SubItems.Add("x")
                End If
                lst.SubItems.Add(DR_SAVDB("OriginalSavePath3"))
                lst.SubItems.Add(DR_SAVDB("Folder3"))

                ' $$ active save file
                If DR_SAVDB("ActiveSaveFileSwitch") = True Then
                    lst.SubItems.Add("✔")
                Else
                    lst.SubItems.Add("x")
                End If

                If IsDBNull(DR_SAVDB("ActiveSavePath")) = False Then
                    lst.SubItems.Add(DR_SAVDB("ActiveSavePath"))
                Else
                    lst.SubItems.Add("")
                End If

                ' $$ active reg save
                If DR_SAVDB("ActiveRegSaveSwitch") = True Then
                    lst.SubItems.Add("✔")
                Else
                    lst.SubItems.Add("x")
                End If
                If IsDBNull(DR_SAVDB("ActiveRegSavePath")) = False Then
                    lst.SubItems.Add(DR_SAVDB("ActiveRegSavePath"))
                Else
                    lst.SubItems.Add("")
                End If

                lst.SubItems.Add(DR_SAVDB("GameCategory"))

                If DR_SAVDB("RunCMDfirst") = True Then
                    lst.SubItems.Add("✔")
                Else
                    lst.SubItems.Add("x")
                End If

                If DR_SAVDB("RunREGfirst") = True Then
                    lst.SubItems.Add("✔")
                Else
                    lst.SubItems.Add("x")
                End If
            End While
            ConnectionClose_SAVDB()
        Catch ex As Exception
            ConnectionClose_SAVDB()
            MsgBox("Message: B06 " & ex.Message)
        End Try
        ConnectionClose_SAVDB()
    End Sub

    ''' <summary>
    ''' Re-runs the database query on every keystroke, including when the text is cleared, which
    ''' brings back all rows of the chosen category.
    ''' </summary>
    Private Sub SearchBoxTx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchBoxTx.TextChanged
        SearchGames()
    End Sub

    Private Sub SGList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Key events are handled as well as clicks so arrow-key navigation also refreshes the detail
    ''' boxes. KeyUp arrives after the keyboard has moved the selection.
    ''' </summary>
    Private Sub SGList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SGList.Click, SGList.KeyUp, SGList.KeyDown
        SelectList()
    End Sub

    ''' <summary>
    ''' Fills the read-only detail boxes from cells 0, 1, 3, 6, 7, 9, 10, 12, 13, 15 and 17 and
    ''' skips the switch columns. The select button is enabled only once a row has been shown this
    ''' way.
    ''' </summary>
    Sub SelectList()
        If SGList.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        GAMEID.Text = SGList.SelectedItems(0).Text
        GameTitleTx.Text = SGList.SelectedItems(0).SubItems(1).Text
        argumentTx.Text = SGList.SelectedItems(0).SubItems(3).Text
        OriginalSavePathTx.Text = SGList.SelectedItems(0).SubItems(6).Text
        SaveFolderTx.Text = SGList.SelectedItems(0).SubItems(7).Text
        OriginalSavePathTx2.Text = SGList.SelectedItems(0).SubItems(9).Text
        SaveFolderTx2.Text = SGList.SelectedItems(0).SubItems(10).Text
        OriginalSavePathTx3.Text = SGList.SelectedItems(0).SubItems(12).Text
        SaveFolderTx3.Text = SGList.SelectedItems(0).SubItems(13).Text
        ActiveSavePathTx.Text = SGList.SelectedItems(0).SubItems(15).Text
        RegSavePathTx.Text = SGList.SelectedItems(0).SubItems(17).Text
        SelectThisInfoBtn.Enabled = True
    End Sub

    ''' <summary>
    ''' Does nothing without a selection. Otherwise it writes into the fields of the GameList form's
    ''' default instance and then closes this form.
    ''' </summary>
    Sub SelectSaveInfo()
        If SGList.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        ' Copies the selected row into the GameList form; the id, app and directory columns are not
        ' copied, so the game being edited keeps its own id.
        GameList.GameTitleTx.Text = SGList.SelectedItems(0).SubItems(1).Text
        GameList.argumentTx.Text = SGList.SelectedItems(0).SubItems(3).Text

        ' This compares against the exact "✔" mark written when the list was filled, so changing
        ' that character in one place breaks the match. An entry marked "x" clears the target box.
        If SGList.SelectedItems(0).SubItems(5).Text = "✔" Then
            GameList.SvFldrSwitch.Checked = True
        Else
            GameList.SvFldrSwitch.Checked = False
        End If
        GameList.OriginalSavePathTx.Text = SGList.SelectedItems(0).SubItems(6).Text
        GameList.SaveFolderTx.Text = SGList.SelectedItems(0).SubItems(7).Text

        If SGList.SelectedItems(0).SubItems(8).Text = "✔" Then
            GameList.SvFldrSwitch2.Checked = True
        Else
            GameList.SvFldrSwitch2.Checked = False
        End If
        GameList.OriginalSavePathTx2.Text = SGList.SelectedItems(0).SubItems(9).Text
        GameList.SaveFolderTx2.Text = SGList.SelectedItems(0).SubItems(10).Text

        If SGList.SelectedItems(0).SubItems(11).Text = "✔" Then
            GameList.SvFldrSwitch3.Checked = True
        Else
            GameList.SvFldrSwitch3.Checked = False
        End If
        GameList.OriginalSavePathTx3.Text = SGList.SelectedItems(0).SubItems(12).Text
        GameList.SaveFolderTx3.Text = SGList.SelectedItems(0).SubItems(13).Text

        If SGList.SelectedItems(0).SubItems(14).Text = "✔" Then
            GameList.ActiveSaveFileSwitch.Checked = True
        Else
            GameList.ActiveSaveFileSwitch.Checked = False
        End If
        GameList.ActiveSavePathTx.Text = SGList.SelectedItems(0).SubItems(15).Text

        If SGList.SelectedItems(0).SubItems(16).Text = "✔" Then
            GameList.RegSaveSwitch.Checked = True
        Else
            GameList.RegSaveSwitch.Checked = False
        End If
        GameList.RegSavePathTx.Text = SGList.SelectedItems(0).SubItems(17).Text

        ' Closing after the copy returns the user to GameList with the copied values already in
        ' its fields.
        Close()

    End Sub

    ''' <summary>
    ''' The button is enabled only after a row has been shown, but the selection can be cleared
    ''' afterwards, so SelectSaveInfo checks for it again.
    ''' </summary>
    Private Sub SelectThisInfoBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectThisInfoBtn.Click
        SelectSaveInfo()
    End Sub
End Class
