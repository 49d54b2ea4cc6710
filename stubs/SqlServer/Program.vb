' A stand-in for SQL Server, the host of the program's Brirobex database, which can't be had here.
' It listens on a local TCP port, speaks the TDS protocol of the SqlClient that runs the program
' (Mono's System.Data.SqlClient) and hands each statement on to a SQLite database file, translated
' from the T-SQL the program sends.
'
'   dotnet SqlServer.dll --port N --db FILE --schema FILE
'
' --port 0 takes a free port. When the database file does not exist it is made from the schema
' file (SQL Server's dialect, batches split by GO). When ready it prints "listening on port N".

Module Program

    Function Main(args As String()) As Integer

        Dim port As Integer = 1433
        Dim dbFile As String = Nothing
        Dim schemaFile As String = Nothing

        For i As Integer = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--db" : dbFile = args(i + 1)
                Case "--schema" : schemaFile = args(i + 1)
            End Select
        Next

        If dbFile Is Nothing Then
            Console.Error.WriteLine("usage: SqlServer --port N --db FILE [--schema FILE]")
            Return 2
        End If
        dbFile = Path.GetFullPath(dbFile)
        ' varchar parameters come in code page 1252, the one of the collation given at login.
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)

        If Not File.Exists(dbFile) Then
            If schemaFile Is Nothing Then
                Console.Error.WriteLine("the database file does not exist and no --schema was given")
                Return 2
            End If
            Database.Create(dbFile, File.ReadAllText(schemaFile))
        End If

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on port " & CType(listener.LocalEndpoint, IPEndPoint).Port)
        Console.Out.Flush()

        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, dbFile)
            Dim worker As New Thread(AddressOf session.Run)
            worker.IsBackground = True
            worker.Start()
        Loop

    End Function

End Module
