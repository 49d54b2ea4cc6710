' A stand-in for SQL Server (see Program.vb): the SQLite database file behind it, made from the
' schema, and the SQL Server types of its columns.

Imports System.Collections.Concurrent

Friend Module Database

    ' Per table (lower case): column name -> declared SQL Server type.
    Private ReadOnly columnTypes As New ConcurrentDictionary(Of String, Dictionary(Of String, String))
    ' Per translated statement: the declared type of each result column (Nothing for an expression).
    Private ReadOnly resultTypes As New ConcurrentDictionary(Of String, String())

    Public Function Open(file As String) As SqliteConnection
        Dim connection As New SqliteConnection("Data Source=" & file & ";Default Timeout=30")
        connection.Open()
        Using command As SqliteCommand = connection.CreateCommand()
            command.CommandText = "PRAGMA busy_timeout = 30000"
            command.ExecuteNonQuery()
        End Using
        Return connection
    End Function

    ' Makes the database file from the schema: batches split by GO lines, each statement translated.
    Public Sub Create(file As String, schema As String)
        Try
            Using connection As SqliteConnection = Open(file)
                Using command As SqliteCommand = connection.CreateCommand()
                    command.CommandText = "PRAGMA journal_mode = WAL"
                    command.ExecuteNonQuery()
                End Using
                Using transaction As SqliteTransaction = connection.BeginTransaction()
                    For Each batch As String In Regex.Split(schema, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                        For Each statement As List(Of Token) In TSql.SplitStatements(batch)
                            Using command As SqliteCommand = connection.CreateCommand()
                                command.Transaction = transaction
                                command.CommandText = TSql.Translate(statement, New String() {})
                                command.ExecuteNonQuery()
                            End Using
                        Next
                    Next
                    transaction.Commit()
                End Using
            End Using
        Catch
            SqliteConnection.ClearAllPools()
            IO.File.Delete(file)
            Throw
        End Try
    End Sub

    ' Forgets the types read so far (after a statement that changes the schema).
    Public Sub SchemaChanged()
        columnTypes.Clear()
        resultTypes.Clear()
    End Sub

    ' The declared type of each result column of an open reader; Nothing where the column is an
    ' expression rather than a table's column.
    Public Function ResultColumnTypes(connection As SqliteConnection, sql As String, reader As SqliteDataReader) As String()
        Return resultTypes.GetOrAdd(sql, New Func(Of String, String())(
            Function(key)
                Dim result(reader.FieldCount - 1) As String
                Dim schema As DataTable = reader.GetSchemaTable()
                For i As Integer = 0 To reader.FieldCount - 1
                    Dim table As String = TryCast(schema.Rows(i)("BaseTableName"), String)
                    Dim column As String = TryCast(schema.Rows(i)("BaseColumnName"), String)
                    If Not String.IsNullOrEmpty(table) AndAlso Not String.IsNullOrEmpty(column) Then
                        Dim types As Dictionary(Of String, String) = TableColumnTypes(connection, table)
                        types.TryGetValue(column, result(i))
                    End If
                Next
                Return result
            End Function))
    End Function

    Private Function TableColumnTypes(connection As SqliteConnection, table As String) As Dictionary(Of String, String)
        Return columnTypes.GetOrAdd(table.ToLowerInvariant(), New Func(Of String, Dictionary(Of String, String))(
            Function(key)
                Dim types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Dim createSql As String = ""
                Using command As SqliteCommand = connection.CreateCommand()
                    command.CommandText = "SELECT sql FROM sqlite_master WHERE type = 'table' AND name = $name COLLATE NOCASE"
                    command.Parameters.AddWithValue("$name", table)
                    createSql = If(TryCast(command.ExecuteScalar(), String), "")
                End Using
                Using command As SqliteCommand = connection.CreateCommand()
                    command.CommandText = "SELECT name, type FROM pragma_table_info($name)"
                    command.Parameters.AddWithValue("$name", table)
                    Using r As SqliteDataReader = command.ExecuteReader()
                        While r.Read()
                            Dim name As String = r.GetString(0)
                            Dim type As String = r.GetString(1)
                            ' An IDENTITY column keeps its SQL Server type in a comment after INTEGER.
                            Dim m As Match = Regex.Match(createSql, """" & Regex.Escape(name.Replace("""", """""")) & """\s+INTEGER\s*/\*(.*?)\*/", RegexOptions.IgnoreCase)
                            types(name) = If(m.Success, m.Groups(1).Value, type)
                        End While
                    End Using
                End Using
                Return types
            End Function))
    End Function

End Module
