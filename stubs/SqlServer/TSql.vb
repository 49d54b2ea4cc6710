' A stand-in for SQL Server (see Program.vb): the T-SQL the program sends, translated into SQLite's
' dialect. What it translates: dbo. prefixes, [bracketed] names, N'..' literals, TOP (n) / TOP n,
' GETDATE(), SCOPE_IDENTITY(), @@IDENTITY, IDENT_CURRENT('T'), ISNULL, LEN, SUBSTRING, CHARINDEX,
' CONVERT(type, x[, style]) and CAST(x AS type), + between texts, and CREATE TABLE (IDENTITY keys,
' text columns compared without case as SQL Server's default collation does).

Friend Enum TokenKind
    Space
    Comment
    Str
    Word
    Quoted
    Number
    Param
    Punct
End Enum

Friend Class Token
    Public Kind As TokenKind
    ' Str: the literal with its quotes (without the N); Quoted: the bare name; otherwise the text.
    Public Text As String

    Public Sub New(kind As TokenKind, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub

    Public Function IsWord(word As String) As Boolean
        Return Kind = TokenKind.Word AndAlso String.Equals(Text, word, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function IsPunct(p As String) As Boolean
        Return Kind = TokenKind.Punct AndAlso Text = p
    End Function

    Public ReadOnly Property Significant As Boolean
        Get
            Return Kind <> TokenKind.Space AndAlso Kind <> TokenKind.Comment
        End Get
    End Property

    ' A name as written, bare or bracketed.
    Public ReadOnly Property Name As String
        Get
            Return If(Kind = TokenKind.Word OrElse Kind = TokenKind.Quoted, Text, Nothing)
        End Get
    End Property
End Class

' An error SQL Server would report, with its number.
Friend Class SqlError
    Inherits Exception

    Public ReadOnly Number As Integer

    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Friend Module TSql

    Public Function Tokenize(sql As String) As List(Of Token)
        Dim tokens As New List(Of Token)
        Dim i As Integer = 0
        Dim n As Integer = sql.Length
        While i < n
            Dim c As Char = sql(i)
            Dim start As Integer = i
            If Char.IsWhiteSpace(c) Then
                While i < n AndAlso Char.IsWhiteSpace(sql(i))
                    i += 1
                End While
                tokens.Add(New Token(TokenKind.Space, sql.Substring(start, i - start)))
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf
                    i += 1
                End While
                tokens.Add(New Token(TokenKind.Comment, sql.Substring(start, i - start)))
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim close As Integer = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(close < 0, n, close + 2)
                tokens.Add(New Token(TokenKind.Comment, sql.Substring(start, i - start)))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1 : start = i
                i += 1
                Do
                    If i >= n Then Throw New SqlError(105, "Unclosed quotation mark after the character string '" & sql.Substring(start) & "'.")
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            i += 2
                        Else
                            i += 1
                            Exit Do
                        End If
                    Else
                        i += 1
                    End If
                Loop
                tokens.Add(New Token(TokenKind.Str, sql.Substring(start, i - start)))
            ElseIf c = "["c Then
                ' The first ] ends the name, so a doubled ]] is not read as one bracket inside it,
                ' as SQL Server reads it. The same holds for a doubled "" in the double-quoted
                ' names below.
                Dim close As Integer = sql.IndexOf("]"c, i + 1)
                If close < 0 Then Throw New SqlError(105, "Unclosed quotation mark after the character string '" & sql.Substring(start) & "'.")
                tokens.Add(New Token(TokenKind.Quoted, sql.Substring(i + 1, close - i - 1)))
                i = close + 1
            ElseIf c = """"c Then
                Dim close As Integer = sql.IndexOf(""""c, i + 1)
                If close < 0 Then Throw New SqlError(105, "Unclosed quotation mark after the character string '" & sql.Substring(start) & "'.")
                tokens.Add(New Token(TokenKind.Quoted, sql.Substring(i + 1, close - i - 1)))
                i = close + 1
            ElseIf c = "@"c Then
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "@"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c)
                    i += 1
                End While
                tokens.Add(New Token(TokenKind.Param, sql.Substring(start, i - start)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c)
                    i += 1
                End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) Then
                    i += 1
                    If i < n AndAlso (sql(i) = "+"c OrElse sql(i) = "-"c) Then i += 1
                    While i < n AndAlso Char.IsDigit(sql(i))
                        i += 1
                    End While
                End If
                tokens.Add(New Token(TokenKind.Number, sql.Substring(start, i - start)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c)
                    i += 1
                End While
                tokens.Add(New Token(TokenKind.Word, sql.Substring(start, i - start)))
            Else
                Dim two As String = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "!=" OrElse two = "!<" OrElse two = "!>" Then
                    i += 2
                Else
                    i += 1
                End If
                tokens.Add(New Token(TokenKind.Punct, sql.Substring(start, i - start)))
            End If
        End While
        Return tokens
    End Function

    ' The statements of a batch, split at the semicolons between them; empty ones are left out.
    Public Function SplitStatements(sql As String) As List(Of List(Of Token))
        Dim result As New List(Of List(Of Token))
        Dim current As New List(Of Token)
        Dim depth As Integer = 0
        Dim all As List(Of Token) = Tokenize(sql)
        For i As Integer = 0 To all.Count - 1
            Dim t As Token = all(i)
            If t.IsPunct("(") Then depth += 1
            If t.IsPunct(")") Then depth -= 1
            ' SET option ON|OFF starts a statement of its own, with or without a semicolon before it.
            If t.IsWord("SET") AndAlso depth <= 0 AndAlso IsSetOption(all, i) AndAlso current.Any(Function(x) x.Significant) Then
                result.Add(current)
                current = New List(Of Token)
            End If
            If t.IsPunct(";") AndAlso depth <= 0 Then
                If current.Any(Function(x) x.Significant) Then result.Add(current)
                current = New List(Of Token)
            Else
                current.Add(t)
            End If
        Next
        If current.Any(Function(x) x.Significant) Then result.Add(current)
        Return result
    End Function

    ' SET followed by an option name and ON or OFF.
    Private Function IsSetOption(all As List(Of Token), at As Integer) As Boolean
        Dim words As New List(Of Token)
        For k As Integer = at + 1 To all.Count - 1
            If all(k).Significant Then words.Add(all(k))
            If words.Count = 2 Then Exit For
        Next
        Return words.Count = 2 AndAlso words(0).Kind = TokenKind.Word AndAlso (words(1).IsWord("ON") OrElse words(1).IsWord("OFF"))
    End Function

    ' The first word of a statement, upper case.
    Public Function Verb(tokens As List(Of Token)) As String
        For Each t As Token In tokens
            If t.Significant Then Return If(t.Kind = TokenKind.Word, t.Text.ToUpperInvariant(), "")
        Next
        Return ""
    End Function

    ' The statement in SQLite's dialect. Parameter names are written as the client spelled them in
    ' its parameter list (SQL Server matches them without case).
    Public Function Translate(tokens As List(Of Token), parameters As ICollection(Of String)) As String
        Dim t As New Translator(tokens, parameters)
        If Verb(tokens) = "CREATE" Then
            Dim second As Integer = t.NextSig(t.NextSig(0) + 1)
            If second >= 0 AndAlso tokens(second).IsWord("TABLE") Then Return t.CreateTable()
        End If
        Return t.Emit(0, tokens.Count)
    End Function

    ' The SQLite type for a SQL Server type in CONVERT or CAST.
    Private Function CastType(sqlServerType As String) As String
        ' Lengths are dropped, so CAST('abcdef' AS varchar(3)) keeps all six characters, where SQL
        ' Server keeps three. bit keeps any integer, where SQL Server turns nonzero into 1.
        Select Case sqlServerType.ToLowerInvariant()
            Case "int", "integer", "bigint", "smallint", "tinyint", "bit" : Return "INTEGER"
            Case "float", "real" : Return "REAL"
            Case "decimal", "numeric", "money", "smallmoney" : Return "NUMERIC"
            Case "datetime", "smalldatetime", "date", "datetime2" : Return Nothing
            Case Else : Return "TEXT"
        End Select
    End Function

    ''' <summary>
    ''' GETDATE, SYSDATETIME and CURRENT_TIMESTAMP all become this local-time text with milliseconds
    ''' rather than a datetime value. SYSDATETIME gets no more precision than GETDATE, unlike SQL
    ''' Server.
    ''' </summary>
    Friend Const Now As String = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')"

    Private Class Translator

        Private ReadOnly tokens As List(Of Token)
        Private ReadOnly parameters As ICollection(Of String)

        Public Sub New(tokens As List(Of Token), parameters As ICollection(Of String))
            Me.tokens = tokens
            Me.parameters = parameters
        End Sub

        Public Function NextSig(i As Integer, Optional [end] As Integer = -1) As Integer
            If [end] < 0 Then [end] = tokens.Count
            While i < [end]
                If tokens(i).Significant Then Return i
                i += 1
            End While
            Return -1
        End Function

        Private Function PrevSig(i As Integer, start As Integer) As Integer
            i -= 1
            While i >= start
                If tokens(i).Significant Then Return i
                i -= 1
            End While
            Return -1
        End Function

        Private Function Closing(open As Integer) As Integer
            Dim depth As Integer = 0
            For i As Integer = open To tokens.Count - 1
                If tokens(i).IsPunct("(") Then depth += 1
                If tokens(i).IsPunct(")") Then
                    depth -= 1
                    If depth = 0 Then Return i
                End If
            Next
            Throw New SqlError(102, "Incorrect syntax near '('.")
        End Function

        ' The top-level commas between start and end.
        Private Function Commas(start As Integer, [end] As Integer) As List(Of Integer)
            Dim result As New List(Of Integer)
            Dim depth As Integer = 0
            For i As Integer = start To [end] - 1
                If tokens(i).IsPunct("(") Then depth += 1
                If tokens(i).IsPunct(")") Then depth -= 1
                If depth = 0 AndAlso tokens(i).IsPunct(",") Then result.Add(i)
            Next
            Return result
        End Function

        Private Shared Function Quote(name As String) As String
            Return """" & name.Replace("""", """""") & """"
        End Function

        ' Translates tokens start..end-1. A TOP met at this level becomes a LIMIT at its end.
        Public Function Emit(start As Integer, [end] As Integer) As String
            Dim sb As New StringBuilder()
            Dim limit As String = Nothing
            Dim i As Integer = start
            While i < [end]
                Dim t As Token = tokens(i)
                Dim nx As Integer = NextSig(i + 1, [end])
                Dim nextIsOpen As Boolean = nx >= 0 AndAlso tokens(nx).IsPunct("(")
                Select Case t.Kind
                    Case TokenKind.Space, TokenKind.Comment, TokenKind.Number
                        sb.Append(t.Text)
                    Case TokenKind.Str
                        sb.Append(t.Text)
                    Case TokenKind.Quoted, TokenKind.Word
                        ' dbo.X is X.
                        If String.Equals(t.Text, "dbo", StringComparison.OrdinalIgnoreCase) AndAlso nx >= 0 AndAlso tokens(nx).IsPunct(".") Then
                            i = nx + 1
                            Continue While
                        End If
                        If t.Kind = TokenKind.Quoted Then
                            sb.Append(Quote(t.Text))
                        ElseIf t.IsWord("TOP") Then
                            ' TOP (n) or TOP n
                            If nextIsOpen Then
                                Dim close As Integer = Closing(nx)
                                limit = Emit(nx + 1, close)
                                i = close + 1
                            Else
                                ' TOP 10 PERCENT becomes LIMIT 10 with PERCENT left in the text,
                                ' where SQL Server returns a share of the rows.
                                limit = Emit(nx, nx + 1)
                                i = nx + 1
                            End If
                            Continue While
                        ElseIf t.IsWord("GETDATE") OrElse t.IsWord("SYSDATETIME") OrElse t.IsWord("CURRENT_TIMESTAMP") Then
                            sb.Append(Now)
                            If nextIsOpen Then
                                i = Closing(nx) + 1
                                Continue While
                            End If
                        ElseIf t.IsWord("SCOPE_IDENTITY") AndAlso nextIsOpen Then
                            sb.Append("last_insert_rowid()")
                            i = Closing(nx) + 1
                            Continue While
                        ElseIf t.IsWord("IDENT_CURRENT") AndAlso nextIsOpen Then
                            Dim close As Integer = Closing(nx)
                            Dim arg As Integer = NextSig(nx + 1, close)
                            Dim table As String = tokens(arg).Text.Trim("'"c).Replace("[", "").Replace("]", "")
                            If table.StartsWith("dbo.", StringComparison.OrdinalIgnoreCase) Then table = table.Substring(4)
                            ' A table with no row ever inserted has no sqlite_sequence row, so
                            ' this gives NULL where SQL Server's IDENT_CURRENT gives the seed.
                            sb.Append("(SELECT seq FROM sqlite_sequence WHERE name = '" & table.Replace("'", "''") & "' COLLATE NOCASE)")
                            i = close + 1
                            Continue While
                        ElseIf t.IsWord("ISNULL") AndAlso nextIsOpen Then
                            sb.Append("ifnull")
                        ElseIf t.IsWord("SUBSTRING") AndAlso nextIsOpen Then
                            sb.Append("substr")
                        ElseIf t.IsWord("LEN") AndAlso nextIsOpen Then
                            ' LEN leaves out trailing blanks.
                            Dim close As Integer = Closing(nx)
                            sb.Append("length(rtrim(" & Emit(nx + 1, close) & "))")
                            i = close + 1
                            Continue While
                        ElseIf t.IsWord("CHARINDEX") AndAlso nextIsOpen Then
                            Dim close As Integer = Closing(nx)
                            Dim c As List(Of Integer) = Commas(nx + 1, close)
                            Dim secondEnd As Integer = If(c.Count > 1, c(1), close)
                            ' A third CHARINDEX argument, the start position, is left out, so the
                            ' search always begins at the first character, unlike SQL Server.
                            sb.Append("instr(" & Emit(c(0) + 1, secondEnd) & ", " & Emit(nx + 1, c(0)) & ")")
                            i = close + 1
                            Continue While
                        ElseIf t.IsWord("CONVERT") AndAlso nextIsOpen Then
                            ' CONVERT(type, expression[, style])
                            Dim close As Integer = Closing(nx)
                            Dim c As List(Of Integer) = Commas(nx + 1, close)
                            Dim typeName As String = tokens(NextSig(nx + 1, close)).Text
                            ' The style argument after the second comma is never read, so
                            ' CONVERT(varchar, d, 112) gives the same text as without a style,
                            ' unlike SQL Server. Date types pass through unconverted.
                            Dim expression As String = Emit(c(0) + 1, If(c.Count > 1, c(1), close))
                            Dim target As String = CastType(typeName)
                            sb.Append(If(target Is Nothing, "(" & expression & ")", "CAST(" & expression & " AS " & target & ")"))
                            i = close + 1
                            Continue While
                        ElseIf t.IsWord("CAST") AndAlso nextIsOpen Then
                            ' CAST(expression AS type)
                            Dim close As Integer = Closing(nx)
                            Dim asAt As Integer = -1
                            Dim depth As Integer = 0
                            For k As Integer = nx + 1 To close - 1
                                If tokens(k).IsPunct("(") Then depth += 1
                                If tokens(k).IsPunct(")") Then depth -= 1
                                If depth = 0 AndAlso tokens(k).IsWord("AS") Then asAt = k
                            Next
                            Dim expression As String = Emit(nx + 1, asAt)
                            Dim target As String = CastType(tokens(NextSig(asAt + 1, close)).Text)
                            sb.Append(If(target Is Nothing, "(" & expression & ")", "CAST(" & expression & " AS " & target & ")"))
                            i = close + 1
                            Continue While
                        Else
                            sb.Append(t.Text)
                        End If
                    Case TokenKind.Param
                        If t.Text.StartsWith("@@", StringComparison.Ordinal) Then
                            ' Any @@ name other than these two, such as @@VERSION, fails here with
                            ' error 137, where SQL Server returns its value.
                            Select Case t.Text.ToUpperInvariant()
                                Case "@@IDENTITY" : sb.Append("last_insert_rowid()")
                                Case "@@ROWCOUNT" : sb.Append("changes()")
                                Case Else : Throw New SqlError(137, "Must declare the scalar variable """ & t.Text & """.")
                            End Select
                        Else
                            ' Only names in the client's parameter list are accepted. A variable
                            ' made by DECLARE in the same batch fails with error 137 here, while
                            ' SQL Server accepts it.
                            Dim given As String = parameters.FirstOrDefault(Function(p) String.Equals(p, t.Text, StringComparison.OrdinalIgnoreCase))
                            If given Is Nothing Then Throw New SqlError(137, "Must declare the scalar variable """ & t.Text & """.")
                            sb.Append(given)
                        End If
                    Case TokenKind.Punct
                        If t.IsPunct("(") Then
                            Dim close As Integer = Closing(i)
                            sb.Append("(" & Emit(i + 1, close) & ")")
                            i = close + 1
                            Continue While
                        ElseIf t.IsPunct("+") Then
                            ' + between texts joins them.
                            Dim pv As Integer = PrevSig(i, start)
                            ' Only a + next to a string literal joins texts. Two text columns or
                            ' parameters joined by + are added as numbers by SQLite, where SQL
                            ' Server concatenates them.
                            If (pv >= 0 AndAlso tokens(pv).Kind = TokenKind.Str) OrElse (nx >= 0 AndAlso tokens(nx).Kind = TokenKind.Str) Then
                                sb.Append("||")
                            Else
                                sb.Append("+")
                            End If
                        Else
                            sb.Append(t.Text)
                        End If
                End Select
                i += 1
            End While
            If limit IsNot Nothing Then sb.Append(" LIMIT " & limit)
            Return sb.ToString()
        End Function

        ' CREATE TABLE name (columns and constraints). An IDENTITY column becomes SQLite's
        ' autoincrementing key (its SQL Server type kept in a comment beside it); a primary key on other
        ' columns then becomes a UNIQUE constraint. Text columns compare without case.
        Public Function CreateTable() As String
            Dim open As Integer = -1
            For k As Integer = 0 To tokens.Count - 1
                If tokens(k).IsPunct("(") Then open = k : Exit For
            Next
            If open < 0 Then Throw New SqlError(102, "Incorrect syntax near 'TABLE'.")
            Dim close As Integer = Closing(open)
            Dim head As String = Emit(0, open)
            Dim definitions As New List(Of String)
            Dim identity As String = Nothing
            Dim primaryKey As List(Of String) = Nothing
            Dim bounds As New List(Of Integer) From {open}
            bounds.AddRange(Commas(open + 1, close))
            bounds.Add(close)
            For d As Integer = 0 To bounds.Count - 2
                Dim s As Integer = NextSig(bounds(d) + 1, bounds(d + 1))
                Dim e As Integer = bounds(d + 1)
                If s < 0 Then Continue For
                If tokens(s).IsWord("CONSTRAINT") Then s = NextSig(NextSig(s + 1, e) + 1, e)
                If tokens(s).IsWord("PRIMARY") Then
                    Dim o As Integer = s
                    While Not tokens(o).IsPunct("(")
                        o += 1
                    End While
                    Dim c As Integer = Closing(o)
                    primaryKey = New List(Of String)
                    For k As Integer = o + 1 To c - 1
                        If tokens(k).Name IsNot Nothing AndAlso Not tokens(k).IsWord("ASC") AndAlso Not tokens(k).IsWord("DESC") Then primaryKey.Add(tokens(k).Name)
                    Next
                    Continue For
                End If
                ' FOREIGN KEY and CHECK constraints are dropped, so the SQLite table enforces
                ' neither, unlike SQL Server.
                If tokens(s).IsWord("FOREIGN") OrElse tokens(s).IsWord("CHECK") Then Continue For
                If tokens(s).IsWord("UNIQUE") Then
                    definitions.Add(Emit(s, e).Replace("NONCLUSTERED", "").Replace("CLUSTERED", ""))
                    Continue For
                End If
                ' A column: name, type, then its options.
                Dim columnName As String = tokens(s).Name
                Dim typeAt As Integer = NextSig(s + 1, e)
                Dim typeName As String = tokens(typeAt).Text
                Dim typeEnd As Integer = typeAt + 1
                Dim typeText As String = typeName
                Dim afterType As Integer = NextSig(typeAt + 1, e)
                If afterType >= 0 AndAlso tokens(afterType).IsPunct("(") Then
                    Dim c As Integer = Closing(afterType)
                    Dim args As String = String.Concat(tokens.Skip(afterType + 1).Take(c - afterType - 1).Select(Function(x) x.Text)).Trim()
                    If Not args.Equals("max", StringComparison.OrdinalIgnoreCase) Then typeText &= "(" & args & ")"
                    typeEnd = c + 1
                End If
                Dim isText As Boolean = Regex.IsMatch(typeName, "^(n?varchar|n?char|n?text)$", RegexOptions.IgnoreCase)
                Dim options As New StringBuilder()
                Dim isIdentity As Boolean = False
                Dim collate As String = Nothing
                Dim k2 As Integer = typeEnd
                While k2 < e
                    Dim o As Token = tokens(k2)
                    If o.IsWord("IDENTITY") Then
                        isIdentity = True
                        Dim after As Integer = NextSig(k2 + 1, e)
                        ' The seed and increment of IDENTITY(seed, increment) are skipped.
                        ' SQLite's AUTOINCREMENT key starts at 1 and steps by 1 whatever they
                        ' were.
                        k2 = If(after >= 0 AndAlso tokens(after).IsPunct("("), Closing(after) + 1, k2 + 1)
                        Continue While
                    End If
                    If o.IsWord("CLUSTERED") OrElse o.IsWord("NONCLUSTERED") Then k2 += 1 : Continue While
                    If o.IsWord("PRIMARY") Then
                        primaryKey = New List(Of String) From {columnName}
                        k2 = NextSig(k2 + 1, e) + 1
                        Continue While
                    End If
                    If o.IsWord("COLLATE") Then
                        Dim nameAt As Integer = NextSig(k2 + 1, e)
                        ' Any collation name without _CS counts as case-insensitive. SQLite's
                        ' NOCASE folds only ASCII letters, so accented letters differ by case
                        ' here, while SQL Server's case-insensitive collations treat them alike.
                        collate = If(tokens(nameAt).Text.IndexOf("_CS", StringComparison.OrdinalIgnoreCase) >= 0, "BINARY", "NOCASE")
                        k2 = nameAt + 1
                        Continue While
                    End If
                    Dim nextOption As Integer = k2 + 1
                    If o.IsPunct("(") Then nextOption = Closing(k2) + 1
                    options.Append(Emit(k2, nextOption))
                    k2 = nextOption
                End While
                If isIdentity Then
                    identity = columnName
                    definitions.Add(Quote(columnName) & " INTEGER /*" & typeText & "*/ PRIMARY KEY AUTOINCREMENT NOT NULL")
                Else
                    If isText AndAlso collate Is Nothing Then collate = "NOCASE"
                    ' Declared lengths such as varchar(10) stay in the type text but SQLite does
                    ' not enforce them. Longer values are stored where SQL Server rejects them
                    ' with a truncation error.
                    definitions.Add(Quote(columnName) & " " & typeText & If(collate Is Nothing, "", " COLLATE " & collate) & " " & options.ToString().Trim())
                End If
            Next
            If primaryKey IsNot Nothing Then
                If identity Is Nothing Then
                    definitions.Add("PRIMARY KEY (" & String.Join(", ", primaryKey.Select(AddressOf Quote)) & ")")
                ElseIf Not (primaryKey.Count = 1 AndAlso String.Equals(primaryKey(0), identity, StringComparison.OrdinalIgnoreCase)) Then
                    definitions.Add("UNIQUE (" & String.Join(", ", primaryKey.Select(AddressOf Quote)) & ")")
                End If
            End If
            Return head.TrimEnd() & " (" & vbLf & "  " & String.Join("," & vbLf & "  ", definitions) & vbLf & ")"
        End Function

    End Class

End Module
