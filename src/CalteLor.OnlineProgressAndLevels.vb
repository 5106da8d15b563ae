' Keeps a player's online presence, login stamps and progress in step with the databases, and
' works out level and rank from counted minutes. TimerForLoginHistory is meant to be called over
' and over; it counts its calls and from time to time stamps the player's last login in two tables
' or, for member level "3", clears out players whose stamp has gone stale. Each database method
' opens its connection through a Connect helper, puts its command into a shared field (CMD_OL, CMD
' or CMD_ACCT), and closes the connection with the matching Close helper. LevellingSystem and
' RankingSystem set MyLevel, MyRank and the related values from PlayedMinutes and MyRanking, and
' SaveProgress writes those fields to ACCOUNTS. The shared "[Public]" account is passed over by
' every method that starts with NotForPublic.
Option Explicit On
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.CallType
Imports System.Net.Mail
Imports System.Windows
Imports System.Media

Imports CalteLor.mod01

Partial Public Class CalteLor
    Inherits System.Windows.Forms.Form

#Region "Online - DB"
    ''' <summary>
    ''' Builds a list of users whose LastLogin in onlines is more than two minutes old, then deletes
    ''' each of them from onlines. KickThisOnlineCmb is used as the holding list between the read
    ''' and the deletes, so it is cleared first and ends up showing the names found.
    ''' </summary>
    Sub KickStuckOnlinePlayers() 'PLAYERS THAT had Closed it down or
        If NotForPublic() Then Exit Sub
        KickThisOnlineCmb.Items.Clear()
        Try 'if this player dont close the game this fast give u an error or not a fast typer
            ' The text passed in names the caller for the connection helper.
            Connectcheckonline("KickStuckOnlinePlayers")
            CMD_OL = New OleDbCommand("SELECT * FROM onlines", STRCON_OL)
            DR_OL = CMD_OL.ExecuteReader()
            Dim i As Integer = 0 'just temp

            'Getting saved infos
            While DR_OL.Read
                ' A row counts as stuck once its stamp plus two minutes is earlier than now. For
                ' example, a LastLogin of 10:00 is listed at 10:03 because 10:02 < 10:03, but not
                ' at 10:01:30. The column value is late bound, so it has to be a date for
                ' AddMinutes to work.
                If DR_OL("LastLogin").AddMinutes(2) < DateTime.Now Then
                    KickThisOnlineCmb.Items.Add(DR_OL("USER_NAME"))
                End If
            End While
            ' The reader must be closed before the same connection can run the DELETE commands
            ' below.
            DR_OL.Close()

            ' The count is taken once, before any deletes, so the loop runs over exactly the names
            ' gathered by the read.
            Dim TotalCounts As Integer = KickThisOnlineCmb.Items.Count 'just to figure out how many players are online
            If TotalCounts = 0 Then 'if no one is online just jump out
                ConnectcheckonlineClose()
                Exit Sub
            End If

            'if is some onlines KICK AWAY!
            Do Until i >= TotalCounts
                i += 1
                ' OleDb matches ? placeholders by position, not by name, so the "@USER_NAME" name
                ' only labels the value.
                CMD_OL = New OleDbCommand("DELETE FROM onlines WHERE USER_NAME=?", STRCON_OL)
                CMD_OL.Parameters.AddWithValue("@USER_NAME", KickThisOnlineCmb.Items.Item(i - 1))
                CMD_OL.ExecuteNonQuery()
                KickThisOnlineCmb.Items.Remove(i)
            Loop

        Catch ex As Exception
            ConnectcheckonlineClose()
        Finally
            ConnectcheckonlineClose()
        End Try
    End Sub

    ''' <summary>
    ''' Counts calls to run two jobs at different rates. LogTimer runs TimeLogLastLogin on the call
    ''' where it enters at 43; afterwards it is 1, so the next run comes 43 calls later.
    ''' LastLoginTimer does the same with 72, but only resets when MemberLvl reads "3".
    ''' </summary>
    Sub TimerForLoginHistory() 'hope this wont lag much this is completely different values
        If LogTimer >= 43 Then
            TimeLogLastLogin()
            LogTimer = 0
        End If
        LogTimer += 1

        ' If the member level is not "3", LastLoginTimer is not reset and keeps climbing past 72,
        ' so the kick runs on the first call after the level becomes "3".
        If LastLoginTimer >= 72 Then
            If MemberLvl.Text = "3" Then
                KickStuckOnlinePlayers()
                LastLoginTimer = 0 'faster for online
            End If
        End If
        LastLoginTimer += 1
    End Sub
#End Region

#Region "Register - DB"
    ''' <summary>
    ''' Writes the current time into the player's LastLogin in onlines, then into TBLLOGIN through
    ''' updateTBLLoginLastLogin. That helper has no public check of its own, so it relies on this
    ''' guard to keep "[Public]" from being stamped.
    ''' </summary>
    Sub TimeLogLastLogin()
        If NotForPublic() Then Exit Sub
        Connectcheckonline("TimeLogLastLogin")
        ' The time goes into the SQL as text, formatted by the current culture's date settings;
        ' only the user name is sent as a parameter.
        CMD_OL = New OleDbCommand("UPDATE onlines SET LastLogin='" & DateTime.Now & "' WHERE USER_NAME=?", STRCON_OL)
        CMD_OL.Parameters.AddWithValue("@USER_NAME", nameLbl.Text)
        DR_OL = CMD_OL.ExecuteReader()
        ConnectcheckonlineClose()
        ' This second update reads DateTime.Now again, so the two tables can get stamps a moment
        ' apart.
        updateTBLLoginLastLogin()
    End Sub

    ''' <summary>
    ''' Same stamp as TimeLogLastLogin, but on TBLLOGIN through the connection opened by
    ''' Connectdbase rather than the online connection.
    ''' </summary>
    Sub updateTBLLoginLastLogin() 'to sc the log last date
        Connectdbase()
        CMD = New OleDbCommand("UPDATE TBLLOGIN SET LastLogin='" & DateTime.Now & "' WHERE USER_NAME=?", STRCON)
        CMD.Parameters.AddWithValue("@USER_NAME", nameLbl.Text)
        DR = CMD.ExecuteReader()
        ConnectionClose()
    End Sub
#End Region

#Region "Game Progress / Ranking File"
    ''' <summary>True for the shared public account, which keeps no progress or login stamps.</summary>
    Function NotForPublic() As Boolean 'just a helper for public progress
        'For root
        Return nameLbl.Text = "[Public]" 'just in case no public should have progress 'just a helper
    End Function

    ''' <summary>
    ''' Writes rank, points, level, progress counters and played time to the player's ACCOUNTS row.
    ''' Nothing is saved while PlayedMinutes is 0 or less, and "[Public]" is never saved.
    ''' </summary>
    Sub SaveProgress()
        If NotForPublic() Then Exit Sub
        If PlayedMinutes > 0 Then
            Try
                ConnectAccounts()
                ' MyRank is put inside quotes as text, and every other value is put in bare as a
                ' number; the user name is the only parameter.
                CMD_ACCT = New OleDbCommand("UPDATE ACCOUNTS SET MyRank='" & MyRank & "', MyPoints=" & MyPoints & ", MyLevel=" & MyLevel & ", MyMinuteProgress=" & MyMinuteProgress & ", MyMainProgress=" & MyMainProgress & ", MyRanking=" & MyRanking & ", PlayedMinutes=" & PlayedMinutes & ", PlayedHours=" & PlayedHours & " WHERE USER_NAME=?", STRCON_ACCT)
                CMD_ACCT.Parameters.AddWithValue("@USER_NAME", nameLbl.Text)
                CMD_ACCT.ExecuteReader()
                ConnectAccountsClose()
            Catch ex As Exception
                ' Errors are shown only while ExMessage is True; otherwise the save fails without
                ' notice.
                If ExMessage = True Then
                    MsgBox("Point System: " & ex.Message)
                End If
            Finally
                ConnectAccountsClose()
            End Try
        End If
    End Sub
#End Region

#Region "Levelling System"
    ''' <summary>
    ''' Turns PlayedMinutes into whole hours in PlayedMinutesCLev, then picks MyLevel and
    ''' MaxBoostItemMerge by walking the LevelLv bounds in order.
    ''' </summary>
    Sub LevellingSystem() 'does work
        ' The loop takes away 60 while at least 60 minutes remain. For example, 150 becomes 90
        ' and then 30, giving 2 hours; 120 gives 2 and 60 gives 1; zero or negative minutes give
        ' 0.
        Dim PlayedMinutesC As Integer = PlayedMinutes
        ' PlayedMinutesCLev is a shared field, so it must go back to 0 before counting, or the
        ' hours would add onto the previous run's total.
        PlayedMinutesCLev = 0 'RESET 0 value

        'simplier way to change the minutes into hours and keep counting up 
        Do Until PlayedMinutesC < 60
            PlayedMinutesC -= 60
            PlayedMinutesCLev += 1
        Loop
        ' LoadLevels is called before any comparison, so the chain reads LevelLv and MaxItemMerge
        ' as it leaves them, at indexes 1 to 100.
        LoadLevels()
        ' The first bound the hours fall below wins, so LevelLv must rise from entry to entry.
        ' Level n is given when LevelLv(n) <= hours < LevelLv(n + 1), with MaxItemMerge(n + 1). For
        ' example, if the hours are not below LevelLv(3) but are below LevelLv(4), the result is
        ' level 3 with MaxItemMerge(4).

        'all levells underhere
        If PlayedMinutesCLev < LevelLv(1) Then
            ' Hours below the first bound give level 0, with the cap from the first entry.
            MyLevel = 0
            MaxBoostItemMerge = MaxItemMerge(1)

        ElseIf PlayedMinutesCLev < LevelLv(2) Then
            MyLevel = 1
            MaxBoostItemMerge = MaxItemMerge(2)

        ElseIf PlayedMinutesCLev < LevelLv(3) Then
            MyLevel = 2
            MaxBoostItemMerge = MaxItemMerge(3)

        ElseIf PlayedMinutesCLev < LevelLv(4) Then
            MyLevel = 3
            MaxBoostItemMerge = MaxItemMerge(4)

        ElseIf PlayedMinutesCLev < LevelLv(5) Then
            MyLevel = 4
            MaxBoostItemMerge = MaxItemMerge(5)

        ElseIf PlayedMinutesCLev < LevelLv(6) Then
            MyLevel = 5
            MaxBoostItemMerge = MaxItemMerge(6)

        ElseIf PlayedMinutesCLev < LevelLv(7) Then
            MyLevel = 6
            MaxBoostItemMerge = MaxItemMerge(7)

        ElseIf PlayedMinutesCLev < LevelLv(8) Then
            MyLevel = 7
            MaxBoostItemMerge = MaxItemMerge(8)

        ElseIf PlayedMinutesCLev < LevelLv(9) Then
            MyLevel = 8
            MaxBoostItemMerge = MaxItemMerge(9)

        ElseIf PlayedMinutesCLev < LevelLv(10) Then
            MyLevel = 9
            MaxBoostItemMerge = MaxItemMerge(10)

        ElseIf PlayedMinutesCLev < LevelLv(11) Then
            MyLevel = 10
            MaxBoostItemMerge = MaxItemMerge(11)

        ElseIf PlayedMinutesCLev < LevelLv(12) Then
            MyLevel = 11
            MaxBoostItemMerge = MaxItemMerge(12)

        ElseIf PlayedMinutesCLev < LevelLv(13) Then
            MyLevel = 12
            MaxBoostItemMerge = MaxItemMerge(13)

        ElseIf PlayedMinutesCLev < LevelLv(14) Then
            MyLevel = 13
            MaxBoostItemMerge = MaxItemMerge(14)

        ElseIf PlayedMinutesCLev < LevelLv(15) Then
            MyLevel = 14
            MaxBoostItemMerge = MaxItemMerge(15)

        ElseIf PlayedMinutesCLev < LevelLv(16) Then
            MyLevel = 15
            MaxBoostItemMerge = MaxItemMerge(16)

        ElseIf PlayedMinutesCLev < LevelLv(17) Then
            MyLevel = 16
            MaxBoostItemMerge = MaxItemMerge(17)

        ElseIf PlayedMinutesCLev < LevelLv(18) Then
            MyLevel = 17
            MaxBoostItemMerge = MaxItemMerge(18)

        ElseIf PlayedMinutesCLev < LevelLv(19) Then
            MyLevel = 18
            MaxBoostItemMerge = MaxItemMerge(19)

        ElseIf PlayedMinutesCLev < LevelLv(20) Then
            MyLevel = 19
            MaxBoostItemMerge = MaxItemMerge(20)

        ElseIf PlayedMinutesCLev < LevelLv(21) Then
            MyLevel = 20
            MaxBoostItemMerge = MaxItemMerge(21)

        ElseIf PlayedMinutesCLev < LevelLv(22) Then
            MyLevel = 21
            MaxBoostItemMerge = MaxItemMerge(22)

        ElseIf PlayedMinutesCLev < LevelLv(23) Then
            MyLevel = 22
            MaxBoostItemMerge = MaxItemMerge(23)

        ElseIf PlayedMinutesCLev < LevelLv(24) Then
            MyLevel = 23
            MaxBoostItemMerge = MaxItemMerge(24)

        ElseIf PlayedMinutesCLev < LevelLv(25) Then
            MyLevel = 24
            MaxBoostItemMerge = MaxItemMerge(25)

        ElseIf PlayedMinutesCLev < LevelLv(26) Then
            MyLevel = 25
            MaxBoostItemMerge = MaxItemMerge(26)

        ElseIf PlayedMinutesCLev < LevelLv(27) Then
            MyLevel = 26
            MaxBoostItemMerge = MaxItemMerge(27)

        ElseIf PlayedMinutesCLev < LevelLv(28) Then
            MyLevel = 27
            MaxBoostItemMerge = MaxItemMerge(28)

        ElseIf PlayedMinutesCLev < LevelLv(29) Then
            MyLevel = 28
            MaxBoostItemMerge = MaxItemMerge(29)

        ElseIf PlayedMinutesCLev < LevelLv(30) Then
            MyLevel = 29
            MaxBoostItemMerge = MaxItemMerge(30)

        ElseIf PlayedMinutesCLev < LevelLv(31) Then
            MyLevel = 30
            MaxBoostItemMerge = MaxItemMerge(31)

        ElseIf PlayedMinutesCLev < LevelLv(32) Then
            MyLevel = 31
            MaxBoostItemMerge = MaxItemMerge(32)

        ElseIf PlayedMinutesCLev < LevelLv(33) Then
            MyLevel = 32
            MaxBoostItemMerge = MaxItemMerge(33)

        ElseIf PlayedMinutesCLev < LevelLv(34) Then
            MyLevel = 33
            MaxBoostItemMerge = MaxItemMerge(34)

        ElseIf PlayedMinutesCLev < LevelLv(35) Then
            MyLevel = 34
            MaxBoostItemMerge = MaxItemMerge(35)

        ElseIf PlayedMinutesCLev < LevelLv(36) Then
            MyLevel = 35
            MaxBoostItemMerge = MaxItemMerge(36)

        ElseIf PlayedMinutesCLev < LevelLv(37) Then
            MyLevel = 36
            MaxBoostItemMerge = MaxItemMerge(37)

        ElseIf PlayedMinutesCLev < LevelLv(38) Then
            MyLevel = 37
            MaxBoostItemMerge = MaxItemMerge(38)

        ElseIf PlayedMinutesCLev < LevelLv(39) Then
            MyLevel = 38
            MaxBoostItemMerge = MaxItemMerge(39)

        ElseIf PlayedMinutesCLev < LevelLv(40) Then
            MyLevel = 39
            MaxBoostItemMerge = MaxItemMerge(40)

#Region "LVL50TA5"

        ElseIf PlayedMinutesCLev < LevelLv(41) Then
            ' The #Region lines inside the chain only fold the editor view; the ElseIf chain runs
            ' on without a break.
            MyLevel = 40
            MaxBoostItemMerge = MaxItemMerge(41)

        ElseIf PlayedMinutesCLev < LevelLv(42) Then
            MyLevel = 41
            MaxBoostItemMerge = MaxItemMerge(42)

        ElseIf PlayedMinutesCLev < LevelLv(43) Then
            MyLevel = 42
            MaxBoostItemMerge = MaxItemMerge(43)

        ElseIf PlayedMinutesCLev < LevelLv(44) Then
            MyLevel = 43
            MaxBoostItemMerge = MaxItemMerge(44)

        ElseIf PlayedMinutesCLev < LevelLv(45) Then
            MyLevel = 44
            MaxBoostItemMerge = MaxItemMerge(45)

        ElseIf PlayedMinutesCLev < LevelLv(46) Then
            MyLevel = 45
            MaxBoostItemMerge = MaxItemMerge(46)

        ElseIf PlayedMinutesCLev < LevelLv(47) Then
            MyLevel = 46
            MaxBoostItemMerge = MaxItemMerge(47)

        ElseIf PlayedMinutesCLev < LevelLv(48) Then
            MyLevel = 47
            MaxBoostItemMerge = MaxItemMerge(48)

        ElseIf PlayedMinutesCLev < LevelLv(49) Then
            MyLevel = 48
            MaxBoostItemMerge = MaxItemMerge(49)

        ElseIf PlayedMinutesCLev < LevelLv(50) Then
            MyLevel = 49
            MaxBoostItemMerge = MaxItemMerge(50)

#End Region

#Region "LVL60TA5"
        ElseIf PlayedMinutesCLev < LevelLv(51) Then
            MyLevel = 50
            MaxBoostItemMerge = MaxItemMerge(51)

        ElseIf PlayedMinutesCLev < LevelLv(52) Then
            MyLevel = 51
            MaxBoostItemMerge = MaxItemMerge(52)

        ElseIf PlayedMinutesCLev < LevelLv(53) Then
            MyLevel = 52
            MaxBoostItemMerge = MaxItemMerge(53)

        ElseIf PlayedMinutesCLev < LevelLv(54) Then
            MyLevel = 53
            MaxBoostItemMerge = MaxItemMerge(54)

        ElseIf PlayedMinutesCLev < LevelLv(55) Then
            MyLevel = 54
            MaxBoostItemMerge = MaxItemMerge(55)

        ElseIf PlayedMinutesCLev < LevelLv(56) Then
            MyLevel = 55
            MaxBoostItemMerge = MaxItemMerge(56)

        ElseIf PlayedMinutesCLev < LevelLv(57) Then
            MyLevel = 56
            MaxBoostItemMerge = MaxItemMerge(57)

        ElseIf PlayedMinutesCLev < LevelLv(58) Then
            MyLevel = 57
            MaxBoostItemMerge = MaxItemMerge(58)

        ElseIf PlayedMinutesCLev < LevelLv(59) Then
            MyLevel = 58
            MaxBoostItemMerge = MaxItemMerge(59)

        ElseIf PlayedMinutesCLev < LevelLv(60) Then
            MyLevel = 59
            MaxBoostItemMerge = MaxItemMerge(60)
#End Region

#Region "LVL70TA5"
        ElseIf PlayedMinutesCLev < LevelLv(61) Then
            MyLevel = 60
            MaxBoostItemMerge = MaxItemMerge(61)

        ElseIf PlayedMinutesCLev < LevelLv(62) Then
            MyLevel = 61
            MaxBoostItemMerge = MaxItemMerge(62)

        ElseIf PlayedMinutesCLev < LevelLv(63) Then
            MyLevel = 62
            MaxBoostItemMerge = MaxItemMerge(63)

        ElseIf PlayedMinutesCLev < LevelLv(64) Then
            MyLevel = 63
            MaxBoostItemMerge = MaxItemMerge(64)

        ElseIf PlayedMinutesCLev < LevelLv(65) Then
            MyLevel = 64
            MaxBoostItemMerge = MaxItemMerge(65)

        ElseIf PlayedMinutesCLev < LevelLv(66) Then
            MyLevel = 65
            MaxBoostItemMerge = MaxItemMerge(66)

        ElseIf PlayedMinutesCLev < LevelLv(67) Then
            MyLevel = 66
            MaxBoostItemMerge = MaxItemMerge(67)

        ElseIf PlayedMinutesCLev < LevelLv(68) Then
            MyLevel = 67
            MaxBoostItemMerge = MaxItemMerge(68)

        ElseIf PlayedMinutesCLev < LevelLv(69) Then
            MyLevel = 68
            MaxBoostItemMerge = MaxItemMerge(69)

        ElseIf PlayedMinutesCLev < LevelLv(70) Then
            MyLevel = 69
            MaxBoostItemMerge = MaxItemMerge(70)
#End Region

#Region "LVL80TA5"
        ElseIf PlayedMinutesCLev < LevelLv(71) Then
            MyLevel = 70
            MaxBoostItemMerge = MaxItemMerge(71)

        ElseIf PlayedMinutesCLev < LevelLv(72) Then
            MyLevel = 71
            MaxBoostItemMerge = MaxItemMerge(72)

        ElseIf PlayedMinutesCLev < LevelLv(73) Then
            MyLevel = 72
            MaxBoostItemMerge = MaxItemMerge(73)

        ElseIf PlayedMinutesCLev < LevelLv(74) Then
            MyLevel = 73
            MaxBoostItemMerge = MaxItemMerge(74)

        ElseIf PlayedMinutesCLev < LevelLv(75) Then
            MyLevel = 74
            MaxBoostItemMerge = MaxItemMerge(75)

        ElseIf PlayedMinutesCLev < LevelLv(76) Then
            MyLevel = 75
            MaxBoostItemMerge = MaxItemMerge(76)

        ElseIf PlayedMinutesCLev < LevelLv(77) Then
            MyLevel = 76
            MaxBoostItemMerge = MaxItemMerge(77)

        ElseIf PlayedMinutesCLev < LevelLv(78) Then
            MyLevel = 77
            MaxBoostItemMerge = MaxItemMerge(78)

        ElseIf PlayedMinutesCLev < LevelLv(79) Then
            MyLevel = 78
            MaxBoostItemMerge = MaxItemMerge(79)

        ElseIf PlayedMinutesCLev < LevelLv(80) Then
            MyLevel = 79
            MaxBoostItemMerge = MaxItemMerge(80)
#End Region

#Region "LVL90TA5"
        ElseIf PlayedMinutesCLev < LevelLv(81) Then
            MyLevel = 80
            MaxBoostItemMerge = MaxItemMerge(81)

        ElseIf PlayedMinutesCLev < LevelLv(82) Then
            MyLevel = 81
            MaxBoostItemMerge = MaxItemMerge(82)

        ElseIf PlayedMinutesCLev < LevelLv(83) Then
            MyLevel = 82
            MaxBoostItemMerge = MaxItemMerge(83)

        ElseIf PlayedMinutesCLev < LevelLv(84) Then
            MyLevel = 83
            MaxBoostItemMerge = MaxItemMerge(84)

        ElseIf PlayedMinutesCLev < LevelLv(85) Then
            MyLevel = 84
            MaxBoostItemMerge = MaxItemMerge(85)

        ElseIf PlayedMinutesCLev < LevelLv(86) Then
            MyLevel = 85
            MaxBoostItemMerge = MaxItemMerge(86)

        ElseIf PlayedMinutesCLev < LevelLv(87) Then
            MyLevel = 86
            MaxBoostItemMerge = MaxItemMerge(87)

        ElseIf PlayedMinutesCLev < LevelLv(88) Then
            MyLevel = 87
            MaxBoostItemMerge = MaxItemMerge(88)

        ElseIf PlayedMinutesCLev < LevelLv(89) Then
            MyLevel = 88
            MaxBoostItemMerge = MaxItemMerge(89)

        ElseIf PlayedMinutesCLev < LevelLv(90) Then
            MyLevel = 89
            MaxBoostItemMerge = MaxItemMerge(90)
#End Region

#Region "LVL100TA5"
        ElseIf PlayedMinutesCLev < LevelLv(91) Then
            MyLevel = 90
            MaxBoostItemMerge = MaxItemMerge(91)

        ElseIf PlayedMinutesCLev < LevelLv(92) Then
            MyLevel = 91
            MaxBoostItemMerge = MaxItemMerge(92)

        ElseIf PlayedMinutesCLev < LevelLv(93) Then
            MyLevel = 92
            MaxBoostItemMerge = MaxItemMerge(93)

        ElseIf PlayedMinutesCLev < LevelLv(94) Then
            MyLevel = 93
            MaxBoostItemMerge = MaxItemMerge(94)

        ElseIf PlayedMinutesCLev < LevelLv(95) Then
            MyLevel = 94
            MaxBoostItemMerge = MaxItemMerge(95)

        ElseIf PlayedMinutesCLev < LevelLv(96) Then
            MyLevel = 95
            MaxBoostItemMerge = MaxItemMerge(96)

        ElseIf PlayedMinutesCLev < LevelLv(97) Then
            MyLevel = 96
            MaxBoostItemMerge = MaxItemMerge(97)

        ElseIf PlayedMinutesCLev < LevelLv(98) Then
            MyLevel = 97
            MaxBoostItemMerge = MaxItemMerge(98)

        ElseIf PlayedMinutesCLev < LevelLv(99) Then
            MyLevel = 98
            MaxBoostItemMerge = MaxItemMerge(99)

        ElseIf PlayedMinutesCLev < LevelLv(100) Then
            MyLevel = 99
            MaxBoostItemMerge = MaxItemMerge(100)

        ElseIf PlayedMinutesCLev >= LevelLv(100) Then
            ' Any hours from LevelLv(100) upward give level 100.
            MyLevel = 100
            ' Level 100 reuses MaxItemMerge(100), the same cap as level 99, since the tables stop
            ' at index 100.
            MaxBoostItemMerge = MaxItemMerge(100)

#End Region

        End If

        ' The label shows MyLevel as it stands after the chain.
        LevelLbl.Text = "Lvl. " & MyLevel 'for online reference
    End Sub
#End Region

#Region "Ranking System"
    ''' <summary>
    ''' Works out RankNumber, MyRank and RankPts from the whole hours counted out of MyRanking, and
    ''' shows the rank in RankLbl.
    ''' </summary>
    Sub RankingSystem()
        ' Whole hours, e.g. 150 minutes give 2. LoadRanks puts the plain rank names back into Rank.
        MyRankingCRank = MyRanking \ 60
        ' LoadRanks runs before Rank(0) is set, so "Newbie" is written after the load and not
        ' overwritten by it.
        LoadRanks()
        Rank(0) = "Newbie"
        ' The highest rank whose RankLv the hours reach; 0 (Newbie) below the first.
        RankNumber = 0
        ' The loop keeps the last n whose bound is reached, not the first. For example, with
        ' RankLv(1) = 5, RankLv(2) = 20 and 12 hours, RankNumber ends at 1; with 25 hours it ends
        ' at 2.
        For n As Integer = 1 To RankCount
            If MyRankingCRank >= RankLv(n) Then RankNumber = n
        Next
        MyRank = Rank(RankNumber)
        RankLbl.Text = MyRank
        ' When rank points are turned off, RankPts is forced to 0 whatever the rank.
        If RankPointsEnabled Then
            RankPts = RankPoints(RankNumber)
        Else
            RankPts = 0
        End If
    End Sub

    ''' <summary>
    ''' Once the hours since the previous login reach HoursAbsent, MyRanking goes down by
    ''' RankExpDownPH for each of those hours, never below 0.
    ''' </summary>
    Sub RankdownPenalty()
        ' Int rounds down, so 49.7 hours since LastLoginStr counts as 49. LastLoginStr is
        ' converted to a date here by late binding.
        Dim hours As Integer = Int(Now.Subtract(LastLoginStr).TotalHours)
        If hours >= HoursAbsent Then
            ' Every absent hour is charged, not just the ones past HoursAbsent. For example, 49
            ' hours at a RankExpDownPH of 3 gives 147, and a MyRanking of 100 drops to 0 rather
            ' than -47. Nothing here moves LastLoginStr, so a second call charges the same hours
            ' again.
            Rankdown = hours * RankExpDownPH
            MyRanking = Math.Max(MyRanking - Rankdown, 0)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Sets the day the daily spin counts from to today.
    ''' </summary>
    Sub SetBasicDate()
        myDate = DateTime.Now
        ' In a custom format the "/" is replaced by the current culture's date separator, so the
        ' text depends on the machine's settings.
        todaysSpin = myDate.ToString("MM/dd/yyyy")
    End Sub

    ''' <summary>
    ''' Closes the point item shop and shows it again, so the form is opened anew.
    ''' </summary>
    Sub restartITP()
        PointItemShop.Close()
        PointItemShop.Show()
    End Sub

    ''' <summary>
    ''' Places the main window so its bottom edge meets the top of StartPanel.
    ''' </summary>
    Sub MainMenuLocation()
        ' For example, with StartPanel at (100, 500) and a window height of 300, the window moves
        ' to (100, 200).
        Me.Location = New Point(StartPanel.Location.X, StartPanel.Location.Y - Me.Height)
    End Sub

End Class
