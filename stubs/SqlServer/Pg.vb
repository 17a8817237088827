' SqlServer stand-in: PostgreSQL connections (Npgsql), database lookup and the original-case name map of a database.
' Part of stubs/SqlServer, the stand-in for Microsoft SQL Server.
Public Module Pg
    Public BaseConnString As String = "Host=127.0.0.1;Port=5432;Username=postgres"
    Private ReadOnly Maps As New ConcurrentDictionary(Of String, Dictionary(Of String, String))

    Function Open(db As String) As NpgsqlConnection
        Dim cs As New NpgsqlConnectionStringBuilder(BaseConnString)
        cs.Database = db
        cs.Options = "-c DateStyle=ISO,MDY -c standard_conforming_strings=on -c search_path=public,pg_catalog" ' public first: sum/avg(integer) give int as on SQL Server
        cs.IncludeErrorDetail = True
        cs.Pooling = db = "postgres" ' a dropped and re-created company database must not leave dead pooled connections
        Dim c As New NpgsqlConnection(cs.ConnectionString)
        c.Open()
        Return c
    End Function

    ' The database's OID ("" when there is no such database): a re-created database gets a new one.
    Function DatabaseId(db As String) As String
        Using c = Open("postgres"), cmd As New NpgsqlCommand("SELECT oid::text FROM pg_database WHERE datname = $1", c)
            cmd.Parameters.Add(New NpgsqlParameter() With {.Value = db})
            Return If(cmd.ExecuteScalar(), "").ToString()
        End Using
    End Function

    ' lower-case name -> name as the schema script spells it (tables and columns)
    Function NameMap(db As String, c As NpgsqlConnection) As Dictionary(Of String, String)
        db &= ":" & DatabaseId(db)
        Dim m As Dictionary(Of String, String) = Nothing
        If Maps.TryGetValue(db, m) Then Return m
        m = New Dictionary(Of String, String)
        Using cmd As New NpgsqlCommand("SELECT lname, name FROM tds_names WHERE to_regclass('tds_names') IS NOT NULL", c)
            Try
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        m(r.GetString(0)) = r.GetString(1)
                    End While
                End Using
            Catch ex As PostgresException
            End Try
        End Using
        Maps(db) = m
        Return m
    End Function
End Module
