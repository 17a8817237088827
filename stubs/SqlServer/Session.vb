' SqlServer stand-in: one client connection - prelogin, login, SQL batch, RPC (sp_executesql), transaction-manager
' requests, bulk load (SqlBulkCopy) and attention. Part of stubs/SqlServer, the stand-in for Microsoft SQL Server.
Partial Public Class Session
    Private ReadOnly Client As TcpClient
    Private S As Stream
    Private PacketSize As Integer = 4096
    Public Db As NpgsqlConnection
    Public Tx As NpgsqlTransaction
    Private TxId As Long
    Private DbName As String
    Private W As TdsWriter
    Private Names As Dictionary(Of String, String)
    Private BulkTable As String ' target of the last "insert bulk" statement

    Sub New(c As TcpClient)
        Client = c
    End Sub

    Sub Run()
        Try
            S = Client.GetStream()
            Do
                Dim type, status As Integer
                Dim d = ReadMessage(S, type, status)
                If d Is Nothing Then Exit Do
                W = New TdsWriter()
                ' Reset-connection flags here only restore NoCount and roll back the open
                ' transaction, whereas SQL Server's reset also clears other session settings and
                ' temporary tables and returns to the login database.
                If (status And &H18) <> 0 Then
                    NoCount = False
                    If Tx IsNot Nothing Then Tx.Rollback() : Tx = Nothing
                End If
                Select Case type
                    Case 18 : PreLogin()
                    Case 16
                        If Not Login(d) Then SendMessage(S, 4, W.Buf.ToArray(), PacketSize) : Exit Do
                    Case 1
                        Dim hl = BitConverter.ToInt32(d, 0)
                        Dim sql = Encoding.Unicode.GetString(d, hl, d.Length - hl)
                        Dim bulk = Text.RegularExpressions.Regex.Match(sql, "^\s*insert\s+bulk\s+([^\s(]+)", Text.RegularExpressions.RegexOptions.IgnoreCase)
                        If bulk.Success Then
                            BulkTable = Translator.Ident(Translator.Unquote(bulk.Groups(1).Value.Split("."c).Last()))
                        Else
                            RunBatch(sql, New List(Of TdsValue), False)
                        End If
                        W.Finish(&HFD)
                    Case 3 : Rpc(d)
                    Case 7 : BulkLoad(d)
                    Case 14 : TransactionRequest(d)
                    Case 6 : W.Done(&HFD, &H20, 0, 0)
                    Case Else
                        W.Message(&HAA, 50000, 1, 16, "Unsupported TDS packet type " & type)
                        W.Done(&HFD, 2, 0, 0)
                End Select
                SendMessage(S, 4, W.Buf.ToArray(), PacketSize)
            Loop
        Catch ex As Exception
            If Not TypeOf ex Is IOException Then Console.Error.WriteLine("session: " & ex.ToString())
        Finally
            Try
                If Tx IsNot Nothing Then Tx.Rollback()
            Catch
            End Try
            If Db IsNot Nothing Then Db.Dispose()
            Client.Close()
        End Try
    End Sub

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS
        Dim opts = {New Byte() {&H10, 0, &HF, &HA0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim off = opts.Length * 5 + 1
        For k = 0 To opts.Length - 1
            W.B(k) : W.B(off >> 8) : W.B(off And &HFF) : W.B(0) : W.B(opts(k).Length)
            off += opts(k).Length
        Next
        W.B(&HFF)
        For Each o In opts
            W.Bytes(o)
        Next
    End Sub

    Private Function Login(d() As Byte) As Boolean
        Dim ver = BitConverter.ToUInt32(d, 4)
        PacketSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(d, 8)))
        Dim str = Function(off As Integer) Encoding.Unicode.GetString(d, U16At(d, off), U16At(d, off + 2) * 2)
        ' The password field is never read, so any user name logs in to an existing database,
        ' whereas SQL Server rejects wrong credentials with error 18456.
        Dim user = str(40)
        DbName = str(68)
        Dim pgName = If(DbName = "" OrElse DbName.ToLowerInvariant() = "master", "postgres", DbName.ToLowerInvariant())
        If Pg.DatabaseId(pgName) = "" Then
            W.Message(&HAA, 4060, 1, 11, "Cannot open database """ & DbName & """ requested by the login. The login failed.")
            W.Message(&HAA, 18456, 1, 14, "Login failed for user '" & user & "'.")
            W.Done(&HFD, 2, 0, 0)
            Return False
        End If
        Db = Pg.Open(pgName)
        Names = Pg.NameMap(pgName, Db)
        If DbName = "" Then DbName = "master"
        W.EnvChange(1, DbName, "master")
        W.EnvChangeBytes(7, Collation, New Byte() {})
        W.EnvChange(2, "us_english", "")
        W.EnvChange(4, PacketSize.ToString(), "4096")
        If ver > &H74000004UI Then ver = &H74000004UI
        Dim prog = "Microsoft SQL Server"
        W.B(&HAD) : W.U16(1 + 4 + 1 + 2 * prog.Length + 4) : W.B(1)
        W.Bytes({CByte(ver >> 24), CByte((ver >> 16) And &HFF), CByte((ver >> 8) And &HFF), CByte(ver And &HFF)})
        W.BVarChar(prog) : W.Bytes({16, 0, &HF, &HA0})
        W.Done(&HFD, 0, 0, 0)
        Return True
    End Function

    Private Sub Rpc(d() As Byte)
        Dim p = BitConverter.ToInt32(d, 0)
        Dim nameLen = U16At(d, p) : p += 2
        Dim procName As String
        If nameLen = &HFFFF Then
            Dim id = U16At(d, p) : p += 2
            procName = If(id = 10, "sp_executesql", "#" & id)
        Else
            procName = Encoding.Unicode.GetString(d, p, nameLen * 2) : p += nameLen * 2
        End If
        p += 2
        Dim pars As New List(Of TdsValue)
        While p < d.Length AndAlso d(p) <> &H80 AndAlso d(p) <> &HFF
            Dim n = d(p) : p += 1
            Dim name = Encoding.Unicode.GetString(d, p, n * 2) : p += n * 2 + 1
            Dim v = ReadParamValue(d, p)
            v.Name = name
            pars.Add(v)
        End While
        Dim ok As Boolean
        If procName.ToLowerInvariant().EndsWith("sp_executesql") AndAlso pars.Count > 0 Then
            Dim decl = If(pars.Count > 1 AndAlso TypeOf pars(1).Value Is String, CStr(pars(1).Value), "")
            For Each m As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(decl, "(@\w+)\s+(?:AS\s+)?([\w\.\[\]]+(?:\s*\([^)]*\))?)", Text.RegularExpressions.RegexOptions.IgnoreCase)
                Dim v = pars.Skip(2).FirstOrDefault(Function(x) String.Equals(x.Name, m.Groups(1).Value, StringComparison.OrdinalIgnoreCase))
                If v IsNot Nothing Then v.DeclType = Translator.MapType(m.Groups(2).Value, False)
            Next
            ok = RunBatch(CStr(pars(0).Value), pars.Skip(2).ToList(), True)
        Else
            ' Only sp_executesql runs here, and any other procedure name gets error 2812, whereas
            ' SQL Server runs any stored procedure that exists.
            W.Message(&HAA, 2812, 62, 16, "Could not find stored procedure '" & procName & "'.")
            W.Done(&HFF, 2, 0, 0)
            ok = False
        End If
        W.B(&H79) : W.I32(0)
        W.Done(&HFE, If(ok, 0, 2), &HE0, 0)
    End Sub

    ' BULK LOAD data after "insert bulk": COLMETADATA as SqlBulkCopy echoes it from the FMTONLY result, ROW tokens, DONE.
    Private Sub BulkLoad(d() As Byte)
        Dim p = 1, count = U16At(d, 1) : p += 2
        Dim types As New List(Of TdsType), cols As New List(Of String)
        For k = 1 To count
            p += 6 ' user type, flags
            types.Add(ReadType(d, p))
            Dim n = d(p)
            cols.Add(Translator.Ident(Encoding.Unicode.GetString(d, p + 1, n * 2))) : p += 1 + n * 2
        Next
        Dim sql = "INSERT INTO " & BulkTable & " (" & String.Join(", ", cols) & ") VALUES (" & String.Join(", ", cols.Select(Function(c, k) "$" & (k + 1))) & ")"
        Dim rows = 0
        Try
            While p < d.Length AndAlso d(p) = &HD1
                p += 1
                Dim slots As New List(Of VarSlot)
                For Each ty In types
                    Dim v = ReadValue(ty, d, p)
                    slots.Add(New VarSlot With {.Value = v.Value, .IsString = v.IsString})
                Next
                WithRetry(sql, slots, Sub(cmd) cmd.ExecuteNonQuery())
                rows += 1
            End While
            W.Done(&HFD, &H10, 0, rows)
        Catch ex As PostgresException
            SendPgError(ex, &HFD, sql)
            W.Done(&HFD, 2, 0, 0)
        End Try
    End Sub

    Private Sub TransactionRequest(d() As Byte)
        Dim p = BitConverter.ToInt32(d, 0)
        Dim req = U16At(d, p) : p += 2
        Try
            Select Case req
                Case 5 ' begin
                    ' Read uncommitted maps to a PostgreSQL level that behaves as read committed,
                    ' because PostgreSQL allows no dirty reads, and snapshot (index 5) becomes
                    ' repeatable read, whereas SQL Server gives dirty reads under read
                    ' uncommitted.
                    Dim levels = {Data.IsolationLevel.ReadCommitted, Data.IsolationLevel.ReadUncommitted, Data.IsolationLevel.ReadCommitted,
                                  Data.IsolationLevel.RepeatableRead, Data.IsolationLevel.Serializable, Data.IsolationLevel.RepeatableRead}
                    BeginTx(levels(Math.Min(5, CInt(d(p)))))
                Case 7 ' commit
                    CommitTx()
                Case 8 ' rollback (to a savepoint when a name is given)
                    Dim n = d(p)
                    Dim name = Encoding.Unicode.GetString(d, p + 1, n * 2)
                    If name <> "" AndAlso Tx IsNot Nothing Then Tx.Rollback(name) Else RollbackTx()
                Case 9 ' save
                    Dim n = d(p)
                    If Tx IsNot Nothing Then Tx.Save(Encoding.Unicode.GetString(d, p + 1, n * 2))
            End Select
            W.Done(&HFD, 0, 0, 0)
        Catch ex As PostgresException
            SendPgError(ex, &HFD, "(transaction)")
            W.Done(&HFD, 2, 0, 0)
        End Try
    End Sub

    Sub BeginTx(level As Data.IsolationLevel)
        ' A second begin is ignored here, so the first commit ends the whole transaction, whereas
        ' SQL Server raises @@TRANCOUNT on a nested begin and commits only when the count drops
        ' back to zero.
        If Tx IsNot Nothing Then Return
        Tx = Db.BeginTransaction(level)
        TxId += 1
        W.EnvChangeBytes(8, BitConverter.GetBytes(TxId), New Byte() {})
    End Sub
    Sub CommitTx()
        If Tx Is Nothing Then Return
        Dim t = Tx : Tx = Nothing
        W.EnvChangeBytes(9, New Byte() {}, BitConverter.GetBytes(TxId))
        t.Commit()
    End Sub
    Sub RollbackTx()
        If Tx Is Nothing Then Return
        Dim t = Tx : Tx = Nothing
        W.EnvChangeBytes(10, New Byte() {}, BitConverter.GetBytes(TxId))
        t.Rollback()
    End Sub

    Function OrigName(pgName As String) As String
        Dim n As String = Nothing
        If Names IsNot Nothing AndAlso Names.TryGetValue(pgName.ToLowerInvariant(), n) Then Return n
        Return pgName
    End Function

    ' a name as the query spells it
    Private Function SpelledAs(pgName As String, sql As String) As String
        Dim m = Text.RegularExpressions.Regex.Match(sql, "\b" & Text.RegularExpressions.Regex.Escape(pgName) & "\b", Text.RegularExpressions.RegexOptions.IgnoreCase)
        Return If(m.Success, m.Value, OrigName(pgName))
    End Function

    ' PostgreSQL error -> SQL Server error number and text
    Sub SendPgError(ex As PostgresException, doneToken As Integer, sql As String)
        Dim quoted = Text.RegularExpressions.Regex.Match(ex.MessageText, """([^""]*)""").Groups(1).Value
        Dim num = 8180, msg = ex.MessageText
        Select Case ex.SqlState
            Case "42P01" : num = 208 : msg = "Invalid object name '" & SpelledAs(quoted, sql) & "'."
            Case "23505"
                num = If(ex.ConstraintName IsNot Nothing AndAlso ex.ConstraintName.EndsWith("_pkey"), 2627, 2601)
                msg = If(num = 2627, "Violation of PRIMARY KEY constraint '", "Cannot insert duplicate key row in object 'dbo." & OrigName(ex.TableName) & "' with unique index '") &
                    ex.ConstraintName & "'. " & If(num = 2627, "Cannot insert duplicate key in object 'dbo." & OrigName(ex.TableName) & "'. ", "") &
                    "The duplicate key value is " & Text.RegularExpressions.Regex.Match(If(ex.Detail, ""), "=(\(.*\))").Groups(1).Value & "."
            Case "42703" : num = 207 : msg = "Invalid column name '" & SpelledAs(quoted.Split("."c).Last(), sql) & "'."
            Case "23502" : num = 515 : msg = "Cannot insert the value NULL into column '" & OrigName(If(ex.ColumnName, "")) & "', table '" & DbName & ".dbo." & OrigName(If(ex.TableName, "")) & "'; column does not allow nulls. INSERT fails."
            Case "22P02" : num = 245 : msg = "Conversion failed when converting the value to data type. (" & ex.MessageText & ")"
            Case "22007", "22008" : num = 241 : msg = "Conversion failed when converting date and/or time from character string."
            Case "22003" : num = 8115 : msg = "Arithmetic overflow error converting expression to data type numeric."
            Case "22012" : num = 8134 : msg = "Divide by zero error encountered."
            Case "22001" : num = 8152 : msg = "String or binary data would be truncated."
            Case "23503" : num = 547
            Case "42601" : num = 102 : msg = "Incorrect syntax near '" & quoted & "'."
            Case "40001", "40P01" : num = 1205 : msg = "Transaction (Process ID 51) was deadlocked on lock resources with another process and has been chosen as the deadlock victim. Rerun the transaction."
            Case "42883" : num = 402
            Case "55P03" : num = 1222 : msg = "Lock request time out period exceeded."
            Case "P0001" : num = 50000
        End Select
        Console.Error.WriteLine("error " & num & " (" & ex.SqlState & " " & ex.MessageText & ") in: " & sql)
        ' Every error goes out as state 1 and class 16, whereas SQL Server sends some at other
        ' classes, such as 2627 and 2601 at 14 and 1205 at 13.
        W.Message(&HAA, num, 1, 16, msg)
    End Sub
End Class
