' Fills the form's two ListViews from two OleDb tables and sets up the form's layout when it
' loads. Each loader clears its list, calls a connect helper, and reads rows through the shared
' command and reader fields (CMD_SAV/DR_SAV or CMD_GEN/DR_GEN). Because those fields are shared,
' each query finishes and closes before the next one starts. After a list is filled, a second full
' query counts the table's rows for a total label. On load the form positions its panels, loads
' both lists, and copies stored folder paths and auto-save settings into controls.
Imports System.Data.OleDb
Partial Public Class GameList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one SGList row per SvGLocation record, ordered by IDNUMBER. The ID is the item text
    ''' and the subitems follow in a fixed order that must match the list's columns, so a new field
    ''' has to be inserted at the matching position.
    ''' </summary>
    Sub LoadSaveGameList()
        Dim goodcount As Integer = 0
        Try
            SGList.Items.Clear()
            ConnectSaveGames_SAV()
            CMD_SAV = New OleDb.OleDbCommand("select * from SvGLocation ORDER BY IDNUMBER ASC", STRCON_SAV)
            DR_SAV = CMD_SAV.ExecuteReader
            Do While DR_SAV.Read
                Dim LI1 As ListViewItem = SGList.Items.Add(DR_SAV.Item("IDNUMBER"))
                LI1.SubItems.Add(DR_SAV.Item("GameTitle"))
                LI1.SubItems.Add(DR_SAV.Item("GameApp"))
                LI1.SubItems.Add(DR_SAV.Item("Arguments"))
                LI1.SubItems.Add(DR_SAV.Item("GameDirectory"))
                ' Each switch column is shown as a check mark when True and as "x" otherwise, so
                ' the list holds display text rather than the Boolean.
                If DR_SAV.Item("SvFldrSwitch") = True Then
                    LI1.SubItems.Add("✔")
                Else
                    LI1.SubItems.Add("x")
                End If
                LI1.SubItems.Add(DR_SAV.Item("OriginalSavePath"))
                LI1.SubItems.Add(DR_SAV.Item("Folder"))
                If DR_SAV.Item("SvFldrSwitch2") = True Then
                    LI1.SubItems.Add("✔")
                Else
                    LI1.SubItems.Add("x")
                End If
                LI1.SubItems.Add(DR_SAV.Item("OriginalSavePath2"))
                LI1.SubItems.Add(DR_SAV.Item("Folder2"))
                If DR_SAV.Item("SvFldrSwitch3") = True Then
                    LI1.SubItems.Add("✔")
                Else
                    LI1.SubItems.Add("x")
                End If
                LI1.SubItems.Add(DR_SAV.Item("OriginalSavePath3"))
                LI1.SubItems.Add(DR_SAV.Item("Folder3"))
                If DR_SAV.Item("ActiveSaveFileSwitch") = True Then
                    LI1.SubItems.Add("✔")
                Else
                    LI1.SubItems.Add("x")
                End If
                ' Only the two active path columns are checked for DBNull and replaced with an
                ' empty string; the other text columns are added as read.
                If IsDBNull(DR_SAV.Item("ActiveSavePath")) = False Then
                    LI1.SubItems.Add(DR_SAV.Item("ActiveSavePath"))
                Else
                    LI1.SubItems.Add("")
                End If
                If DR_SAV.Item("ActiveRegSaveSwitch") = True Then
                    LI1.SubItems.Add("✔")
                Else
                    LI1.SubItems.Add("x")
                End If
                If IsDBNull(DR_SAV.Item("ActiveRegSavePath")) = False Then
                    LI1.SubItems.Add(DR_SAV.Item("ActiveRegSavePath"))
                Else
                    LI1.SubItems.Add("")
                End If
                LI1.SubItems.Add(DR_SAV.Item("GameCategory"))
                If DR_SAV.Item("RunCMDfirst") = True Then
                    LI1.SubItems.Add("✔")
                Else
                    LI1.SubItems.Add("x")
                End If
                If DR_SAV.Item("RunREGfirst") = True Then
                    LI1.SubItems.Add("✔")
                Else
                    LI1.SubItems.Add("x")
                End If
                If DR_SAV.Item("ShowOnGM") = True Then
                    LI1.SubItems.Add("✔")
                Else
                    LI1.SubItems.Add("x")
                End If

                LI1.SubItems.Add(DR_SAV.Item("GPUBoost"))
                LI1.SubItems.Add(DR_SAV.Item("CPUBoost"))
                goodcount = goodcount + 1
            Loop
            ConnectionClose_SAV()
        Catch ex As Exception
            MsgBox("Message: BB01 " & ex.Message)
        Finally
            ' The Finally call also closes the connection when a read throws partway through; on
            ' success the close helper runs both here and above.
            ConnectionClose_SAV()
        End Try
        ' These helpers run after this method's reader is done because they reuse the same shared
        ' command and reader fields. They run even when loading failed and a message was shown.
        GameCategoryLists()
        countaGames()
    End Sub
    ''' <summary>
    ''' Counts by reading every SvGLocation row again rather than counting SGList items. For
    ''' example, 12 rows give "Total Games: 12"; if the query fails, the label shows 0.
    ''' </summary>
    Sub countaGames()
        Dim goodcount As Integer = 0
        Try
            ConnectSaveGames_SAV()
            CMD_SAV = New OleDb.OleDbCommand("select * from SvGLocation", STRCON_SAV)
            DR_SAV = CMD_SAV.ExecuteReader
            Do While DR_SAV.Read
                goodcount = goodcount + 1
            Loop
            ConnectionClose_SAV()
        Catch ex As Exception
            MsgBox("case 01: " & ex.Message)
        Finally
            ConnectionClose_SAV()
        End Try
        ConnectionClose_SAV()
        TotalGames.Text = "Total Games: " & goodcount

    End Sub
    ''' <summary>
    ''' Fills GenList from GLinkLocation sorted by LinkName rather than by ID, with the ID as item
    ''' text followed by three subitems.
    ''' </summary>
    Sub LoadGeneralSaveGameList()
        Try
            GenList.Items.Clear()
            ConnectGeneral_GEN()
            CMD_GEN = New OleDb.OleDbCommand("select * from GLinkLocation ORDER BY LinkName ASC", STRCON_GEN)
            DR_GEN = CMD_GEN.ExecuteReader
            Do While DR_GEN.Read
                Dim LI1 As ListViewItem = GenList.Items.Add(DR_GEN.Item("IDNUMBER"))
                LI1.SubItems.Add(DR_GEN.Item("LinkName"))
                LI1.SubItems.Add(DR_GEN.Item("LinkFolder"))
                LI1.SubItems.Add(DR_GEN.Item("LocationPath"))
            Loop
            ConnectionClose_GEN()
        Catch ex As Exception
            MsgBox("Message: GenListLoad " & ex.Message)
        Finally
            ConnectionClose_GEN()
        End Try
        countGenGames()
    End Sub
    Sub countGenGames()
        ' This connect call sits outside the Try, so an exception raised while connecting is not
        ' handled by this method's Catch.
        ConnectGeneral_GEN()
        Dim goodcount As Integer = 0
        Try
            CMD_GEN = New OleDb.OleDbCommand("select * from GLinkLocation", STRCON_GEN)
            DR_GEN = CMD_GEN.ExecuteReader
            Do While DR_GEN.Read
                goodcount = goodcount + 1
            Loop
            ConnectionClose_GEN()
        Catch ex As Exception
            MsgBox("case 01: " & ex.Message)
        Finally
            ConnectionClose_GEN()
        End Try
        TotalGenLinks.Text = "Total Links: " & goodcount
    End Sub
    Private Sub GameList_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Width = 800
        Me.Height = 600
        GameSavePn.Width = Me.Width
        GameSavePn.Height = Me.Height
        ' The three type panels share one position, so they occupy the same area of the form.
        FolderTypePn.Location = New Point(268, 107)
        FileTypePn.Location = New Point(268, 107)
        RegistryPn.Location = New Point(268, 107)
        GameEnhancementPan.Location = RunBeforeGameStartsPan.Location
        GameSavePn.Width = 800
        GameSavePn.Height = Me.Height
        ' Leaves 150 pixels of the panel for other controls; at a height of 600 the list is 450
        ' pixels tall.
        SGList.Height = GameSavePn.Height - 150
        GenListPn.Location = GameSavePn.Location
        Me.StartPosition = FormStartPosition.CenterScreen
        ' The path and link fields become read-only only when ProtectPath is False.
        If ProtectPath = False Then
            OriginalSavePathTx2.ReadOnly = True
            OriginalSavePathTx3.ReadOnly = True
            SaveFolderTx2.ReadOnly = True
            SaveFolderTx3.ReadOnly = True
            ActiveSavePathTx.ReadOnly = True
            BatchFilePathTx.ReadOnly = True
            RegistryFilePathTx.ReadOnly = True
            LinkFolderTx.ReadOnly = True
            LocationPathTx.ReadOnly = True
            LinkNameTx.ReadOnly = True
            RegistryFilePathTx.ReadOnly = True
        End If
        AddtoListBtn.Width = 142
        AddtoListBtn.Height = 33
        UpdateBtn.Width = AddtoListBtn.Width
        UpdateBtn.Height = AddtoListBtn.Height
        ' UpdateBtn is given AddtoListBtn's size and location, so the two buttons occupy the same
        ' spot.
        UpdateBtn.Location = AddtoListBtn.Location
        LoadSaveGameList()
        LoadGeneralSaveGameList()
        GetRegDocTxb.Text = GetRegDoc
        GetAppDataTxb.Text = GetAppData
        GetLocalAppDataTxb.Text = GetLocalAppData
        GetUserSaveGamesTxb.Text = GetUserSaveGames
        GetLocalLowTxb.Text = GetLocalLow
        GetCommonDocumentsTxb.Text = GetCommonDocuments
        GetCommonAppDataTxb.Text = GetCommonAppData
        GetUserDesktopTxb.Text = GetUserDesktop
        AutoSaveChk.Checked = PBAutoSaveChk
        AutoSaveRegNum.Value = PBAutoSaveRegNum
        ' LoadSaveGameList has already called this once; the Contains check in GameCategoryLists
        ' keeps the second call from adding duplicates.
        GameCategoryLists()
        fillcatsearch()

        FolderTypePn.Enabled = False
        FileTypePn.Enabled = False
    End Sub
#Region "Guide"
    ''' <summary>
    ''' Adds each distinct GameCategory value once. For example, rows "RPG", "RPG" and "FPS" add two
    ''' items. Existing items are never cleared, so repeated calls only append categories not yet
    ''' present.
    ''' </summary>
    Sub GameCategoryLists()
        Try
            ConnectSaveGames_SAV()
            CMD_SAV = New OleDb.OleDbCommand("select * from SvGLocation", STRCON_SAV)
            DR_SAV = CMD_SAV.ExecuteReader
            Do While DR_SAV.Read
                If GameCategoryCbx.Items.Contains(DR_SAV.Item("GameCategory")) = False Then
                    GameCategoryCbx.Items.Add(DR_SAV.Item("GameCategory"))
                End If

            Loop
            ConnectionClose_SAV()
        Catch ex As Exception
            MsgBox("Message: GameCategoryLists " & ex.Message)
        Finally
            ConnectionClose_SAV()
        End Try
    End Sub

#End Region
    Private Sub SaveGameList_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        GUIsomelocations()
    End Sub
#Region "GUI Mainipulations"

    Sub GUIsomelocations()
        ScreensizeLbl.Text = "Window Size: " & Me.Size.Width & "x" & Me.Size.Height
        ' Keeps the size label 143 pixels from the right edge and 55 from the bottom; an 800x600
        ' window puts it at (657, 545).
        ScreensizeLbl.Location = New Point(Me.Size.Width - 143, Me.Size.Height - 55)
        ' GenList is sized from the window height. With a height of 600 and a label height of 20,
        ' the list is 400 pixels tall and the guide label sits at y = 600 - (20 + 95) = 485.
        GenList.Height = Me.Height - GenListGuideLbl.Height - 180
        GenListGuideLbl.Location = New Point(5, Me.Height - (GenListGuideLbl.Height + 95))

    End Sub

#End Region
End Class
