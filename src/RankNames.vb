' Edits a form-based table of 41 rank rows (name, experience and points) plus two rank-down
' settings. On load, LoadRankListView fills the list from the Ranks table and InitializeRankdown
' reads Settings row 1 into the numeric controls. Clicking a row copies it into the text boxes
' through SelectMe, ChangeBtn validates the edit and writes it back into the list, and the Def
' buttons overwrite a whole column with built-in values. Nothing reaches the database until
' UpdateRankSet writes every row back and RankDown saves the settings; the modified flag ties list
' edits to the save prompt in FormClosing.
Option Strict Off
Option Explicit On
Public Class RankNames
#Region "CODE for safe DB connections"
    ''' <summary>
    ''' Whitelist for TxRank keystrokes; any character not found here is swallowed in
    ''' TxRank_KeyPress.
    ''' </summary>
    Private ReadOnly UseOnlyChars As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789-_.,()[]#$~ " & ""
    ''' <summary>
    ''' Whitelist for TxExp keystrokes, so only digits (plus Backspace) can be typed there.
    ''' </summary>
    Private ReadOnly UseOnlyNumbers As String = "0123456789"
    ''' <summary>
    ''' Set by ChangeBtn and cleared only after every row is written in UpdateRankSet; FormClosing
    ''' reads it to decide whether to prompt.
    ''' </summary>
    Dim modified As Boolean = False
#End Region
#Region "Load Ranks to ListView"
    Private Sub RankNames_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list is filled before the settings are read, so both are in place before the user
        ' can interact.
        LoadRankListView()
        InitializeRankdown()
    End Sub
    ''' <summary>
    ''' Columns are 0 IDNUMBER, 1 RankID, 2 RankScore (shown as Exp) and 3 RankPoints; the later
    ''' code addresses sub-items by these positions.
    ''' </summary>
    Public Sub LoadRankListView()
        ' One-based row counter that drives both the Rank() index and the alternating row colour.
        Dim Kont As Integer = 0
        ConnectItemShop()
        ' Rows come back in reader order. UpdateRankSet writes list row i back to IDNUMBER i+1, so
        ' this order must run from IDNUMBER 1 upward.
        CMD_SHOP = New OleDb.OleDbCommand("select * from Ranks", STRCON_SHOP)
        DR_SHOP = CMD_SHOP.ExecuteReader
        While DR_SHOP.Read
            With CType(RankLV.Items.Add(DR_SHOP("IDNUMBER")), ListViewItem)
                .SubItems.Add(DR_SHOP("RankID"))
                Kont += 1
                Rank(Kont) = DR_SHOP("RankID")
                ' Row 1 (Kont=1, odd) gets the lighter 224 grey and row 2 gets the darker 200
                ' grey, giving a striped list.
                If Kont Mod 2 = 0 Then
                    .BackColor = Color.FromArgb(200, 200, 200)
                Else : .BackColor = Color.FromArgb(224, 224, 224)
                End If
                ' A null score or points value is shown as 0 so the later CDbl and comparison
                ' steps always find a number.
                If IsDBNull(DR_SHOP("RankScore")) Then
                    .SubItems.Add(0)
                Else
                    .SubItems.Add(DR_SHOP("RankScore"))
                End If
                If IsDBNull(DR_SHOP("RankPoints")) Then
                    .SubItems.Add(0)
                Else
                    .SubItems.Add(DR_SHOP("RankPoints"))
                End If
            End With
        End While
        CloseItemShopCon()
    End Sub
    ''' <summary>
    ''' Reads the single Settings row with SettingsID=1; a missing row would make Read return False
    ''' and the field access fail.
    ''' </summary>
    Public Sub InitializeRankdown()
        Connectsetting_SET()
        CMD_SET = New OleDb.OleDbCommand("select * from Settings WHERE SettingsID=1", STRCON_SET)
        DR_SET = CMD_SET.ExecuteReader
        DR_SET.Read()
        ' Assigning Value raises ValueChanged when the value differs, so the handlers below
        ' refresh their labels and enable SaveRankBtn.
        HoursAbsentNum.Value = DR_SET("HoursAbsent")
        ExpDownNum.Value = DR_SET("RankExpDownPH")
        ConnectionClose_SET()
    End Sub
#End Region
#Region "Select/Change Ranks Data"
    ' when selected from listview
    Private Sub RankLV_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RankLV.Click
        SelectMe()
    End Sub
    ''' <summary>
    ''' Copies the first selected row into the four edit boxes, in column order, and arms ChangeBtn.
    ''' </summary>
    Public Sub SelectMe()
        TxRankLv.Text = RankLV.SelectedItems.Item(0).SubItems(0).Text
        TxRank.Text = RankLV.SelectedItems.Item(0).SubItems(1).Text
        TxExp.Text = RankLV.SelectedItems.Item(0).SubItems(2).Text
        TxRnkPoints.Text = RankLV.SelectedItems.Item(0).SubItems(3).Text
        ChangeBtn.Enabled = True
    End Sub
    Private Sub ChangeBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChangeBtn.Click
        'change data here:
        modified = True
        ' The level text is one-based and list indexes are zero-based. For example, level "5"
        ' gives GO=4, which is checked against row 3 (the previous rank) and written into row 4.
        Dim GO As Integer = TxRankLv.Text - 1
        ' Level 1 (GO=0) has no previous row to compare with, so this block and its write-back are
        ' skipped for it.
        If GO > 0 Then
            If TxExp.Text = Nothing OrElse TxRnkPoints.Text = Nothing Then
                Exit Sub
            End If
            ' The text is compared numerically with the previous row's cell. Each rank's Exp and
            ' Points must be strictly greater than the rank below, which keeps the ladder
            ' ascending.
            If CInt(TxExp.Text) <= RankLV.Items.Item(GO - 1).SubItems(2).Text Then
                MsgBox("Exp must be higher than previous!")
                Exit Sub
            ElseIf CDbl(TxRnkPoints.Text) <= RankLV.Items.Item(GO - 1).SubItems(3).Text Then
                MsgBox("Rank Points must be higher than previous!")
                Exit Sub
            Else
                RankLV.Items.Item(GO).SubItems(1).Text = TxRank.Text
                RankLV.Items.Item(GO).SubItems(2).Text = TxExp.Text
                RankLV.Items.Item(GO).SubItems(3).Text = TxRnkPoints.Text
            End If
        End If
        ' The button stays disabled until another row is clicked, so each edit needs a fresh
        ' selection.
        ChangeBtn.Enabled = False
        'save btn enable
        SaveRankBtn.Enabled = True
    End Sub
    Private Sub TxRank_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxRank.KeyPress
        ' Handled=True discards the keystroke. A key is kept only if it is in UseOnlyChars or is
        ' Backspace.
        e.Handled = (UseOnlyChars.IndexOf(e.KeyChar) <= -1 AndAlso e.KeyChar <> Convert.ToChar(Keys.Back))
    End Sub
    Private Sub TxExp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxExp.KeyPress
        e.Handled = (UseOnlyNumbers.IndexOf(e.KeyChar) <= -1 AndAlso e.KeyChar <> Convert.ToChar(Keys.Back))
    End Sub
    Private Sub SaveRankBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveRankBtn.Click
        ' UpdateRankSet runs only when A is True; otherwise only the message is shown and nothing
        ' is written.
        If A = True Then
            UpdateRankSet()
        Else
            MsgBox("Paid version only...")
        End If
    End Sub
    ''' <summary>
    ''' Writes each list row back to the Ranks table and then saves the rank-down settings and
    ''' closes the form. When A is False it shows the message but still runs RankDown and closes.
    ''' </summary>
    Public Sub UpdateRankSet()
        If A = False Then
            MsgBox("Cannot Save Modifications!, to remove this limitations you have to buy this software!")
        Else
            Dim xnot As Integer = 0
            Try
                ConnectItemShop()
                ' Fixed 0..40 range, so the list must hold at least 41 rows or Items.Item throws
                ' and the Catch reports it.
                For xnot = 0 To 40
                    ' Uses positional OleDb placeholders. The parameters bind by the order they
                    ' are added, not by the @ names, so the AddWithValue calls must stay in
                    ' RankID, RankScore, RankPoints, IDNUMBER order.
                    CMD_SHOP = New OleDb.OleDbCommand("UPDATE Ranks SET RankID=?, RankScore=?, RankPoints=?  WHERE IDNUMBER=?", STRCON_SHOP)
                    CMD_SHOP.Parameters.AddWithValue("@RankID", RankLV.Items.Item(xnot).SubItems(1).Text)
                    CMD_SHOP.Parameters.AddWithValue("@RankScore", CDbl(RankLV.Items.Item(xnot).SubItems(2).Text))
                    CMD_SHOP.Parameters.AddWithValue("@RankPoints", CDbl(RankLV.Items.Item(xnot).SubItems(3).Text))
                    CMD_SHOP.Parameters.AddWithValue("@IDNUMBER", xnot + 1)
                    CMD_SHOP.ExecuteNonQuery()
                Next
            Catch ex As Exception
                MsgBox("Updating Rank Names: " & ex.Message)
                ' On failure the method leaves early, so modified stays True, RankDown is skipped
                ' and the form stays open; rows updated before the error remain written.
                Exit Sub
            Finally
                CloseItemShopCon()
            End Try
            ' Cleared before Me.Close so the FormClosing triggered by that close does not prompt
            ' again.
            modified = False
        End If
        'save rank page down
        RankDown()
        clicksound()
        Me.Close()
    End Sub
    Private Sub DefRankIDBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefRankIDBtn.Click
        ' Overwrites only the name column of all 41 rows with the default ladder of eight tiers of
        ' five, plus a final Grandmaster row; nothing is saved until UpdateRankSet.
        RankLV.Items.Item(0).SubItems(1).Text = "Iron-I"
        RankLV.Items.Item(1).SubItems(1).Text = "Iron-II"
        RankLV.Items.Item(2).SubItems(1).Text = "Iron-III"
        RankLV.Items.Item(3).SubItems(1).Text = "Iron-IV"
        RankLV.Items.Item(4).SubItems(1).Text = "Iron-V"
        RankLV.Items.Item(5).SubItems(1).Text = "Bronze-I"
        RankLV.Items.Item(6).SubItems(1).Text = "Bronze-II"
        RankLV.Items.Item(7).SubItems(1).Text = "Bronze-III"
        RankLV.Items.Item(8).SubItems(1).Text = "Bronze-IV"
        RankLV.Items.Item(9).SubItems(1).Text = "Bronze-V"
        RankLV.Items.Item(10).SubItems(1).Text = "Silver-I"
        RankLV.Items.Item(11).SubItems(1).Text = "Silver-II"
        RankLV.Items.Item(12).SubItems(1).Text = "Silver-III"
        RankLV.Items.Item(13).SubItems(1).Text = "Silver-IV"
        RankLV.Items.Item(14).SubItems(1).Text = "Silver-V"
        RankLV.Items.Item(15).SubItems(1).Text = "Gold-I"
        RankLV.Items.Item(16).SubItems(1).Text = "Gold-II"
        RankLV.Items.Item(17).SubItems(1).Text = "Gold-III"
        RankLV.Items.Item(18).SubItems(1).Text = "Gold-IV"
        RankLV.Items.Item(19).SubItems(1).Text = "Gold-V"
        RankLV.Items.Item(20).SubItems(1).Text = "Platinum-I"
        RankLV.Items.Item(21).SubItems(1).Text = "Platinum-II"
        RankLV.Items.Item(22).SubItems(1).Text = "Platinum-III"
        RankLV.Items.Item(23).SubItems(1).Text = "Platinum-IV"
        RankLV.Items.Item(24).SubItems(1).Text = "Platinum-V"
        RankLV.Items.Item(25).SubItems(1).Text = "Diamond-I"
        RankLV.Items.Item(26).SubItems(1).Text = "Diamond-II"
        RankLV.Items.Item(27).SubItems(1).Text = "Diamond-III"
        RankLV.Items.Item(28).SubItems(1).Text = "Diamond-IV"
        RankLV.Items.Item(29).SubItems(1).Text = "Diamond-V"
        RankLV.Items.Item(30).SubItems(1).Text = "Star-I"
        RankLV.Items.Item(31).SubItems(1).Text = "Star-II"
        RankLV.Items.Item(32).SubItems(1).Text = "Star-III"
        RankLV.Items.Item(33).SubItems(1).Text = "Star-IV"
        RankLV.Items.Item(34).SubItems(1).Text = "Star-V"
        RankLV.Items.Item(35).SubItems(1).Text = "Master-I"
        RankLV.Items.Item(36).SubItems(1).Text = "Master-II"
        RankLV.Items.Item(37).SubItems(1).Text = "Master-III"
        RankLV.Items.Item(38).SubItems(1).Text = "Master-IV"
        RankLV.Items.Item(39).SubItems(1).Text = "Master-V"
        RankLV.Items.Item(40).SubItems(1).Text = "Grandmaster"

    End Sub
    Private Sub DefRankEXPBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefRankEXPBtn.Click
        'Iron
        RankLV.Items.Item(0).SubItems(2).Text = 1
        RankLV.Items.Item(1).SubItems(2).Text = 2
        RankLV.Items.Item(2).SubItems(2).Text = 3
        RankLV.Items.Item(3).SubItems(2).Text = 4
        RankLV.Items.Item(4).SubItems(2).Text = 5
        'Bronze
        RankLV.Items.Item(5).SubItems(2).Text = 7
        RankLV.Items.Item(6).SubItems(2).Text = 9
        RankLV.Items.Item(7).SubItems(2).Text = 12
        RankLV.Items.Item(8).SubItems(2).Text = 14
        RankLV.Items.Item(9).SubItems(2).Text = 17
        'Silver
        RankLV.Items.Item(10).SubItems(2).Text = 21
        RankLV.Items.Item(11).SubItems(2).Text = 24
        RankLV.Items.Item(12).SubItems(2).Text = 33
        RankLV.Items.Item(13).SubItems(2).Text = 52
        RankLV.Items.Item(14).SubItems(2).Text = 72
        'Gold
        RankLV.Items.Item(15).SubItems(2).Text = 144
        RankLV.Items.Item(16).SubItems(2).Text = 200
        RankLV.Items.Item(17).SubItems(2).Text = 270
        RankLV.Items.Item(18).SubItems(2).Text = 350
        RankLV.Items.Item(19).SubItems(2).Text = 470
        'Platinum
        RankLV.Items.Item(20).SubItems(2).Text = 590
        RankLV.Items.Item(21).SubItems(2).Text = 671
        RankLV.Items.Item(22).SubItems(2).Text = 746
        RankLV.Items.Item(23).SubItems(2).Text = 841
        RankLV.Items.Item(24).SubItems(2).Text = 956
        'Diamond
        RankLV.Items.Item(25).SubItems(2).Text = 1091
        RankLV.Items.Item(26).SubItems(2).Text = 1246
        RankLV.Items.Item(27).SubItems(2).Text = 1421
        RankLV.Items.Item(28).SubItems(2).Text = 1616
        RankLV.Items.Item(29).SubItems(2).Text = 1831
        'Star
        RankLV.Items.Item(30).SubItems(2).Text = 2136
        RankLV.Items.Item(31).SubItems(2).Text = 2546
        RankLV.Items.Item(32).SubItems(2).Text = 3056
        RankLV.Items.Item(33).SubItems(2).Text = 3666
        RankLV.Items.Item(34).SubItems(2).Text = 4376
        'Master
        RankLV.Items.Item(35).SubItems(2).Text = 5186
        RankLV.Items.Item(36).SubItems(2).Text = 6096
        RankLV.Items.Item(37).SubItems(2).Text = 7106
        RankLV.Items.Item(38).SubItems(2).Text = 8216
        RankLV.Items.Item(39).SubItems(2).Text = 9426
        'Grand Master
        RankLV.Items.Item(40).SubItems(2).Text = 10000

    End Sub
    Private Sub DefRankPointsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefRankPointsBtn.Click
        ' Default points rise strictly from 0 at the first rank to 1 at the last.
        RankLV.Items.Item(0).SubItems(3).Text = 0
        RankLV.Items.Item(1).SubItems(3).Text = 0.01
        RankLV.Items.Item(2).SubItems(3).Text = 0.03
        RankLV.Items.Item(3).SubItems(3).Text = 0.05
        RankLV.Items.Item(4).SubItems(3).Text = 0.07
        RankLV.Items.Item(5).SubItems(3).Text = 0.09
        RankLV.Items.Item(6).SubItems(3).Text = 0.105
        RankLV.Items.Item(7).SubItems(3).Text = 0.11
        RankLV.Items.Item(8).SubItems(3).Text = 0.12
        RankLV.Items.Item(9).SubItems(3).Text = 0.14
        RankLV.Items.Item(10).SubItems(3).Text = 0.15
        RankLV.Items.Item(11).SubItems(3).Text = 0.17
        RankLV.Items.Item(12).SubItems(3).Text = 0.19
        RankLV.Items.Item(13).SubItems(3).Text = 0.205
        RankLV.Items.Item(14).SubItems(3).Text = 0.21
        RankLV.Items.Item(15).SubItems(3).Text = 0.215
        RankLV.Items.Item(16).SubItems(3).Text = 0.217
        RankLV.Items.Item(17).SubItems(3).Text = 0.218
        RankLV.Items.Item(18).SubItems(3).Text = 0.219
        RankLV.Items.Item(19).SubItems(3).Text = 0.22
        RankLV.Items.Item(20).SubItems(3).Text = 0.221
        RankLV.Items.Item(21).SubItems(3).Text = 0.222
        RankLV.Items.Item(22).SubItems(3).Text = 0.223
        RankLV.Items.Item(23).SubItems(3).Text = 0.224
        RankLV.Items.Item(24).SubItems(3).Text = 0.225
        RankLV.Items.Item(25).SubItems(3).Text = 0.226
        RankLV.Items.Item(26).SubItems(3).Text = 0.227
        RankLV.Items.Item(27).SubItems(3).Text = 0.228
        RankLV.Items.Item(28).SubItems(3).Text = 0.229
        RankLV.Items.Item(29).SubItems(3).Text = 0.23
        RankLV.Items.Item(30).SubItems(3).Text = 0.25
        RankLV.Items.Item(31).SubItems(3).Text = 0.3
        RankLV.Items.Item(32).SubItems(3).Text = 0.35
        RankLV.Items.Item(33).SubItems(3).Text = 0.4
        RankLV.Items.Item(34).SubItems(3).Text = 0.45
        RankLV.Items.Item(35).SubItems(3).Text = 0.5
        RankLV.Items.Item(36).SubItems(3).Text = 0.55
        RankLV.Items.Item(37).SubItems(3).Text = 0.73
        RankLV.Items.Item(38).SubItems(3).Text = 0.77
        RankLV.Items.Item(39).SubItems(3).Text = 0.8
        RankLV.Items.Item(40).SubItems(3).Text = 1

    End Sub
#End Region
#Region "Rank Down "
    ''' <summary>
    ''' Only prompts when list edits are pending and A is True; otherwise the form closes without
    ''' saving.
    ''' </summary>
    Private Sub RankNames_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If modified = True Then
            If A = False Then
                Exit Sub
            Else
                'app is registered!
                Dim response As Integer = MessageBox.Show("You have unsaved modification" & vbNewLine & "Save it?...", "Ranking System", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
                If response = vbYes Then
                    UpdateRankSet()
                    ' UpdateRankSet leaves modified True when its write fails, so the close is
                    ' cancelled and the edits stay on screen.
                    e.Cancel = modified
                ElseIf response = vbNo Then
                    Exit Sub
                Else
                    ' Cancel, or closing the message box, keeps the form open.
                    e.Cancel = True
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Handles both HoursNum and ExpDownNum, so changing either control recomputes the day split
    ''' and the product label.
    ''' </summary>
    Private Sub HoursNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoursNum.ValueChanged, ExpDownNum.ValueChanged
        Dim DAY As Integer
        Dim R As Integer = Convert.ToInt32(HoursNum.Value)
        ' Splits hours into whole days and remaining hours. For example, 50 hours gives DAY=2 and
        ' R=2.
        Do While R > 23
            R = R - 24
            DAY = DAY + 1
        Loop
        ' At 23 hours or fewer the day text is not updated and keeps its last value.
        If HoursNum.Value > 23 Then
            DaysLbl.Text = "hrs. or ( " & DAY & "day && " & R & "hrs. )"
        End If
        ' The label shows hours times the per-hour decrease. For example, 10 hours at 0.5 gives "5
        ' Rank Experience down."
        ExpDownLbl.Text = HoursNum.Value * ExpDownNum.Value & " Rank Experience down."
        'save btn enable
        SaveRankBtn.Enabled = True
    End Sub
    Private Sub HoursAbsentNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoursAbsentNum.ValueChanged
        Dim Days As Integer
        Dim H As Integer = Convert.ToInt32(HoursAbsentNum.Value)
        ' Same split as above. For example, 30 hours gives Days=1 and H=6, shown as "hrs. (1 days
        ' && 6 hrs. absent)".
        Do While H > 23
            H = H - 24
            Days = Days + 1
        Loop
        ' "&&" is needed because a single & in a Label's text is treated as a mnemonic marker; the
        ' doubled form displays one ampersand.
        Label7.Text = "hrs. (" & Days & " days && " & H & " hrs. absent)"
        'save btn enable
        SaveRankBtn.Enabled = True
    End Sub
    ''' <summary>
    ''' Saves the two numeric controls into Settings row 1. UpdateRankSet calls it after the rank
    ''' rows are written, so it runs only after a successful row save or when A is False.
    ''' </summary>
    Sub RankDown()

        Try
            Connectsetting_SET()
            ' The control values are joined directly into the SQL text instead of being passed as
            ' parameters like the Ranks update.
            CMD_SET = New OleDb.OleDbCommand("UPDATE Settings SET RankExpDownPH=" & ExpDownNum.Value & ", HoursAbsent=" & HoursAbsentNum.Value & " WHERE SettingsID=1", STRCON_SET)
            CMD_SET.ExecuteReader()

            ConnectionClose_SET()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ConnectionClose_SET()
        End Try
    End Sub
#End Region
End Class
