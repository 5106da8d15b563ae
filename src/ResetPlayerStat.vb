' Lets an administrator reset stats on every player account after confirming with the admin
' password. The flow runs from the reset button to a centred password panel, then AskPass, then a
' yes/no warning, then ResetAllPlayers, which logs everyone out and builds SQL fragments from the
' ticked boxes. A timer then waits a fixed number of ticks before running one UPDATE over all
' accounts and, optionally, clearing login history. The risky boxes stay ticked only if the exact
' keyword is typed when they are ticked.
Imports System.Data.OleDb
Public Class ResetPlayerStat
    Private Sub ResetAccBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetAccBtn.Click
        ' Centres the panel on the form by subtracting half the panel size from half the form
        ' size; for example, a width of 800 and a panel of 300 give x = 400 - 150 = 250.
        AskPasswordPnl.Location = New Point(Me.Width / 2 - AskPasswordPnl.Width / 2, Me.Height / 2 - AskPasswordPnl.Height / 2)
        AskPasswordPnl.Visible = True
    End Sub

    Private Sub AskingPassBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AskingPassBtn.Click
        AskPass()
    End Sub

    Private Sub AskCancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AskCancelBtn.Click
        AskPasswordPnl.Visible = False
        AskingPassTx.Clear()
    End Sub
    ''' <summary>
    ''' Checks the typed password against the stored hash. On a match it starts the reset, otherwise
    ''' it shows an error. The text box is cleared in both cases.
    ''' </summary>
    Sub AskPass()
        ' The input is lowercased before hashing unless passwords are case-sensitive, as at login.
        If CalteLor.SecretPassLbl.Text = MD5Hasher(If(CalteLor.CaseSensitiveChk.Checked, AskingPassTx.Text, AskingPassTx.Text.ToLower)) Then
            AskPasswordPnl.Visible = False
            ResetAllPlayers()
        Else
            MsgBox("Wrong Password!")
        End If
        AskingPassTx.Clear()
    End Sub

    Private Sub ResetPointsChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetPointsChk.CheckedChanged
        If ResetPointsChk.Checked = True Then
            If InputBox("Resetting all Player's Points is not a joke," & vbNewLine & "If you are really sure then,... " & vbNewLine & "Please Type the keyword RESET POINTS" & vbNewLine & " click okay, then click the Reset button below.", "CONFIRM RESET POINTS") <> "RESET POINTS" Then
                MessageBox.Show("Wrong Keyword!", "RESET POINTS")
                ' Unticking raises this handler again, but the Checked test is then false, so the
                ' prompt does not repeat.
                ResetPointsChk.Checked = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each fragment ends in ", " so that the fixed tail in the UPDATE always completes the SET
    ''' list. A box left unticked leaves its fragment Nothing, which concatenates as empty text.
    ''' </summary>
    Dim ResetLv, ResetRank, ResetScore, ResetPoints, ResetMsg As String
    Sub ResetAllPlayers()
        If MessageBox.Show("All Players will be logged-out!", "Reset Player's Accounts", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Accounts.LogoutAllPlayers()
            If ResetLvlChk.Checked = True Then
                ResetLv = "MyLevel=0, PlayedMinutes=0, "
                ' ResetMsg is assigned here and appended to in the later steps.
                ResetMsg = "Players's Level has been reset!..." & vbNewLine
            End If
            If ResetRankChk.Checked = True Then
                ResetRank = "MyRank='Iron-I', MyRanking=0, "
                ResetMsg &= "Players's Rank has been reset!..." & vbNewLine
            End If
            If ResetScoreChk.Checked = True Then
                ResetScore = "PlayedHours=0, "
                ResetMsg &= "Players's Played Hours and Score has been reset!..." & vbNewLine
            End If
            If ResetPointsChk.Checked = True Then
                ResetPoints = "MyPoints=0, "
                ResetMsg &= "Players's Points has been reset!..." & vbNewLine
            End If
            If DeletePlyersLogsChk.Checked = True Then
                ResetMsg &= "Players's Historylogs has been cleared!..." & vbNewLine
            End If
            MSGBoxNotif("Pleast Wait until all players has logged-out!", "Reset Player Status")
            ResetPlayersPn.Enabled = False
            ' The database work is deferred to Timer1_Tick so that logged-out players have time to
            ' leave. The panel stays disabled meanwhile.
            Timer1.Start()
        End If
    End Sub
    ''' <summary>
    ''' Counts timer ticks and is never reset. The form closes once the count reaches 9.
    ''' </summary>
    Dim x As Integer = 0
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        x += 1
        If x >= 9 Then
            ' Stopped before the message below, so no further tick runs while it is shown.
            Timer1.Stop()
            Try
                ConnectAccounts()
                ' The statement has no WHERE clause, so every ACCOUNTS row gets the chosen fields
                ' plus both progress columns set to 0. With only points ticked, the SET list is
                ' "MyPoints=0, MyMinuteProgress=0, MyMainProgress=0".
                CMD_ACCT = New OleDbCommand("UPDATE ACCOUNTS SET " & ResetLv & ResetRank & ResetScore & ResetPoints & "MyMinuteProgress=0, MyMainProgress=0", STRCON_ACCT)
                CMD_ACCT.ExecuteReader()
                ConnectAccountsClose()
                ' The box is still ticked here because it is only cleared in Finally.
                If DeletePlyersLogsChk.Checked = True Then
                    Connectdbase()
                    ' Overwrites HistoryLogs on every TBLLOGIN row with the same starting text.
                    CMD = New OleDbCommand("UPDATE TBLLOGIN SET HistoryLogs='Start of the Logs'", STRCON)
                    DR = CMD.ExecuteReader
                    ConnectionClose()
                End If
                MsgBox(ResetMsg)
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Runs whether or not the updates succeed. It unticks the options, re-enables the
                ' panel and closes both connections before the form closes.
                ResetLvlChk.Checked = False
                ResetRankChk.Checked = False
                ResetScoreChk.Checked = False
                ResetPointsChk.Checked = False
                DeletePlyersLogsChk.Checked = False
                ResetPlayersPn.Enabled = False
                Timer1.Stop()
                Timer1.Enabled = False
                ResetPlayersPn.Enabled = True
                ConnectAccountsClose()
                ConnectionClose()
            End Try
            Me.Close()
        End If
    End Sub

    Private Sub DeletePlyersLogsChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeletePlyersLogsChk.CheckedChanged
        If DeletePlyersLogsChk.Checked = True Then
            If InputBox("Deleting History logs will lose all proofs of " & vbNewLine & " what they have bought from your Item Shop," & vbNewLine & "If you are really sure then,... " & vbNewLine & "Please Type the keyword DELETE ALL HISTORY" & vbNewLine & " click okay, then click the Reset button below.", "CONFIRM RESET POINTS") <> "DELETE ALL HISTORY" Then
                MessageBox.Show("Wrong Keyword!", "DELETE ALL HISTORY")
                DeletePlyersLogsChk.Checked = False
            End If
        End If
    End Sub
End Class
