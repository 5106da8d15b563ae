' Opens and closes Jet OLE DB connections to the Access files in the GSsrvDbPath folder, and keeps
' each connection, command and reader in shared module fields grouped by a suffix such as _ACCT or
' _GL. Each Connect routine checks that its file exists, builds a connection string from dbprov,
' the file path, dbstr and dbp, and opens it into that suffix's connection. A caller then sets the
' matching CMD_ and DR_ fields and finishes with the matching Close routine. Because the fields
' are shared, two callers using one suffix at the same time would overwrite each other's
' connection or reader. A missing file or a failed open shows a message and calls
' Application.Exit, except in the time-database routines, which only show a message.
Imports System.Data.OleDb
Module db
    ''' <summary>
    ''' One shared reader per database. The Close routines close these first, so a reader that was
    ''' never assigned makes the Close throw before the connection is closed.
    ''' </summary>
    Public DR, DR_ACCT, DR_OL, DR_SET, DR_SAV, DR_SAVDB, DR_GEN, DR_GL, DR_LC, DR_SHOP, DR_CleintServer As OleDbDataReader
    Public dbprov As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
    ''' <summary>
    ''' This ends with an opening quote, and every Connect routine appends dbp and a closing quote,
    ''' so the string becomes "...Data Source=&lt;folder&gt;\dbase.mdb;Persist Security
    ''' Info=True;Jet OLEDB:Database Password='&lt;dbp&gt;'".
    ''' </summary>
    Public dbstr As String = "Persist Security Info=True;Jet OLEDB:Database Password='"
    Public dbfile As String = Nothing

    ''' <summary>
    ''' Each Connect routine replaces these initial instances with a new OleDbConnection built for
    ''' its file.
    ''' </summary>
    Public STRCON As New OleDbConnection
    Public CMD As New OleDbCommand
    Public STRCON_ACCT As New OleDbConnection
    Public CMD_ACCT As New OleDbCommand
    Public STRCON_OL As New OleDbConnection
    Public CMD_OL As New OleDbCommand
    Public STRCON_SET As New OleDbConnection
    Public CMD_SET As New OleDbCommand
    Public STRCON_SAV As New OleDbConnection
    Public CMD_SAV As New OleDbCommand
    Public STRCON_SAVDB As New OleDbConnection
    Public CMD_SAVDB As New OleDbCommand
    Public STRCON_GEN As New OleDbConnection
    Public CMD_GEN As New OleDbCommand
    Public STRCON_GL As New OleDbConnection
    Public CMD_GL As New OleDbCommand
    Public STRCON_LC As New OleDbConnection
    Public CMD_LC As New OleDbCommand
    Public STRCON_SHOP As New OleDbConnection
    Public CMD_SHOP As New OleDbCommand
    Public STRCON_CleintServer As New OleDbConnection
    Public CMD_CleintServer As New OleDbCommand
    'DATABASE
    Sub dbasepathmissing(ByVal subcon As String)
        ' Application.Exit returns to its caller, so the Connect routine that called this carries
        ' on with its connection unopened. CheckDateNow checks the connection state for this
        ' reason.
        MsgBox(subcon & vbCrLf & "Either your dbase path is not set or" & vbCrLf & "database is missing in the set folder.")
        Application.Exit()
    End Sub
    Sub erm(ByVal ex As Exception)
        ' Reached when Open throws, for example when the file exists but cannot be opened with the
        ' built connection string.
        MsgBox("Could not connect to the dbase!" & vbCrLf & ex.Message & vbCrLf & _
               "Application will exit...")
        Application.Exit()
    End Sub
    Public Sub Connectdbase()

        Try
            If My.Computer.FileSystem.FileExists(GSsrvDbPath & "\dbase.mdb") Then
                STRCON = New OleDbConnection(dbprov & GSsrvDbPath & "\dbase.mdb;" & _
                           dbstr & dbp & "'")
                STRCON.Open()

            Else
                dbasepathmissing("Connectdbase")

            End If
        Catch ex As Exception
            erm(ex)

        End Try

    End Sub
    Public Sub ConnectionClose()
        Try
            ' Runs in order: reader, connection, the command's connection, then dispose. The first
            ' step that throws ends the sequence silently, so the later steps are skipped.
            DR.Close()
            STRCON.Close()
            CMD.Connection.Close()
            CMD.Dispose()
            STRCON.Dispose()

        Catch ex As Exception
        End Try

    End Sub
    'ACCOUNTS
    Public Sub ConnectAccounts()

        Try
            ' The other Connect routines follow the same pattern as Connectdbase and differ only
            ' in file name, target field and the label passed to dbasepathmissing.
            If My.Computer.FileSystem.FileExists(GSsrvDbPath & "\Accounts.mdb") Then
                STRCON_ACCT = New OleDbConnection(dbprov & GSsrvDbPath & "\Accounts.mdb;" & _
                                                  dbstr & dbp & "'")
                STRCON_ACCT.Open()

            Else
                dbasepathmissing("ConnectAccounts")

            End If
        Catch ex As Exception
            erm(ex)

        End Try

    End Sub
    Sub ConnectAccountsClose()
        Try
            DR_ACCT.Close()
            STRCON_ACCT.Close()
        Catch ex As Exception
        End Try

    End Sub
    'CHECKONLINE
    Public Sub Connectcheckonline(ByVal userdb As String)

        Try
            If My.Computer.FileSystem.FileExists(GSsrvDbPath & "\online.mdb") Then
                STRCON_OL = New OleDbConnection(dbprov & GSsrvDbPath & "\online.mdb;" & _
                                                dbstr & dbp & "'")
                STRCON_OL.Open()

            Else
                ' The userdb argument only prefixes the label in the error message, for example
                ' "ann:Connectcheckonline".
                dbasepathmissing(userdb & ":" & "Connectcheckonline")

            End If
        Catch ex As Exception
            erm(ex)

        End Try

    End Sub
    Sub ConnectcheckonlineClose()
        Try
            DR_OL.Close()
            STRCON_OL.Close()
        Catch ex As Exception
            ' Unlike ConnectionClose and ConnectAccountsClose, this one shows the error instead of
            ' swallowing it.
            MsgBox(ex.Message)
        End Try


    End Sub
    'SETTING
    Public Sub Connectsetting_SET()

        Try
            If My.Computer.FileSystem.FileExists(GSsrvDbPath & "\settings.mdb") Then
                STRCON_SET = New OleDbConnection(dbprov & GSsrvDbPath & "\settings.mdb;" & _
                                                 dbstr & dbp & "'")
                STRCON_SET.Open()

            Else
                dbasepathmissing("Connectsetting_SET")

            End If
        Catch ex As Exception
            erm(ex)

        End Try

    End Sub
    Public Sub ConnectionClose_SET()
        Try
            DR_SET.Close()
            STRCON_SET.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    'SAVEGAMES
    Public Sub ConnectSaveGames_SAV()

        Try
            If My.Computer.FileSystem.FileExists(GSsrvDbPath & "\SaveGames.mdb") Then
                STRCON_SAV = New OleDbConnection(dbprov & GSsrvDbPath & "\SaveGames.mdb;" & _
                                                 dbstr & dbp & "'")
                STRCON_SAV.Open()
            Else
                dbasepathmissing("ConnectSaveGames_SAV")

            End If
        Catch ex As Exception
            erm(ex)

        End Try

    End Sub
    Sub ConnectionClose_SAV()
        Try
            DR_SAV.Close()
            STRCON_SAV.Close()
            ' The connection is closed twice, once directly and once through CMD_SAV, before both
            ' objects are disposed. This means CMD_SAV must have been given a connection, or the
            ' chain stops here.
            CMD_SAV.Connection.Close()
            CMD_SAV.Dispose()
            STRCON_SAV.Dispose()
        Catch ex As Exception
        End Try

    End Sub
    'SAVEGAMESDB
    Public Sub ConnectSAVDBeGames_SAVDB()

        Try
            If My.Computer.FileSystem.FileExists(GSsrvDbPath & "\SaveGamesdb.mdb") Then
                STRCON_SAVDB = New OleDbConnection(dbprov & GSsrvDbPath & "\SaveGamesdb.mdb;" & _
                                                 dbstr & dbp & "'")

                STRCON_SAVDB.Open()
            Else
                dbasepathmissing("ConnectSAVDBeGames_SAVDB")

            End If
        Catch ex As Exception
            erm(ex)

        End Try

    End Sub
    Sub ConnectionClose_SAVDB()
        Try
            DR_SAVDB.Close()
            STRCON_SAVDB.Close()
            CMD_SAVDB.Connection.Close()
            CMD_SAVDB.Dispose()
            STRCON_SAVDB.Dispose()
        Catch ex As Exception
        End Try

    End Sub
    Public Sub ConnectGeneral_GEN()

        Try
            If My.Computer.FileSystem.FileExists(GSsrvDbPath & "\General.mdb") Then
                STRCON_GEN = New OleDbConnection(dbprov & GSsrvDbPath & "\General.mdb;" & _
                                                 dbstr & dbp & "'")
                STRCON_GEN.Open()
            Else
                dbasepathmissing("ConnectGeneral_GEN")

            End If
        Catch ex As Exception
            erm(ex)

        End Try

    End Sub
    Public Sub ConnectionClose_GEN()

        Try
            DR_GEN.Close()
            STRCON_GEN.Close()
        Catch ex As Exception
        End Try

    End Sub
    'GAMELIST
    Public Sub Connectgamelist()

        Try
            If My.Computer.FileSystem.FileExists(GSsrvDbPath & "\gamelist.mdb") Then
                STRCON_GL = New OleDbConnection(dbprov & GSsrvDbPath & "\gamelist.mdb;" & _
                                                      dbstr & dbp & "'")
                STRCON_GL.Open()
            Else
                dbasepathmissing("Connectgamelist")

            End If
        Catch ex As Exception
            erm(ex)

        End Try

    End Sub
    Public Sub ConnectgamelistClose_GL()
        Try
            DR_GL.Close()
            STRCON_GL.Close()
        Catch ex As Exception
        End Try

    End Sub
    'ACTIVATION CODES
    Public Sub ConnectAcct_LC()

        Try
            ' Activation.code and Serial.code are opened as Jet databases despite their
            ' extensions. All three _LC routines write to the same STRCON_LC field, so only the
            ' last one opened is reachable, and ConnectionClose_LC closes that one.
            If My.Computer.FileSystem.FileExists(GSsrvDbPath & "\Activation.code") Then
                STRCON_LC = New OleDbConnection(dbprov & GSsrvDbPath & "\Activation.code;" & _
                                                dbstr & dbp & "'")
                STRCON_LC.Open()

            Else
                dbasepathmissing("ConnectAcct_LC")

            End If

        Catch ex As Exception
            erm(ex)

        End Try
    End Sub
    'SERIAL CHECK
    Public Sub ConnectSerial_LC()

        Try
            If My.Computer.FileSystem.FileExists(GSsrvDbPath & "\Serial.code") Then
                STRCON_LC = New OleDbConnection(dbprov & GSsrvDbPath & "\Serial.code;" & _
                                                 dbstr & dbp & "'")
                STRCON_LC.Open()
            Else
                dbasepathmissing("ConnectSerial_LC")

            End If

        Catch ex As Exception
            erm(ex)

        End Try

    End Sub
    'Checklicense
    Public Sub CheckLicense_LC(ByVal LicenseUpdatePath As String)
        Try
            If My.Computer.FileSystem.FileExists(LicenseUpdatePath) Then
                ' The caller passes a full file path instead of a name under GSsrvDbPath, so only
                ' ";" is appended before the password part.
                STRCON_LC = New OleDbConnection(dbprov & LicenseUpdatePath & ";" & _
                                                 dbstr & dbp & "'")
                STRCON_LC.Open()
            Else
                dbasepathmissing("CheckLicense_LC")

            End If
        Catch ex As Exception
            erm(ex)

        End Try
    End Sub
    Public Sub ConnectionClose_LC()

        Try
            DR_LC.Close()
            STRCON_LC.Close()
        Catch ex As Exception
        End Try

    End Sub
    Public Sub ConnectItemShop()

        Try
            If My.Computer.FileSystem.FileExists(GSsrvDbPath & "\ItemShop.mdb") Then
                STRCON_SHOP = New OleDbConnection(dbprov & GSsrvDbPath & "\ItemShop.mdb;" & _
                                                      dbstr & dbp & "'")
                STRCON_SHOP.Open()
            Else
                dbasepathmissing("ConnectItemShop")

            End If

        Catch ex As Exception
            erm(ex)

        End Try

    End Sub
    Public Sub CloseItemShopCon()
        Try
            DR_SHOP.Close()
            STRCON_SHOP.Close()
        Catch ex As Exception

        End Try

    End Sub
    'SYNCTIMER
    Public Sub ConnectClientServer()
        ' This local Boolean hides the module's erm routine inside this method. While it is False,
        ' a missing per-user file is copied from the template and the open is retried, instead of
        ' reporting the path as missing.
        Dim erm As Boolean = False
        ' CreateDirectory raises no error when the folder already exists, so running it when Time
        ' is already a folder changes nothing.
        If My.Computer.FileSystem.FileExists(GSsrvDbPath & "\Time") = False Then
            My.Computer.FileSystem.CreateDirectory(GSsrvDbPath & "\Time")

        End If
againNoDB:

        Try
            ' The per-user file name comes from the label text. A user shown as "ann" maps to
            ' <GSsrvDbPath>\Time\ann_.dbf.
            If My.Computer.FileSystem.FileExists(GSsrvDbPath & "\Time\" & CalteLor.nameLbl.Text & "_.dbf") Then
                STRCON_CleintServer = New OleDbConnection(dbprov & GSsrvDbPath & "\Time\" & CalteLor.nameLbl.Text & "_.dbf;" & _
                                                 dbstr & dbp & "'")
                STRCON_CleintServer.Open()
            Else
                If erm = False Then
                    ' The template time.dbf is copied, the thread sleeps one second, and the open
                    ' is tried again through the label. If the copy throws, for example because
                    ' the template is absent, the Catch below shows the message and the method
                    ' returns without a connection.
                    My.Computer.FileSystem.CopyFile(GSsrvDbPath & "\time.dbf", GSsrvDbPath & "\Time\" & CalteLor.nameLbl.Text & "_.dbf")
                    System.Threading.Thread.Sleep(1000)
                    GoTo againNoDB
                Else
                    dbasepathmissing("ConnectClientServer")

                End If
            End If
        Catch ex As Exception
            ' Unlike the other Connect routines, a failure here does not exit the application, so
            ' callers continue with STRCON_CleintServer unopened.
            MsgBox("Connecting to time dbase connection: " & ex.Message)
        End Try

    End Sub
    Public Sub ConnectClientServerClose()
        Try
            DR_CleintServer.Close()
            STRCON_CleintServer.Close()
        Catch ex As Exception
            MsgBox("Closing dbase time connection code 07: " & ex.Message)
        End Try

    End Sub
    Public Sub checkStoredCleintServer()
        Try
            Call ConnectClientServer()
            ' The Finally always calls ConnectClientServerClose, so the reader and connection are
            ' closed whether the query succeeds or fails.
            CMD_CleintServer = New OleDbCommand("SELECT * FROM timerlogs WHERE ID=" & 1 & "", STRCON_CleintServer)
            DR_CleintServer = CMD_CleintServer.ExecuteReader()
            DR_CleintServer.Read()
        Catch ex As Exception
            MsgBox("C O D E : 01" & vbCrLf & ex.Message)
        Finally
            Call ConnectClientServerClose()
        End Try

    End Sub
    Public Sub updateStoredCleintServer()
        Try
            Call ConnectClientServer()
            ' There is no WHERE clause, so every row of timerlogs gets STOREDTIME 0. The Boolean
            ' False is concatenated as the text False, which Jet SQL accepts as a Boolean literal.
            CMD_CleintServer = New OleDbCommand("UPDATE timerlogs SET STOREDTIME=0," & _
                                               "ACTIVE=" & False & "", STRCON_CleintServer)
            ' ExecuteReader runs the UPDATE and returns a reader with no rows. The reader is
            ' stored only so the Close routine has something to close.
            DR_CleintServer = CMD_CleintServer.ExecuteReader()
        Catch ex As Exception
            MsgBox("C O D E : 02" & vbCrLf & ex.Message)
        Finally
            Call ConnectClientServerClose()
        End Try

    End Sub
    ''' <summary>
    ''' Reads the user's DailySpin value from Accounts into lastSpinDate and compares it with
    ''' todaysSpin to decide whether the spin button is shown.
    ''' </summary>
    Public Sub CheckDateNow()
        Call ConnectAccounts()
        ' ConnectAccounts does not stop this method when it fails, because Application.Exit
        ' returns, so the state check prevents building a command on a closed connection.
        If STRCON_ACCT.State <> System.Data.ConnectionState.Open Then Exit Sub

        CMD_ACCT = New OleDbCommand("SELECT * FROM ACCOUNTS WHERE USER_NAME=?", STRCON_ACCT)
        ' OleDb binds ? placeholders by position, so the "@USER_NAME" name is only a label. What
        ' matters is that this is the first and only parameter.
        CMD_ACCT.Parameters.AddWithValue("@USER_NAME", CalteLor.nameLbl.Text)
        DR_ACCT = CMD_ACCT.ExecuteReader()
        If DR_ACCT.Read Then
            ' When no row matches or the column is null, lastSpinDate keeps whatever value it held
            ' before this call.
            If Not IsDBNull(DR_ACCT.Item("DailySpin")) Then
                lastSpinDate = DR_ACCT.Item("DailySpin")
            End If
        End If
        ' The connection is closed before the UI change, so the button update does not depend on
        ' the database.
        Call ConnectAccountsClose()

        ' For example, if lastSpinDate holds yesterday's value and todaysSpin holds today's, they
        ' differ and the button is shown. If they are equal, the button's visibility is left as it
        ' was, not hidden.
        If lastSpinDate <> todaysSpin Then

            DailySpin.btnSpin.Visible = True
        End If
    End Sub
End Module
