' A stand-in for SQL Server (see Program.vb): one client connection, on its own thread, with its own
' SQLite connection. It answers PRELOGIN, LOGIN7, SQL batches, RPC calls of sp_executesql,
' transaction requests and attentions.

Friend Class TdsSession

    Private Const PacketReply As Integer = &H4
    Private Const TokenDone As Integer = &HFD
    Private Const TokenDoneProc As Integer = &HFE
    Private Const TokenDoneInProc As Integer = &HFF
    Private Const DoneMore As Integer = &H1
    Private Const DoneError As Integer = &H2
    Private Const DoneCount As Integer = &H10
    Private Const DoneAttention As Integer = &H20

    Private Shared lastTransactionId As Long

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly dbFile As String
    Private ReadOnly writer As New TdsWriter()
    Private connection As SqliteConnection
    Private transaction As SqliteTransaction
    Private transactionId As Long
    Private packetSize As Integer = 4096
    Private formatOnly As Boolean

    Public Sub New(client As TcpClient, dbFile As String)
        Me.client = client
        Me.stream = client.GetStream()
        Me.dbFile = dbFile
    End Sub

    Public Sub Run()
        Try
            connection = Database.Open(dbFile)
            Do
                Dim type As Integer
                Dim status As Integer
                Dim message As Byte() = ReadMessage(type, status)
                If message Is Nothing Then Exit Do
                ' RESETCONNECTION: a pooled connection taken again starts without a transaction.
                If (status And &H18) <> 0 Then EndTransaction(False)
                Select Case type
                    Case &H12 : Prelogin()
                    Case &H10 : Login(New TdsReader(message))
                    Case &H1 : SqlBatch(New TdsReader(message))
                    Case &H3 : Rpc(New TdsReader(message))
                    Case &HE : TransactionRequest(New TdsReader(message))
                    Case &H6
                        writer.Done(TokenDone, DoneAttention, 0, 0)
                        Send()
                    Case Else
                        Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Finally
            Try
                EndTransaction(False)
                connection?.Dispose()
            Catch ex As Exception
            End Try
            client.Close()
        End Try
    End Sub

    ' One message of the client (the payloads of its packets up to end of message); Nothing at the end
    ' of the connection.
    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim body As New MemoryStream()
        Dim first As Boolean = True
        Do
            Dim header(7) As Byte
            If Not ReadFully(header) Then Return Nothing
            If first Then
                type = header(0)
                status = header(1)
                first = False
            End If
            Dim length As Integer = header(2) * 256 + header(3)
            Dim payload(length - 9) As Byte
            If Not ReadFully(payload) Then Return Nothing
            body.Write(payload, 0, payload.Length)
            If (header(1) And 1) <> 0 Then Exit Do
        Loop
        Return body.ToArray()
    End Function

    Private Function ReadFully(buffer As Byte()) As Boolean
        Dim offset As Integer = 0
        While offset < buffer.Length
            Dim n As Integer = stream.Read(buffer, offset, buffer.Length - offset)
            If n = 0 Then Return False
            offset += n
        End While
        Return True
    End Function

    Private Sub Send()
        writer.Send(stream, PacketReply, packetSize)
    End Sub

    ' PRELOGIN answer: version, no encryption, no instance, no MARS.
    Private Sub Prelogin()
        Dim options As Byte(,) = {{0, 6}, {1, 1}, {2, 1}, {3, 0}, {4, 1}}
        Dim offset As Integer = 5 * 5 + 1
        For i As Integer = 0 To 4
            writer.WriteByte(options(i, 0))
            writer.WriteByte(offset >> 8) : writer.WriteByte(offset)
            writer.WriteByte(0) : writer.WriteByte(options(i, 1))
            offset += options(i, 1)
        Next
        writer.WriteByte(&HFF)
        writer.WriteBytes(New Byte() {11, 0, 8, 52, 0, 0})   ' version 11.0.2100
        writer.WriteByte(2)                                  ' ENCRYPT_NOT_SUP
        writer.WriteByte(0)                                  ' INSTOPT
        writer.WriteByte(0)                                  ' MARS off
        Send()
    End Sub

    ''' <summary>
    ''' Any login is accepted: the user name and password in the LOGIN7 message are never read,
    ''' unlike SQL Server, which refuses a login it cannot authenticate.
    ''' </summary>
    Private Sub Login(r As TdsReader)
        r.Position = 8
        Dim requested As Integer = r.ReadInt()
        r.Position = 68
        Dim dbOffset As Integer = r.ReadUShort()
        Dim dbLength As Integer = r.ReadUShort()
        r.Position = dbOffset
        Dim databaseName As String = r.ReadUnicode(dbLength)
        ' An empty name gives "Brirobex", and whatever name is given, the same SQLite file is
        ' used, where SQL Server would open that database or refuse the login.
        If databaseName = "" Then databaseName = "Brirobex"
        Dim newSize As Integer = If(requested >= 512 AndAlso requested <= 32767, requested, 4096)

        writer.EnvChange(1, databaseName, "master")
        writer.EnvChange(7, TdsWriter.Collation, New Byte() {})
        writer.LoginAck()
        writer.EnvChange(4, newSize.ToString(CultureInfo.InvariantCulture), packetSize.ToString(CultureInfo.InvariantCulture))
        writer.Done(TokenDone, 0, 0, 0)
        Send()
        packetSize = newSize
    End Sub

    Private Sub SqlBatch(r As TdsReader)
        r.SkipAllHeaders()
        Dim text As String = r.ReadUnicode(r.Remaining \ 2)
        Execute(text, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), False)
    End Sub

    ' RPC: only sp_executesql (procedure 10), as SqlCommand sends a statement with parameters.
    Private Sub Rpc(r As TdsReader)
        r.SkipAllHeaders()
        Dim nameLength As Integer = r.ReadUShort()
        Dim procedure As String
        If nameLength = &HFFFF Then
            Dim id As Integer = r.ReadUShort()
            procedure = If(id = 10, "sp_executesql", "procedure " & id)
        Else
            procedure = r.ReadUnicode(nameLength)
        End If
        r.ReadUShort()  ' option flags

        Dim values As New List(Of Object)
        Dim names As New List(Of String)
        Try
            While r.Remaining > 0
                Dim name As String = r.ReadBVarChar()
                ' The status flags are skipped, so an output parameter is bound like an input and
                ' its value is never sent back, unlike SQL Server.
                r.ReadByte()  ' status flags
                names.Add(name)
                values.Add(ParameterValues.Read(r))
            End While
        Catch ex As NotSupportedException
            Fail(ex.Message, 0, True)
            Return
        End Try

        If Not procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
            Fail("Could not find stored procedure '" & procedure & "'.", 2812, True)
            Return
        End If
        Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        ' The values start at index 2, after the statement and the parameter declarations. The
        ' declared types are not applied, so each value is bound as the client sent it, where SQL
        ' Server converts it to the declared type.
        For i As Integer = 2 To values.Count - 1
            parameters(names(i)) = values(i)
        Next
        Execute(CStr(values(0)), parameters, True)
    End Sub

    Private Sub Fail(message As String, number As Integer, rpc As Boolean)
        writer.Error(number, 16, message)
        If rpc Then writer.ReturnStatus(-6)
        writer.Done(If(rpc, TokenDoneProc, TokenDone), DoneError, 0, 0)
        Send()
    End Sub

    ' Runs the statements of a batch one after the other: each SELECT answers with its columns, rows
    ' and row count, each other statement with the rows it touched. The first error ends the batch.
    Private Sub Execute(sql As String, parameters As Dictionary(Of String, Object), rpc As Boolean)
        Dim doneToken As Integer = If(rpc, TokenDoneInProc, TokenDone)
        Dim statements As List(Of List(Of Token))
        Try
            statements = TSql.SplitStatements(sql)
        Catch ex As SqlError
            Fail(ex.Message, ex.Number, rpc)
            Return
        End Try

        ' SQL Server runs on to the next statement after most statement-level errors.
        For k As Integer = 0 To statements.Count - 1
            Dim more As Boolean = rpc OrElse k < statements.Count - 1
            Try
                RunStatement(statements(k), parameters, doneToken, If(more, DoneMore, 0))
            Catch ex As SqlError
                Fail(ex.Message, ex.Number, rpc)
                Return
            Catch ex As SqliteException
                Fail(SqliteMessage(ex), ErrorNumber(ex), rpc)
                Return
            Catch ex As ConversionError
                Fail(ex.Message, 245, rpc)
                Return
            Catch ex As InvalidOperationException
                Fail(ex.Message, 137, rpc)
                Return
            End Try
        Next

        If rpc Then
            writer.ReturnStatus(0)
            writer.Done(TokenDoneProc, 0, 0, 0)
        ElseIf statements.Count = 0 Then
            writer.Done(TokenDone, 0, 0, 0)
        End If
        Send()
    End Sub

    ' SQLite's own words, without the wrapper's "SQLite Error 1: '...'.".
    Private Shared Function SqliteMessage(ex As SqliteException) As String
        Dim m As Match = Regex.Match(ex.Message, "^SQLite Error \d+: '(.*)'\.$", RegexOptions.Singleline)
        Return If(m.Success, m.Groups(1).Value, ex.Message)
    End Function

    ' SQL Server's number for what SQLite reported.
    Private Shared Function ErrorNumber(ex As SqliteException) As Integer
        Dim m As String = ex.Message
        If m.Contains("no such table") Then Return 208
        If m.Contains("no such column") Then Return 207
        If m.Contains("UNIQUE constraint failed") Then Return 2627
        If m.Contains("NOT NULL constraint failed") Then Return 515
        If m.Contains("syntax error") Then Return 102
        ' Any other SQLite error goes out as 50000, and the message keeps SQLite's wording.
        Return 50000
    End Function

    Private Sub RunStatement(tokens As List(Of Token), parameters As Dictionary(Of String, Object), doneToken As Integer, more As Integer)
        Dim verb As String = TSql.Verb(tokens)
        Select Case verb
            ' USE and every SET other than FMTONLY change nothing, so USE does not switch the
            ' database as it does in SQL Server.
            Case "SET", "USE"
                ' SET FMTONLY ON: SELECTs answer with their columns only, other statements do nothing.
                Dim words As List(Of Token) = tokens.Where(Function(x) x.Significant).ToList()
                If words.Count >= 3 AndAlso words(1).IsWord("FMTONLY") Then formatOnly = words(2).IsWord("ON")
                writer.Done(doneToken, more, 0, 0)
                Return
            Case "BEGIN", "COMMIT", "ROLLBACK"
                ' A BEGIN inside a transaction does not nest, and the first COMMIT or ROLLBACK
                ' ends it all, whereas SQL Server counts nested BEGINs and commits only at the
                ' outermost COMMIT.
                If verb = "BEGIN" Then BeginTransaction() Else EndTransaction(verb = "COMMIT")
                writer.Done(doneToken, more, 0, 0)
                Return
        End Select

        If formatOnly AndAlso verb <> "SELECT" Then
            writer.Done(doneToken, more, 0, 0)
            Return
        End If
        Dim sql As String = TSql.Translate(tokens, parameters.Keys)
        Dim rows As New List(Of Object())
        Dim columns As New List(Of ColumnInfo)
        Dim affected As Integer
        Using command As SqliteCommand = connection.CreateCommand()
            command.CommandText = sql
            command.Transaction = transaction
            For Each p As KeyValuePair(Of String, Object) In parameters
                command.Parameters.AddWithValue(p.Key, If(p.Value, DBNull.Value))
            Next
            Using reader As SqliteDataReader = command.ExecuteReader()
                If reader.FieldCount > 0 Then
                    Dim declared As String() = Database.ResultColumnTypes(connection, sql, reader)
                    While reader.Read()
                        Dim values(reader.FieldCount - 1) As Object
                        reader.GetValues(values)
                        rows.Add(values)
                    End While
                    For i As Integer = 0 To reader.FieldCount - 1
                        Dim column As ColumnInfo = ColumnInfo.FromDeclared(reader.GetName(i), declared(i))
                        If column Is Nothing Then column = ColumnInfo.FromValues(reader.GetName(i), rows, i)
                        columns.Add(column)
                    Next
                End If
                affected = reader.RecordsAffected
            End Using
        End Using
        If verb = "CREATE" OrElse verb = "DROP" OrElse verb = "ALTER" Then Database.SchemaChanged()

        If formatOnly Then rows.Clear()
        If columns.Count > 0 Then
            ' Texts longer than a column's declared length go as (max).
            For i As Integer = 0 To columns.Count - 1
                Dim c As ColumnInfo = columns(i)
                If c.Kind = ColumnKind.Text AndAlso c.Size > 0 Then
                    Dim index As Integer = i
                    If rows.Any(Function(row) TypeOf row(index) Is String AndAlso CStr(row(index)).Length > c.Size) Then c.Size = -1
                End If
            Next
            Dim reply As New TdsWriter()
            reply.ColMetadata(columns)
            For Each row As Object() In rows
                reply.Row(columns, row)
            Next
            ' Written aside first: a value that does not convert fails the statement before anything is sent.
            writer.Append(reply)
            writer.Done(doneToken, more Or DoneCount, &HC1, rows.Count)
        ElseIf affected >= 0 Then
            Dim curCmd As Integer = If(verb = "INSERT", &HC3, If(verb = "DELETE", &HC4, If(verb = "UPDATE", &HC5, 0)))
            writer.Done(doneToken, more Or DoneCount, curCmd, affected)
        Else
            writer.Done(doneToken, more, 0, 0)
        End If
    End Sub

    Private Sub BeginTransaction()
        If transaction Is Nothing Then transaction = connection.BeginTransaction()
        transactionId = Interlocked.Increment(lastTransactionId)
    End Sub

    Private Sub EndTransaction(commit As Boolean)
        If transaction Is Nothing Then Return
        If commit Then transaction.Commit() Else transaction.Rollback()
        transaction.Dispose()
        transaction = Nothing
    End Sub

    ' Transaction manager request: begin (5), commit (7) or roll back (8) the connection's transaction,
    ' answered with the ENVCHANGE the client keeps the transaction by.
    Private Sub TransactionRequest(r As TdsReader)
        r.SkipAllHeaders()
        Dim request As Integer = r.ReadUShort()
        Try
            Select Case request
                Case 5
                    ' The isolation level and name in the request are not read, and SQLite's
                    ' transaction is used as it is, where SQL Server applies the requested level.
                    BeginTransaction()
                    writer.EnvChange(8, BitConverter.GetBytes(transactionId), New Byte() {})
                Case 7, 8
                    r.ReadBVarChar()
                    Dim beginAgain As Boolean = r.Remaining > 0 AndAlso (r.ReadByte() And 1) <> 0
                    Dim oldId As Byte() = BitConverter.GetBytes(transactionId)
                    EndTransaction(request = 7)
                    writer.EnvChange(If(request = 7, 9, 10), New Byte() {}, oldId)
                    If beginAgain Then
                        BeginTransaction()
                        writer.EnvChange(8, BitConverter.GetBytes(transactionId), New Byte() {})
                    End If
                Case Else
                    Fail("The transaction request " & request & " is not supported.", 0, False)
                    Return
            End Select
        Catch ex As SqliteException
            Fail(SqliteMessage(ex), ErrorNumber(ex), False)
            Return
        End Try
        writer.Done(TokenDone, 0, 0, 0)
        Send()
    End Sub

End Class
