' Where the tests find the company database: the SQL Server replacement that tests/run.sh starts
' (stubs/SqlServer), as the program's own Form1 settings point at it (ConType.dll SQLServer,
' ServerName.dll 127.0.0.1,1433, Company.dll DordaFenDB).
Public Module TestDatabase
    Public ReadOnly ConnectionString As String =
        If(Environment.GetEnvironmentVariable("DORDAFEN_TEST_CONNECTION"),
           "Data Source=127.0.0.1,1433;Initial Catalog=DordaFenDB;User ID=sa;Password=YOUR_PASSWORD")
End Module
