' Stand-in for System.Data.OleDb with the Jet 4.0 provider (Mono has no OleDb): the classes and
' members the program calls, handing the SQL unchanged to SQLite through Mono.Data.Sqlite.
' The database files are SQLite files built from src/Dbase/*.sql, whose column types give Jet's
' behaviour: BOOLEAN reads back as Boolean, DATETIME as DateTime, TEXT COLLATE NOCASE compares
' without case. Compiled in on non-Windows only (CalteLor.vbproj).
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private ReadOnly file As String
        Friend Db As Mono.Data.Sqlite.SqliteConnection

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Takes the file after "Data Source=" and maps a backslash or \\host\share path the way
        ''' MONO_IOMAP maps it: \\localhost\GameSaves\x becomes /localhost/GameSaves/x.
        ''' </summary>
        Public Sub New(connectionString As String)
            file = connectionString.Split({"Data Source="}, StringSplitOptions.None)(1).Split(";"c)(0).Replace("\", "/").Replace("//", "/")
        End Sub

        Public Sub Open()
            Db = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
            Db.Open()
        End Sub

        Public Sub Close()
            If Db IsNot Nothing Then Db.Close()
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Db Is Nothing, ConnectionState.Closed, Db.State)
            End Get
        End Property

        Public Sub Dispose()
            Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly sql As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            sql = cmdText
            Me.Connection = connection
        End Sub

        ''' <summary>
        ''' Runs the statement at once and reads all its rows, so an INSERT/UPDATE/DELETE is done and
        ''' committed here and no SQLite statement stays open: the code writes while its readers are
        ''' open and opens second connections to the same file, as Jet allows. Parameters bind by
        ''' position; their names are ignored, as with OleDb.
        ''' </summary>
        Public Function ExecuteReader() As OleDbDataReader
            Using cmd = SqliteCommand()
                Using rd = cmd.ExecuteReader()
                    Return New OleDbDataReader(rd)
                End Using
            End Using
        End Function

        ''' <summary>Runs the statement and returns the number of rows it changed.</summary>
        Public Function ExecuteNonQuery() As Integer
            Using cmd = SqliteCommand()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Private Function SqliteCommand() As Mono.Data.Sqlite.SqliteCommand
            Dim cmd As New Mono.Data.Sqlite.SqliteCommand(sql, Connection.Db)
            For Each p As OleDbParameter In Parameters
                cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = If(p.Value, DBNull.Value)})
            Next
            Return cmd
        End Function

        Public Sub Cancel()
        End Sub

        Public Sub Dispose()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.Value = value}
            Add(p)
            Return p
        End Function

        Public Overloads Function Add(name As String, type As OleDbType) As OleDbParameter
            Return AddWithValue(name, Nothing)
        End Function
    End Class

    Public Class OleDbParameter
        Public Property Value As Object
    End Class

    Public Enum OleDbType
        LongVarWChar = 203
    End Enum

    ''' <summary>
    ''' Holds all rows of the result. Fields are found by name without case, DATETIME text is parsed
    ''' in the current culture (the code writes Date.Now as text), and a field read with no current
    ''' row throws Jet's message.
    ''' </summary>
    Public Class OleDbDataReader
        Private ReadOnly cols As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly rows As New List(Of Object())
        Private row As Integer = -1
        Public ReadOnly Property IsClosed As Boolean

        Friend Sub New(rd As Mono.Data.Sqlite.SqliteDataReader)
            For i As Integer = 0 To rd.FieldCount - 1
                cols(rd.GetName(i)) = i
            Next
            While rd.Read()
                Dim r(rd.FieldCount - 1) As Object
                For i As Integer = 0 To rd.FieldCount - 1
                    If rd.IsDBNull(i) Then
                        r(i) = DBNull.Value
                    ElseIf rd.GetFieldType(i) Is GetType(DateTime) Then
                        r(i) = DateTime.Parse(rd.GetString(i))
                    Else
                        r(i) = rd.GetValue(i)
                    End If
                Next
                rows.Add(r)
            End While
        End Sub

        Public Function Read() As Boolean
            If row < rows.Count Then row += 1
            Return row < rows.Count
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                If row < 0 OrElse row >= rows.Count Then Throw New InvalidOperationException("No data exists for the row/column.")
                Return rows(row)(cols(name))
            End Get
        End Property

        Public Sub Close()
            _IsClosed = True
        End Sub
    End Class

End Namespace
