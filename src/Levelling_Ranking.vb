' Loads the Ranks and Levels tables from the item-shop database into 1-based arrays and records
' each row count. Each loader opens the shared connection, reads rows through the shared command
' and reader into consecutive slots from index 1, then closes the connection.
Imports System.Data.OleDb
Module Levelling_Ranking
    Public RankCount As Integer = 0
    Public LevelCount As Integer = 0

    Public Sub LoadRanks()
        Dim cnt As Integer = 0

        ' There is no Try block here, so an open or read error propagates to the caller.
        ConnectItemShop()

        CMD_SHOP = New OleDbCommand("select * from Ranks", STRCON_SHOP)
        DR_SHOP = CMD_SHOP.ExecuteReader
        While DR_SHOP.Read
            cnt = cnt + 1

            ' The nth row goes to index n, and slot 0 is never written.
            Rank(cnt) = DR_SHOP("RankID")
            RankLv(cnt) = DR_SHOP("RankScore")
            RankPoints(cnt) = DR_SHOP("RankPoints")
        End While
        RankCount = cnt

        CloseItemShopCon()
    End Sub
    Public Sub LoadLevels()

        Dim cnt As Integer = 0

        Try


            ConnectItemShop()
            CMD_SHOP = New OleDbCommand("select * from Levels", STRCON_SHOP)
            DR_SHOP = CMD_SHOP.ExecuteReader
            While DR_SHOP.Read
                cnt = cnt + 1
                LevelLv(cnt) = DR_SHOP("LevelScore")

                MaxItemMerge(cnt) = DR_SHOP("MaxItemMerge")
            End While
            ' Set only after every row is read; if reading throws, the previous count stays and
            ' the error is written to the monitor log.
            LevelCount = cnt

        Catch ex As Exception
            MonitorLog("LoadLevels: " & ex.Message)
        Finally
            CloseItemShopCon()
        End Try
    End Sub
End Module
