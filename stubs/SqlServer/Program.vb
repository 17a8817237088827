' SqlServer stand-in: a small server that speaks SQL Server's TDS protocol on 127.0.0.1 (port 1433 by default) and
' hands the T-SQL on to PostgreSQL, so the program (System.Data.SqlClient under Mono) has a "SQL Server" to talk to.
' Usage: SqlServer [--port 1433] [--pg "Host=127.0.0.1;Port=5432;Username=postgres"] [--verbose]
'        SqlServer --create-db DordaFenDB --schema DordaFenDB.sql [--replace] [--pg ...]   (creates the database, then exits)
Module Program
    Function Main(args As String()) As Integer
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim port = 1433
        Dim createDb As String = Nothing, schemaFile As String = Nothing, replace = False
        For i = 0 To args.Length - 1
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--pg" : Pg.BaseConnString = args(i + 1)
                Case "--create-db" : createDb = args(i + 1)
                Case "--schema" : schemaFile = args(i + 1)
                Case "--replace" : replace = True
                Case "--verbose" : Session.Verbose = True
            End Select
        Next
        If createDb IsNot Nothing Then
            Schema.CreateDatabase(createDb, schemaFile, replace)
            Return 0
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & " (PostgreSQL: " & Pg.BaseConnString & ")")
        Do
            Dim c = listener.AcceptTcpClient()
            c.NoDelay = True
            Dim t As New Thread(AddressOf New Session(c).Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Function
End Module
