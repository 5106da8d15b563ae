' Reads the Levels table into a list view, lets the user edit it there, and writes it back. The
' code treats the table as 100 rows. On load, each row's IDNUMBER, LevelScore and MaxItemMerge go
' into LevellingLV, and all later editing works on that list's text rather than on the database.
' Selecting a row copies it into three text boxes; ChangeBtn validates the values and writes them
' back, and the two default buttons overwrite a whole column. Only UpdateLevelSet writes to the
' database, and the modified flag tells FormClosing whether edits are still unsaved.
Imports System.Data.OleDb


Public Class LevelSettings
    ''' <summary>
    ''' Set by ChangeBtn and both default buttons, cleared only by a successful UpdateLevelSet, and
    ''' read by FormClosing to decide whether to ask about saving.
    ''' </summary>
    Dim modified As Boolean = False
    ''' <summary>
    ''' The characters the two KeyPress handlers let through; any other key except Backspace is
    ''' swallowed.
    ''' </summary>
    Dim ReadOnly UseOnlyNumbers As String = "0123456789"


    Private Sub LevelSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadLevelListView()
    End Sub
    ''' <summary>
    ''' Rows are appended in the order the reader returns them. ChangeBtn and UpdateLevelSet later
    ''' treat list position p as IDNUMBER p+1.
    ''' </summary>
    Sub LoadLevelListView()
        Dim lvi As ListViewItem
        Dim i As Integer

        ' ConnectItemShop runs before the command is built on STRCON_SHOP, and CloseItemShopCon
        ' runs once the reader loop has finished.
        ConnectItemShop()
        CMD_SHOP = New OleDbCommand("select * from Levels", STRCON_SHOP)
        DR_SHOP = CMD_SHOP.ExecuteReader
        i = 0
        Do While DR_SHOP.Read = True
            ' i is a one-based row counter, so the first row read has i = 1. It drives both the
            ' LevelLv index and the row shading.
            i = i + 1
            ' Column 0 holds IDNUMBER, SubItems(1) holds LevelScore and SubItems(2) holds
            ' MaxItemMerge; every other method reads those positions.
            lvi = LevellingLV.Items.Add(DR_SHOP("IDNUMBER"))
            lvi.SubItems.Add(DR_SHOP("LevelScore"))
            lvi.SubItems.Add(DR_SHOP("MaxItemMerge"))

            ' Copies each score into LevelLv, starting at index 1 rather than 0.
            LevelLv(i) = DR_SHOP("LevelScore")

            ' Shades rows in alternating greys: row 1 is odd and gets 224, row 2 is even and gets
            ' 200, and so on.
            If i Mod 2 = 0 Then
                lvi.BackColor = Color.FromArgb(200, 200, 200)
            Else
                lvi.BackColor = Color.FromArgb(224, 224, 224)
            End If

        Loop

        CloseItemShopCon()
    End Sub

    ''' <summary>
    ''' Overwrites every LevelScore cell with a fixed table. It indexes rows 0 through 99, so the
    ''' list must hold at least 100 rows. The values strictly increase, with a step that grows: 1 to
    ''' 5 by 1, then 7 to 17 by 2, then 20 to 29 by 3. That keeps them within ChangeBtn's rule that
    ''' each score exceed the previous one. The integers become text through implicit conversion.
    ''' </summary>
    Private Sub DefExpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefExpBtn.Click
        LevellingLV.Items.Item(0).SubItems(1).Text = 1
        LevellingLV.Items.Item(1).SubItems(1).Text = 2
        LevellingLV.Items.Item(2).SubItems(1).Text = 3
        LevellingLV.Items.Item(3).SubItems(1).Text = 4
        LevellingLV.Items.Item(4).SubItems(1).Text = 5
        LevellingLV.Items.Item(5).SubItems(1).Text = 7
        LevellingLV.Items.Item(6).SubItems(1).Text = 9
        LevellingLV.Items.Item(7).SubItems(1).Text = 11
        LevellingLV.Items.Item(8).SubItems(1).Text = 13
        LevellingLV.Items.Item(9).SubItems(1).Text = 15
        LevellingLV.Items.Item(10).SubItems(1).Text = 17
        LevellingLV.Items.Item(11).SubItems(1).Text = 20
        LevellingLV.Items.Item(12).SubItems(1).Text = 23
        LevellingLV.Items.Item(13).SubItems(1).Text = 26
        LevellingLV.Items.Item(14).SubItems(1).Text = 29
        LevellingLV.Items.Item(15).SubItems(1).Text = 33
        LevellingLV.Items.Item(16).SubItems(1).Text = 37
        LevellingLV.Items.Item(17).SubItems(1).Text = 41
        LevellingLV.Items.Item(18).SubItems(1).Text = 46
        LevellingLV.Items.Item(19).SubItems(1).Text = 51
        LevellingLV.Items.Item(20).SubItems(1).Text = 56
        LevellingLV.Items.Item(21).SubItems(1).Text = 62
        LevellingLV.Items.Item(22).SubItems(1).Text = 68
        LevellingLV.Items.Item(23).SubItems(1).Text = 75
        LevellingLV.Items.Item(24).SubItems(1).Text = 82
        LevellingLV.Items.Item(25).SubItems(1).Text = 90
        LevellingLV.Items.Item(26).SubItems(1).Text = 99
        LevellingLV.Items.Item(27).SubItems(1).Text = 109
        LevellingLV.Items.Item(28).SubItems(1).Text = 120
        LevellingLV.Items.Item(29).SubItems(1).Text = 132
        LevellingLV.Items.Item(30).SubItems(1).Text = 145
        LevellingLV.Items.Item(31).SubItems(1).Text = 159
        LevellingLV.Items.Item(32).SubItems(1).Text = 174
        LevellingLV.Items.Item(33).SubItems(1).Text = 190
        LevellingLV.Items.Item(34).SubItems(1).Text = 207
        LevellingLV.Items.Item(35).SubItems(1).Text = 225
        LevellingLV.Items.Item(36).SubItems(1).Text = 244
        LevellingLV.Items.Item(37).SubItems(1).Text = 264
        LevellingLV.Items.Item(38).SubItems(1).Text = 285
        LevellingLV.Items.Item(39).SubItems(1).Text = 307
        LevellingLV.Items.Item(40).SubItems(1).Text = 330
        LevellingLV.Items.Item(41).SubItems(1).Text = 354
        LevellingLV.Items.Item(42).SubItems(1).Text = 379
        LevellingLV.Items.Item(43).SubItems(1).Text = 405
        LevellingLV.Items.Item(44).SubItems(1).Text = 432
        LevellingLV.Items.Item(45).SubItems(1).Text = 460
        LevellingLV.Items.Item(46).SubItems(1).Text = 489
        LevellingLV.Items.Item(47).SubItems(1).Text = 519
        LevellingLV.Items.Item(48).SubItems(1).Text = 550
        LevellingLV.Items.Item(49).SubItems(1).Text = 582
        LevellingLV.Items.Item(50).SubItems(1).Text = 615
        LevellingLV.Items.Item(51).SubItems(1).Text = 649
        LevellingLV.Items.Item(52).SubItems(1).Text = 684
        LevellingLV.Items.Item(53).SubItems(1).Text = 720
        LevellingLV.Items.Item(54).SubItems(1).Text = 757
        LevellingLV.Items.Item(55).SubItems(1).Text = 795
        LevellingLV.Items.Item(56).SubItems(1).Text = 834
        LevellingLV.Items.Item(57).SubItems(1).Text = 874
        LevellingLV.Items.Item(58).SubItems(1).Text = 915
        LevellingLV.Items.Item(59).SubItems(1).Text = 957
        LevellingLV.Items.Item(60).SubItems(1).Text = 1000
        LevellingLV.Items.Item(61).SubItems(1).Text = 1044
        LevellingLV.Items.Item(62).SubItems(1).Text = 1089
        LevellingLV.Items.Item(63).SubItems(1).Text = 1135
        LevellingLV.Items.Item(64).SubItems(1).Text = 1182
        LevellingLV.Items.Item(65).SubItems(1).Text = 1230
        LevellingLV.Items.Item(66).SubItems(1).Text = 1279
        LevellingLV.Items.Item(67).SubItems(1).Text = 1329
        LevellingLV.Items.Item(68).SubItems(1).Text = 1380
        LevellingLV.Items.Item(69).SubItems(1).Text = 1432
        LevellingLV.Items.Item(70).SubItems(1).Text = 1485
        LevellingLV.Items.Item(71).SubItems(1).Text = 1539
        LevellingLV.Items.Item(72).SubItems(1).Text = 1594
        LevellingLV.Items.Item(73).SubItems(1).Text = 1650
        LevellingLV.Items.Item(74).SubItems(1).Text = 1707
        LevellingLV.Items.Item(75).SubItems(1).Text = 1765
        LevellingLV.Items.Item(76).SubItems(1).Text = 1824
        LevellingLV.Items.Item(77).SubItems(1).Text = 1884
        LevellingLV.Items.Item(78).SubItems(1).Text = 1945
        LevellingLV.Items.Item(79).SubItems(1).Text = 2007
        LevellingLV.Items.Item(80).SubItems(1).Text = 2070
        LevellingLV.Items.Item(81).SubItems(1).Text = 2134
        LevellingLV.Items.Item(82).SubItems(1).Text = 2199
        LevellingLV.Items.Item(83).SubItems(1).Text = 2265
        LevellingLV.Items.Item(84).SubItems(1).Text = 2332
        LevellingLV.Items.Item(85).SubItems(1).Text = 2400
        LevellingLV.Items.Item(86).SubItems(1).Text = 2469
        LevellingLV.Items.Item(87).SubItems(1).Text = 2539
        LevellingLV.Items.Item(88).SubItems(1).Text = 2610
        LevellingLV.Items.Item(89).SubItems(1).Text = 2682
        LevellingLV.Items.Item(90).SubItems(1).Text = 2755
        LevellingLV.Items.Item(91).SubItems(1).Text = 2829
        LevellingLV.Items.Item(92).SubItems(1).Text = 2904
        LevellingLV.Items.Item(93).SubItems(1).Text = 2980
        LevellingLV.Items.Item(94).SubItems(1).Text = 3057
        LevellingLV.Items.Item(95).SubItems(1).Text = 3135
        LevellingLV.Items.Item(96).SubItems(1).Text = 3200
        LevellingLV.Items.Item(97).SubItems(1).Text = 3700
        LevellingLV.Items.Item(98).SubItems(1).Text = 4300
        LevellingLV.Items.Item(99).SubItems(1).Text = 5000
        ' The new values exist only in the list until a save; enabling SaveRankBtn and setting
        ' modified lets the user save them or be prompted on close.
        modified = True
        SaveRankBtn.Enabled = True

    End Sub

    ''' <summary>
    ''' Overwrites every MaxItemMerge cell with a non-decreasing table running from 1 up to 10. That
    ''' fits ChangeBtn's rule that a count may equal the previous row's but not drop below it. Like
    ''' the score defaults, it needs at least 100 rows.
    ''' </summary>
    Private Sub DefItemMergeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefItemMergeBtn.Click
        LevellingLV.Items.Item(0).SubItems(2).Text = 1
        LevellingLV.Items.Item(1).SubItems(2).Text = 1
        LevellingLV.Items.Item(2).SubItems(2).Text = 2
        LevellingLV.Items.Item(3).SubItems(2).Text = 2
        LevellingLV.Items.Item(4).SubItems(2).Text = 2
        LevellingLV.Items.Item(5).SubItems(2).Text = 2
        LevellingLV.Items.Item(6).SubItems(2).Text = 2
        LevellingLV.Items.Item(7).SubItems(2).Text = 2
        LevellingLV.Items.Item(8).SubItems(2).Text = 2
        LevellingLV.Items.Item(9).SubItems(2).Text = 2
        LevellingLV.Items.Item(10).SubItems(2).Text = 3
        LevellingLV.Items.Item(11).SubItems(2).Text = 3
        LevellingLV.Items.Item(12).SubItems(2).Text = 3
        LevellingLV.Items.Item(13).SubItems(2).Text = 3
        LevellingLV.Items.Item(14).SubItems(2).Text = 3
        LevellingLV.Items.Item(15).SubItems(2).Text = 3
        LevellingLV.Items.Item(16).SubItems(2).Text = 3
        LevellingLV.Items.Item(17).SubItems(2).Text = 3
        LevellingLV.Items.Item(18).SubItems(2).Text = 3
        LevellingLV.Items.Item(19).SubItems(2).Text = 3
        LevellingLV.Items.Item(20).SubItems(2).Text = 3
        LevellingLV.Items.Item(21).SubItems(2).Text = 3
        LevellingLV.Items.Item(22).SubItems(2).Text = 3
        LevellingLV.Items.Item(23).SubItems(2).Text = 3
        LevellingLV.Items.Item(24).SubItems(2).Text = 3
        LevellingLV.Items.Item(25).SubItems(2).Text = 4
        LevellingLV.Items.Item(26).SubItems(2).Text = 4
        LevellingLV.Items.Item(27).SubItems(2).Text = 4
        LevellingLV.Items.Item(28).SubItems(2).Text = 4
        LevellingLV.Items.Item(29).SubItems(2).Text = 4
        LevellingLV.Items.Item(30).SubItems(2).Text = 4
        LevellingLV.Items.Item(31).SubItems(2).Text = 4
        LevellingLV.Items.Item(32).SubItems(2).Text = 4
        LevellingLV.Items.Item(33).SubItems(2).Text = 4
        LevellingLV.Items.Item(34).SubItems(2).Text = 4
        LevellingLV.Items.Item(35).SubItems(2).Text = 5
        LevellingLV.Items.Item(36).SubItems(2).Text = 5
        LevellingLV.Items.Item(37).SubItems(2).Text = 5
        LevellingLV.Items.Item(38).SubItems(2).Text = 5
        LevellingLV.Items.Item(39).SubItems(2).Text = 5
        LevellingLV.Items.Item(40).SubItems(2).Text = 5
        LevellingLV.Items.Item(41).SubItems(2).Text = 5
        LevellingLV.Items.Item(42).SubItems(2).Text = 5
        LevellingLV.Items.Item(43).SubItems(2).Text = 5
        LevellingLV.Items.Item(44).SubItems(2).Text = 5
        LevellingLV.Items.Item(45).SubItems(2).Text = 5
        LevellingLV.Items.Item(46).SubItems(2).Text = 5
        LevellingLV.Items.Item(47).SubItems(2).Text = 5
        LevellingLV.Items.Item(48).SubItems(2).Text = 5
        LevellingLV.Items.Item(49).SubItems(2).Text = 5
        LevellingLV.Items.Item(50).SubItems(2).Text = 5
        LevellingLV.Items.Item(51).SubItems(2).Text = 5
        LevellingLV.Items.Item(52).SubItems(2).Text = 5
        LevellingLV.Items.Item(53).SubItems(2).Text = 5
        LevellingLV.Items.Item(54).SubItems(2).Text = 5
        LevellingLV.Items.Item(55).SubItems(2).Text = 7
        LevellingLV.Items.Item(56).SubItems(2).Text = 7
        LevellingLV.Items.Item(57).SubItems(2).Text = 7
        LevellingLV.Items.Item(58).SubItems(2).Text = 7
        LevellingLV.Items.Item(59).SubItems(2).Text = 7
        LevellingLV.Items.Item(60).SubItems(2).Text = 7
        LevellingLV.Items.Item(61).SubItems(2).Text = 7
        LevellingLV.Items.Item(62).SubItems(2).Text = 7
        LevellingLV.Items.Item(63).SubItems(2).Text = 7
        LevellingLV.Items.Item(64).SubItems(2).Text = 7
        LevellingLV.Items.Item(65).SubItems(2).Text = 7
        LevellingLV.Items.Item(66).SubItems(2).Text = 7
        LevellingLV.Items.Item(67).SubItems(2).Text = 7
        LevellingLV.Items.Item(68).SubItems(2).Text = 7
        LevellingLV.Items.Item(69).SubItems(2).Text = 7
        LevellingLV.Items.Item(70).SubItems(2).Text = 7
        LevellingLV.Items.Item(71).SubItems(2).Text = 7
        LevellingLV.Items.Item(72).SubItems(2).Text = 7
        LevellingLV.Items.Item(73).SubItems(2).Text = 7
        LevellingLV.Items.Item(74).SubItems(2).Text = 7
        LevellingLV.Items.Item(75).SubItems(2).Text = 8
        LevellingLV.Items.Item(76).SubItems(2).Text = 8
        LevellingLV.Items.Item(77).SubItems(2).Text = 8
        LevellingLV.Items.Item(78).SubItems(2).Text = 8
        LevellingLV.Items.Item(79).SubItems(2).Text = 8
        LevellingLV.Items.Item(80).SubItems(2).Text = 8
        LevellingLV.Items.Item(81).SubItems(2).Text = 8
        LevellingLV.Items.Item(82).SubItems(2).Text = 8
        LevellingLV.Items.Item(83).SubItems(2).Text = 8
        LevellingLV.Items.Item(84).SubItems(2).Text = 8
        LevellingLV.Items.Item(85).SubItems(2).Text = 8
        LevellingLV.Items.Item(86).SubItems(2).Text = 8
        LevellingLV.Items.Item(87).SubItems(2).Text = 8
        LevellingLV.Items.Item(88).SubItems(2).Text = 8
        LevellingLV.Items.Item(89).SubItems(2).Text = 8
        LevellingLV.Items.Item(90).SubItems(2).Text = 9
        LevellingLV.Items.Item(91).SubItems(2).Text = 9
        LevellingLV.Items.Item(92).SubItems(2).Text = 9
        LevellingLV.Items.Item(93).SubItems(2).Text = 9
        LevellingLV.Items.Item(94).SubItems(2).Text = 9
        LevellingLV.Items.Item(95).SubItems(2).Text = 9
        LevellingLV.Items.Item(96).SubItems(2).Text = 9
        LevellingLV.Items.Item(97).SubItems(2).Text = 9
        LevellingLV.Items.Item(98).SubItems(2).Text = 9
        LevellingLV.Items.Item(99).SubItems(2).Text = 10
        modified = True
        SaveRankBtn.Enabled = True
    End Sub

    Private Sub SaveRankBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveRankBtn.Click
        ' UpdateLevelSet tests A again itself, so this check only decides which message the user
        ' sees when A is False.
        If A = True Then
            UpdateLevelSet()
        Else
            MsgBox("Paid version only...")
        End If
    End Sub
    ''' <summary>
    ''' Writes all 100 rows back, binding list position N to IDNUMBER N+1. When A is False, it shows
    ''' a message and then still plays the sound and closes the form without writing.
    ''' </summary>
    Sub UpdateLevelSet()
        If A = False Then
            MsgBox("Cannot Save Modifications!, to remove this limitations you have to buy this software!")
        Else
            Dim N As Integer
            Dim i As Integer
            N = 0

            Try
                ConnectItemShop()
                ' i only bounds the loop; N advances in step with it and is the value actually
                ' used for indexing.
                For i = 0 To 99
                    ' OleDb binds ? placeholders by the order in which parameters are added, not
                    ' by their names. The three AddWithValue calls must therefore stay in the
                    ' order LevelScore, MaxItemMerge, IDNUMBER.
                    CMD_SHOP = New OleDbCommand("UPDATE Levels SET LevelScore=?, MaxItemMerge=?  WHERE IDNUMBER=?", STRCON_SHOP)
                    ' The values passed are the list cells' text, so any conversion to the column
                    ' types happens in the provider.
                    CMD_SHOP.Parameters.AddWithValue("@LevelScore", LevellingLV.Items(N).SubItems(1).Text)
                    CMD_SHOP.Parameters.AddWithValue("@MaxItemMerge", LevellingLV.Items(N).SubItems(2).Text)
                    CMD_SHOP.Parameters.AddWithValue("@IDNUMBER", N + 1)
                    CMD_SHOP.ExecuteNonQuery()
                    N = N + 1
                Next
            Catch ex As Exception
                MsgBox("Updating Level information: " & ex.Message)
                Exit Sub
            Finally
                CloseItemShopCon()
            End Try
            ' Reached only when every update succeeded; FormClosing reads this to know the save
            ' worked.
            modified = False
        End If
        clicksound()
        Me.Close()
    End Sub

    Private Sub LevellingLV_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LevellingLV.Click
        SelectMe()
    End Sub
    ''' <summary>
    ''' Reads SelectedItems(0), so it needs a selected row. It enables ChangeBtn, which disables
    ''' itself after applying an edit, so each edit needs a fresh selection.
    ''' </summary>
    Sub SelectMe()
        IDLevelTx.Text = LevellingLV.SelectedItems.Item(0).SubItems(0).Text
        LevelExpTx.Text = LevellingLV.SelectedItems.Item(0).SubItems(1).Text
        ItemMergeLv.Text = LevellingLV.SelectedItems.Item(0).SubItems(2).Text
        ChangeBtn.Enabled = True

    End Sub
    Private Sub ChangeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeBtn.Click
        Dim LV As Integer

        ' Empty boxes are treated as 0 before any numeric conversion.
        If LevelExpTx.Text = vbNullString Then LevelExpTx.Text = 0
        If ItemMergeLv.Text = vbNullString Then ItemMergeLv.Text = 0

        ' This is set before validation, so even a rejected edit makes FormClosing ask about
        ' saving.
        modified = True

        ' Turns the one-based level ID into a list index: ID 6 gives LV 5, which is compared with
        ' row 4.
        LV = IDLevelTx.Text - 1
        ' Level 1 (LV 0) has no predecessor and skips both checks. Only the previous row is
        ' compared, not the next one. For example, with the default scores row 4 holds 5, so
        ' entering 5 for ID 6 is rejected and 6 is accepted. The string cell is converted to a
        ' number for the comparison.
        If LV > 0 AndAlso CInt(LevelExpTx.Text) <= LevellingLV.Items.Item(LV - 1).SubItems(1).Text Then
            MsgBox("Exp must be higher than previous!")
            Exit Sub
        ElseIf LV > 0 AndAlso CDbl(ItemMergeLv.Text) < LevellingLV.Items.Item(LV - 1).SubItems(2).Text Then
            MsgBox("Item Merge Count must be higher or equal than previous!")
            Exit Sub
        End If
        LevellingLV.Items.Item(LV).SubItems(1).Text = LevelExpTx.Text
        LevellingLV.Items.Item(LV).SubItems(2).Text = ItemMergeLv.Text
        ChangeBtn.Enabled = False
        SaveRankBtn.Enabled = True
    End Sub


    ''' <summary>
    ''' IndexOf returns -1 for a non-digit, so Handled becomes True and the key is dropped unless it
    ''' is Backspace.
    ''' </summary>
    Private Sub LevelExpTx_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LevelExpTx.KeyPress
        e.Handled = ((UseOnlyNumbers.IndexOf(e.KeyChar) <= -1) AndAlso (e.KeyChar <> Convert.ToChar(Keys.Back)))
    End Sub
    Private Sub ItemMergeLv_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ItemMergeLv.KeyPress
        e.Handled = ((UseOnlyNumbers.IndexOf(e.KeyChar) <= -1) AndAlso (e.KeyChar <> Convert.ToChar(Keys.Back)))
    End Sub

    ''' <summary>
    ''' Prompts only when there are edits and A is True; otherwise the form closes without asking.
    ''' </summary>
    Private Sub LevelSettings_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If modified = True AndAlso A = True Then

            Dim result = MessageBox.Show("You have unsaved modification" & vbCrLf & _
            "Save it?...", "Ranking System", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)

            If result = DialogResult.Yes Then
                ' Setting Cancel from modified keeps the form open when the save failed (modified
                ' still True) and lets it close when the save succeeded.
                UpdateLevelSet()
                e.Cancel = modified
            ElseIf result = DialogResult.No Then
            Else
                ' Cancel, or dismissing the box, keeps the form open with the edits intact.
                e.Cancel = True
            End If

        End If

    End Sub

End Class
