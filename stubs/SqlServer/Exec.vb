' SqlServer stand-in: runs one T-SQL batch - procedural statements (DECLARE/SET/IF/WHILE/RETURN/THROW/RAISERROR,
' sp_getapplock) here, everything else translated and sent to PostgreSQL; results go out as TDS tokens.
' Part of stubs/SqlServer, the stand-in for Microsoft SQL Server.
Partial Public Class Session
    ''' <summary>
    ''' RunBatch parses the batch through a shared cache, then Exec runs each statement. Procedural
    ''' statements are carried out here against the Vars slots, and the rest are translated with
    ''' variables turned into $n parameters and run on PostgreSQL through WithRetry. Results and
    ''' errors go to the client as TDS tokens. Unlike SQL Server, any error above severity 10, a
    ''' failed PostgreSQL statement included, ends the whole batch, where SQL Server goes on with
    ''' the next statement after RAISERROR and most statement-level errors.
    ''' </summary>
    Class VarSlot
        Public Value As Object = DBNull.Value
        Public PgType As String      ' declared type; Nothing = value from the client (bound untyped first)
        Public IsString As Boolean
        Public TableName As String   ' table variables
        Public ClientType As String  ' a client value's declared type (sp_executesql), for binding NULL typed
    End Class

    Private Vars As New Dictionary(Of String, VarSlot)(StringComparer.OrdinalIgnoreCase)
    Private RowCount As Long
    Private NoCount As Boolean
    Private DoneTok As Integer
    Private Halt As Boolean
    Private Failed As Boolean
    Private Toks As IList(Of TSqlParserToken)
    Private LoopBreak As Boolean, LoopContinue As Boolean
    Private EmptyAsZero As Boolean
    Private FmtOnly As Boolean
    Private ReadOnly TempTables As New List(Of String)
    Private Shared ReadOnly Cache As New ConcurrentDictionary(Of String, TSqlScript)
    Public Shared Verbose As Boolean

    Class TsqlError
        Inherits Exception
        Public Number As Integer, Severity As Integer, State As Integer
        Sub New(n As Integer, msg As String, Optional sev As Integer = 16, Optional st As Integer = 1)
            MyBase.New(msg)
            Number = n : Severity = sev : State = st
        End Sub
    End Class

    Shared Function Parse(sql As String, ByRef errs As IList(Of ParseError)) As TSqlScript
        Dim s As TSqlScript = Nothing
        errs = New List(Of ParseError)
        If Cache.TryGetValue(sql, s) Then Return s
        Dim parser As New TSql160Parser(True)
        s = DirectCast(parser.Parse(New StringReader(sql), errs), TSqlScript)
        If errs.Count = 0 Then Cache(sql) = s
        Return s
    End Function

    ' Returns False when the batch ended with an error.
    Function RunBatch(sql As String, pars As List(Of TdsValue), inProc As Boolean) As Boolean
        If Verbose Then Console.Error.WriteLine("batch: " & sql)
        Vars.Clear() : RowCount = 0 : Halt = False : Failed = False : FmtOnly = False
        DoneTok = If(inProc, &HFF, &HFD)
        For Each p In pars
            Vars(p.Name) = New VarSlot With {.Value = p.Value, .IsString = p.IsString, .ClientType = p.DeclType}
        Next
        Dim errs As IList(Of ParseError) = Nothing
        Dim script = Parse(sql, errs)
        If errs.Count > 0 Then
            Console.Error.WriteLine("parse error: " & errs(0).Message & " in: " & sql)
            ' Every parse error is sent as number 102 with state 1 and severity 15, whatever
            ' number SQL Server would give it.
            W.Message(&HAA, 102, 1, 15, errs(0).Message)
            W.Done(DoneTok, 3, 0, 0)
            Return False
        End If
        Toks = script.ScriptTokenStream
        Try
            For Each b In script.Batches
                For Each st In b.Statements
                    Exec(st)
                    If Halt Then Exit For
                Next
            Next
        Finally
            For Each t In TempTables
                Try
                    Using cmd As New NpgsqlCommand("DROP TABLE IF EXISTS " & t, Db) : cmd.ExecuteNonQuery() : End Using
                Catch
                End Try
            Next
            TempTables.Clear()
        End Try
        Return Not Failed
    End Function

    Private Sub Exec(st As TSqlStatement)
        Try
            ExecInner(st)
        Catch ex As TsqlError
            W.Message(If(ex.Severity > 10, &HAA, &HAB), ex.Number, ex.State, ex.Severity, ex.Message)
            If ex.Severity > 10 Then
                W.Done(DoneTok, 3, 0, 0)
                Failed = True : Halt = True
            End If
        Catch ex As PostgresException
            SendPgError(ex, DoneTok, Toks.Skip(st.FirstTokenIndex).Take(st.LastTokenIndex - st.FirstTokenIndex + 1).Aggregate("", Function(a, t) a & t.Text))
            W.Done(DoneTok, 3, 0, 0)
            Failed = True : Halt = True
        End Try
    End Sub

    Private Sub ExecInner(st As TSqlStatement)
        If Halt OrElse LoopBreak OrElse LoopContinue Then Return
        Select Case True
            Case TypeOf st Is DeclareVariableStatement
                For Each d In DirectCast(st, DeclareVariableStatement).Declarations
                    Dim typ = Translator.MapType(New Translator(Toks).RawText(d.DataType.FirstTokenIndex, d.DataType.LastTokenIndex), False)
                    Dim slot As New VarSlot With {.PgType = typ, .IsString = typ = "text" OrElse typ.StartsWith("varchar")}
                    Vars(d.VariableName.Value) = slot
                    If d.Value IsNot Nothing Then slot.Value = Scalar(d.Value, typ)
                Next
            Case TypeOf st Is DeclareTableVariableStatement
                Dim body = DirectCast(st, DeclareTableVariableStatement).Body
                Dim tname = "tv_" & body.VariableName.Value.TrimStart("@"c).ToLowerInvariant()
                Dim tr As New Translator(Toks)
                Dim cols = body.Definition.ColumnDefinitions.Select(Function(c) Schema.ColumnDdl(c, tr))
                RunPlain("DROP TABLE IF EXISTS " & tname & "; CREATE TEMP TABLE " & tname & " (" & String.Join(", ", cols) & ")")
                TempTables.Add(tname)
                ' A table variable becomes a PostgreSQL temp table here, so a ROLLBACK undoes its
                ' rows, while SQL Server table variables keep their rows through a rollback.
                Vars(body.VariableName.Value) = New VarSlot With {.TableName = tname}
            Case TypeOf st Is SetVariableStatement
                Dim s = DirectCast(st, SetVariableStatement)
                Dim slot As VarSlot = Nothing
                If Not Vars.TryGetValue(s.Variable.Name, slot) Then Throw New TsqlError(137, "Must declare the scalar variable """ & s.Variable.Name & """.", 15)
                Dim v = Scalar(s.Expression, slot.PgType)
                If s.AssignmentKind <> AssignmentKind.Equals Then
                    ' SQL Server also has %=, &=, |= and ^=, and here each of those is run as a
                    ' division.
                    Dim op = If(s.AssignmentKind = AssignmentKind.AddEquals, "+", If(s.AssignmentKind = AssignmentKind.SubtractEquals, "-", If(s.AssignmentKind = AssignmentKind.MultiplyEquals, "*", "/")))
                    v = RunScalar("SELECT CAST(($1::" & If(slot.PgType, "text") & " " & op & " $2::" & If(slot.PgType, "text") & ") AS " & If(slot.PgType, "text") & ")", {slot.Value, v})
                End If
                ' SQL Server sets @@ROWCOUNT to 1 after a simple assignment, whereas here RowCount
                ' keeps its earlier value.
                slot.Value = v
            Case TypeOf st Is PredicateSetStatement
                Dim s = DirectCast(st, PredicateSetStatement)
                If (s.Options And SetOptions.NoCount) <> 0 Then NoCount = s.IsOn
                If (s.Options And SetOptions.FmtOnly) <> 0 Then FmtOnly = s.IsOn ' column metadata only (SqlBulkCopy)
            ' PRINT sends no informational message and SET TRANSACTION ISOLATION LEVEL has no
            ' effect, and BEGIN TRANSACTION below always opens at read committed.
            Case TypeOf st Is SetTransactionIsolationLevelStatement, TypeOf st Is PrintStatement, TypeOf st Is UseStatement
            Case TypeOf st Is IfStatement
                Dim s = DirectCast(st, IfStatement)
                If Pred(s.Predicate) Then
                    ExecInner(s.ThenStatement)
                ElseIf s.ElseStatement IsNot Nothing Then
                    ExecInner(s.ElseStatement)
                End If
            Case TypeOf st Is WhileStatement
                Dim s = DirectCast(st, WhileStatement)
                While Not Halt AndAlso Pred(s.Predicate)
                    ExecInner(s.Statement)
                    LoopContinue = False
                    If LoopBreak Then LoopBreak = False : Exit While
                End While
            Case TypeOf st Is BeginEndBlockStatement
                For Each x In DirectCast(st, BeginEndBlockStatement).StatementList.Statements
                    ExecInner(x)
                Next
            Case TypeOf st Is BreakStatement : LoopBreak = True
            Case TypeOf st Is ContinueStatement : LoopContinue = True
            Case TypeOf st Is ReturnStatement : Halt = True
            Case TypeOf st Is ThrowStatement
                Dim s = DirectCast(st, ThrowStatement)
                ' SQL Server rejects a THROW without arguments outside CATCH when it compiles the
                ' batch, whereas here it is raised at run time as error 50000, after the
                ' statements before it have run.
                If s.ErrorNumber Is Nothing Then Throw New TsqlError(50000, "THROW without arguments outside CATCH")
                Throw New TsqlError(CInt(Scalar(s.ErrorNumber, "integer")), CStr(Scalar(s.Message, "text")), 16, CInt(Scalar(s.State, "integer")))
            Case TypeOf st Is RaiseErrorStatement
                Dim s = DirectCast(st, RaiseErrorStatement)
                ' The message is used as given: a numeric message id is not looked up,
                ' placeholders such as %s or %d are not filled from further arguments, and the
                ' error number is always 50000.
                Dim msg = Convert.ToString(Scalar(s.FirstParameter, Nothing))
                Dim sev = CInt(Scalar(s.SecondParameter, "integer"))
                If sev <= 10 Then
                    W.Message(&HAB, 50000, 1, sev, msg)
                Else
                    Throw New TsqlError(50000, msg, sev, CInt(Scalar(s.ThirdParameter, "integer")))
                End If
            Case TypeOf st Is BeginTransactionStatement : BeginTx(Data.IsolationLevel.ReadCommitted)
            Case TypeOf st Is CommitTransactionStatement : CommitTx()
            Case TypeOf st Is RollbackTransactionStatement : RollbackTx()
            Case TypeOf st Is ExecuteStatement
                ExecProc(DirectCast(st, ExecuteStatement))
            Case Else
                ' Under FMTONLY a SELECT still runs on PostgreSQL and only its rows are dropped
                ' later, where SQL Server returns the metadata without running the query.
                If FmtOnly AndAlso Not TypeOf st Is SelectStatement Then Return
                RunStatement(st)
        End Select
    End Sub

    Private Sub ExecProc(st As ExecuteStatement)
        Dim spec = st.ExecuteSpecification
        Dim proc = TryCast(spec.ExecutableEntity, ExecutableProcedureReference)
        Dim name = If(proc Is Nothing OrElse proc.ProcedureReference.ProcedureReference Is Nothing, "", proc.ProcedureReference.ProcedureReference.Name.BaseIdentifier.Value)
        If name.ToLowerInvariant().StartsWith("sp_tablecollations") Then
            ' SqlBulkCopy asks for each column's collation: colid, name, tds_collation, collation_name
            Dim tname = CStr(Scalar(proc.Parameters(0).ParameterValue, "text")).Split("."c).Last()
            Dim rows As New List(Of Object())
            Using cmd As New NpgsqlCommand("SELECT attnum::int, attname::text FROM pg_attribute WHERE attrelid = to_regclass($1) AND attnum > 0 AND NOT attisdropped ORDER BY attnum", Db, Tx)
                cmd.Parameters.Add(New NpgsqlParameter() With {.Value = Translator.Unquote(tname).ToLowerInvariant()})
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        ' Every column, numeric ones included, reports the same fixed collation,
                        ' whereas SQL Server gives non-character columns no collation.
                        rows.Add({r.GetInt32(0), OrigName(r.GetString(1)), Collation, "SQL_Latin1_General_CP1_CI_AS"})
                    End While
                End Using
            End Using
            WriteResult(W, New List(Of String) From {"colid", "name", "tds_collation", "collation_name"}, New List(Of String) From {"integer", "text", "bytea", "text"}, rows)
            W.Done(DoneTok, &H11, &HC1, rows.Count)
            Return
        End If
        ' Any stored procedure other than these two gets error 2812, as if it did not exist.
        If name.ToLowerInvariant() <> "sp_getapplock" Then Throw New TsqlError(2812, "Could not find stored procedure '" & name & "'.", 16, 62)
        Dim resource As Object = Nothing
        For Each p In proc.Parameters
            If p.Variable Is Nothing OrElse p.Variable.Name.ToLowerInvariant() = "@resource" Then resource = Scalar(p.ParameterValue, "text") : Exit For
        Next
        ' Lock mode, owner and timeout arguments are ignored, so the lock is exclusive and waits
        ' without limit. With no transaction open it is held by the session, whereas SQL Server's
        ' default owner, Transaction, requires an open transaction. The return status variable is
        ' always set to 0.
        RunScalar("SELECT pg_advisory_" & If(Tx Is Nothing, "", "xact_") & "lock(hashtext($1))", {resource})
        If spec.Variable IsNot Nothing AndAlso Vars.ContainsKey(spec.Variable.Name) Then Vars(spec.Variable.Name).Value = 0
    End Sub

    ' Translates tokens a..b; variables become $n parameters collected in slots.
    Private Function Translate(a As Integer, b As Integer, slots As List(Of VarSlot), Optional skip As HashSet(Of Integer) = Nothing) As String
        Dim tr As New Translator(Toks) With {.EmptyAsZero = EmptyAsZero}
        If skip IsNot Nothing Then tr.Skip = skip
        Dim idx As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        tr.IsStringVar = Function(n)
                             Dim s As VarSlot = Nothing
                             Return Vars.TryGetValue(n, s) AndAlso s.IsString
                         End Function
        tr.VarRef = Function(n)
                        Select Case n.ToLowerInvariant()
                            Case "@@identity" : Return "scope_identity()"
                            Case "@@trancount" : Return If(Tx Is Nothing, "0", "1")
                            ' @@ERROR always reads 0 and @@SPID always reads 51, and @@TRANCOUNT
                            ' is 0 or 1, never counting nested BEGIN TRANSACTIONs.
                            Case "@@error" : Return "0"
                            Case "@@spid" : Return "51"
                            Case "@@version" : Return "'Microsoft SQL Server 2022 (stand-in on PostgreSQL)'"
                        End Select
                        Dim slot As VarSlot = Nothing
                        If n.ToLowerInvariant() = "@@rowcount" Then
                            slot = New VarSlot With {.Value = CInt(RowCount), .PgType = "integer"}
                        ElseIf Not Vars.TryGetValue(n, slot) Then
                            Throw New TsqlError(137, "Must declare the scalar variable """ & n & """.", 15)
                        End If
                        If slot.TableName IsNot Nothing Then Return slot.TableName
                        Dim k As Integer
                        If Not idx.TryGetValue(n, k) Then
                            slots.Add(slot) : k = slots.Count : idx(n) = k
                        End If
                        Return "$" & k
                    End Function
        Return tr.Range(a, b)
    End Function

    Private Function Scalar(e As TSqlFragment, pgType As String) As Object
        Dim slots As New List(Of VarSlot)
        Dim sql = Translate(e.FirstTokenIndex, e.LastTokenIndex, slots)
        If pgType IsNot Nothing Then sql = "CAST((" & sql & ") AS " & pgType & ")"
        Return RunScalar("SELECT " & sql, slots)
    End Function

    Private Function Pred(e As BooleanExpression) As Boolean
        Dim slots As New List(Of VarSlot)
        Dim a = e.FirstTokenIndex, pv = a - 1 ' ScriptDom leaves the EXISTS keyword out of a leading EXISTS(...) predicate
        While pv >= 0 AndAlso Toks(pv).TokenType = TSqlTokenType.WhiteSpace : pv -= 1 : End While
        If pv >= 0 AndAlso Toks(pv).TokenType = TSqlTokenType.Exists Then a = pv
        Dim sql = "SELECT CASE WHEN " & Translate(a, e.LastTokenIndex, slots) & " THEN 1 ELSE 0 END"
        Return CInt(RunScalar(sql, slots)) = 1
    End Function

    Private Function RunScalar(sql As String, vals As IEnumerable(Of Object)) As Object
        Return RunScalar(sql, vals.Select(Function(v) New VarSlot With {.Value = If(v, DBNull.Value), .PgType = "x"}).ToList())
    End Function

    Private Function RunScalar(sql As String, slots As List(Of VarSlot)) As Object
        Dim result As Object = Nothing
        WithRetry(sql, slots, Sub(cmd) result = cmd.ExecuteScalar())
        Return If(result, DBNull.Value)
    End Function

    Private Sub RunPlain(sql As String)
        WithRetry(sql, New List(Of VarSlot), Sub(cmd) cmd.ExecuteNonQuery())
    End Sub

    ' Runs a command (inside a savepoint when a transaction is open); values from the client are bound untyped
    ' first so PostgreSQL converts them like SQL Server's implicit conversions, typed on a second try.
    Private Sub WithRetry(sql As String, slots As List(Of VarSlot), body As Action(Of NpgsqlCommand))
        If Verbose Then Console.Error.WriteLine("  pg: " & sql & " | " & String.Join(", ", slots.Select(Function(x) ToText(x.Value))))
        Dim untypedFirst = slots.Any(Function(s) s.PgType Is Nothing)
        Dim firstError As PostgresException = Nothing
        For attempt = If(untypedFirst, 0, 1) To 1
            If Tx IsNot Nothing Then Tx.Save("tds_sp")
            Try
                Using cmd As New NpgsqlCommand(sql, Db, Tx)
                    For Each sl In slots
                        cmd.Parameters.Add(Bind(sl, attempt = 1))
                    Next
                    body(cmd)
                End Using
                If Tx IsNot Nothing Then Tx.Release("tds_sp")
                Return
            Catch ex As PostgresException
                If Tx IsNot Nothing Then Tx.Rollback("tds_sp")
                ' a client's '' that PostgreSQL reads into a number (the parameter the error names) is 0, as SQL Server reads it
                Dim n = CInt("0" & Text.RegularExpressions.Regex.Match(If(ex.Where, ""), "parameter \$(\d+)").Groups(1).Value)
                If ex.SqlState = "22P02" AndAlso n > 0 AndAlso "".Equals(slots(n - 1).Value) Then slots(n - 1) = New VarSlot With {.Value = 0} : attempt -= 1 : Continue For
                If attempt = 1 AndAlso firstError IsNot Nothing AndAlso firstError.SqlState <> "42P18" AndAlso firstError.SqlState <> "42P08" Then Throw firstError
                If attempt = 1 OrElse Not {"42P18", "42P08", "42725", "42883", "42804", "22P02", "22007", "22008"}.Contains(ex.SqlState) Then Throw
                firstError = ex
            End Try
        Next
    End Sub

    Private Shared Function Bind(s As VarSlot, typed As Boolean) As NpgsqlParameter
        Dim v = s.Value
        Dim p As New NpgsqlParameter()
        If TypeOf v Is Byte() Then
            p.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Bytea : p.Value = v : Return p
        End If
        If Not typed AndAlso s.PgType Is Nothing Then
            p.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Unknown
            p.Value = If(TypeOf v Is DBNull, CObj(DBNull.Value), ToText(v))
            Return p
        End If
        If TypeOf v Is Boolean Then v = If(CBool(v), 1S, 0S)
        If s.IsString AndAlso s.PgType Is Nothing Then p.DataTypeName = "citext"
        If TypeOf v Is DBNull AndAlso s.PgType IsNot Nothing AndAlso s.PgType <> "x" Then
            p.DataTypeName = s.PgType.Split("("c)(0)
        ElseIf TypeOf v Is DBNull AndAlso s.ClientType IsNot Nothing Then
            p.DataTypeName = If(s.IsString, "citext", s.ClientType.Split("("c)(0))
        End If
        p.Value = v
        Return p
    End Function

    Shared Function ToText(v As Object) As String
        Select Case True
            Case TypeOf v Is Boolean : Return If(CBool(v), "1", "0")
            Case TypeOf v Is DateTime : Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.FFFFFFF", Inv)
            Case TypeOf v Is TimeSpan : Return CType(v, TimeSpan).ToString("c", Inv)
            Case TypeOf v Is Double : Return CDbl(v).ToString("R", Inv)
        End Select
        Return Convert.ToString(v, Inv)
    End Function

    ' A statement that fails on '' meeting a numeric column runs again with '' read as 0, as SQL Server converts it.
    Private Sub RunStatement(st As TSqlStatement)
        ' SQL Server reads '' as 0 only for integer and float types and fails to convert it to
        ' decimal or numeric, whereas here a numeric target also gets 0.
        Try
            RunStatementOnce(st)
        Catch ex As PostgresException When ex.SqlState = "22P02" AndAlso Not EmptyAsZero AndAlso
                Text.RegularExpressions.Regex.IsMatch(ex.MessageText, "type (numeric|integer|bigint|smallint|double precision|real): """"$")
            EmptyAsZero = True
            Try
                RunStatementOnce(st)
            Finally
                EmptyAsZero = False
            End Try
        End Try
    End Sub

    Private Sub RunStatementOnce(st As TSqlStatement)
        Dim slots As New List(Of VarSlot)
        Dim skip As New HashSet(Of Integer)
        Dim us = If(TypeOf st Is UpdateStatement, DirectCast(st, UpdateStatement).UpdateSpecification, Nothing)
        Dim outInto As String = Nothing
        If us IsNot Nothing Then
            ' SET alias.col = ...  ->  SET col = ...
            For Each sc In us.SetClauses
                Dim a = TryCast(sc, AssignmentSetClause)
                If a IsNot Nothing AndAlso a.Column IsNot Nothing AndAlso a.Column.MultiPartIdentifier.Count > 1 Then
                    For k = a.Column.FirstTokenIndex To a.Column.MultiPartIdentifier.Identifiers.Last().FirstTokenIndex - 1
                        skip.Add(k)
                    Next
                End If
            Next
            ' OUTPUT INSERTED.x INTO @t  ->  WITH o AS (UPDATE ... RETURNING x) INSERT INTO temp table
            Dim oc = us.OutputIntoClause
            If oc IsNot Nothing AndAlso TypeOf oc.IntoTable Is VariableTableReference Then
                For k = oc.FirstTokenIndex To oc.LastTokenIndex
                    skip.Add(k)
                Next
                Dim cols = oc.SelectColumns.Select(Function(c)
                                                       Dim cr = TryCast(TryCast(c, SelectScalarExpression)?.Expression, ColumnReferenceExpression)
                                                       Return If(cr IsNot Nothing, Translator.Ident(cr.MultiPartIdentifier.Identifiers.Last().Value), "*")
                                                   End Function)
                outInto = Translate(DirectCast(oc.IntoTable, VariableTableReference).Variable.FirstTokenIndex, DirectCast(oc.IntoTable, VariableTableReference).Variable.LastTokenIndex, slots) &
                    " SELECT * FROM tds_out"
                outInto = " RETURNING " & String.Join(", ", cols) & ") INSERT INTO " & outInto
            End If
        End If
        Dim sql = If(us IsNot Nothing AndAlso us.FromClause IsNot Nothing, JoinUpdate(st, us, slots, skip), Nothing)
        If sql Is Nothing Then sql = Translate(st.FirstTokenIndex, st.LastTokenIndex, slots, skip)
        If outInto IsNot Nothing Then sql = "WITH tds_out AS (" & sql & outInto
        Dim cur = 0
        If TypeOf st Is SelectStatement Then cur = &HC1
        If TypeOf st Is InsertStatement Then cur = &HC3
        If TypeOf st Is DeleteStatement Then cur = &HC4
        If TypeOf st Is UpdateStatement Then cur = &HC5
        Dim fieldCount = 0
        Dim rows As New List(Of Object())
        Dim pgNames As New List(Of String), pgTypes As New List(Of String)
        Dim affected As Integer = 0
        WithRetry(sql, slots, Sub(cmd)
                                  rows.Clear() : pgNames.Clear() : pgTypes.Clear()
                                  Using r = cmd.ExecuteReader()
                                      fieldCount = r.FieldCount
                                      For k = 0 To fieldCount - 1
                                          pgNames.Add(r.GetName(k)) : pgTypes.Add(r.GetDataTypeName(k))
                                      Next
                                      While r.Read()
                                          Dim row(fieldCount - 1) As Object
                                          For k = 0 To fieldCount - 1
                                              Try
                                                  row(k) = r.GetValue(k)
                                              Catch ex As InvalidCastException
                                                  row(k) = r.GetFieldValue(Of String)(k)
                                              Catch ex As OverflowException
                                                  row(k) = r.GetFieldValue(Of String)(k)
                                              End Try
                                          Next
                                          rows.Add(row)
                                      End While
                                      affected = r.RecordsAffected
                                  End Using
                              End Sub)
        If FmtOnly Then rows.Clear()
        If fieldCount > 0 Then
            WriteResult(W, ResultNames(st, pgNames, pgTypes), pgTypes, rows)
            RowCount = rows.Count
            W.Done(DoneTok, &H11, If(cur = 0, &HC1, cur), rows.Count)
        Else
            RowCount = Math.Max(0, affected)
            If cur = 0 Then Return
            W.Done(DoneTok, If(NoCount, &H1, &H11), cur, RowCount)
        End If
    End Sub

    ' UPDATE a SET ... FROM t a INNER JOIN x ON c WHERE w  ->  UPDATE t a SET ... FROM x WHERE (c) AND (w)
    Private Function JoinUpdate(st As TSqlStatement, us As UpdateSpecification, slots As List(Of VarSlot), skip As HashSet(Of Integer)) As String
        Dim target = TryCast(us.Target, NamedTableReference)
        Dim j = If(us.FromClause.TableReferences.Count = 1, TryCast(us.FromClause.TableReferences(0), QualifiedJoin), Nothing)
        If target Is Nothing OrElse j Is Nothing OrElse j.QualifiedJoinType <> QualifiedJoinType.Inner Then Return Nothing
        Dim first = TryCast(j.FirstTableReference, NamedTableReference)
        Dim tname = target.SchemaObject.BaseIdentifier.Value
        If first Is Nothing OrElse Not (String.Equals(If(first.Alias?.Value, ""), tname, StringComparison.OrdinalIgnoreCase) OrElse
                                        String.Equals(first.SchemaObject.BaseIdentifier.Value, tname, StringComparison.OrdinalIgnoreCase)) Then Return Nothing
        Dim tr = Function(f As TSqlFragment) Translate(f.FirstTokenIndex, f.LastTokenIndex, slots, skip)
        Dim sb As New StringBuilder()
        If us.FirstTokenIndex > st.FirstTokenIndex Then sb.Append(Translate(st.FirstTokenIndex, us.FirstTokenIndex - 1, slots, skip))
        sb.Append("UPDATE ").Append(tr(first)).Append(" SET ")
        sb.Append(Translate(us.SetClauses(0).FirstTokenIndex, us.SetClauses(us.SetClauses.Count - 1).LastTokenIndex, slots, skip))
        sb.Append(" FROM ").Append(tr(j.SecondTableReference)).Append(" WHERE (").Append(tr(j.SearchCondition)).Append(")")
        If us.WhereClause IsNot Nothing Then sb.Append(" AND (").Append(tr(us.WhereClause.SearchCondition)).Append(")")
        Return sb.ToString()
    End Function

    ' Result column names as SQL Server gives them: alias or column name as the query writes it, "" for
    ' unnamed expressions, the table's own spelling for * columns. GROUPING(x) columns are marked tinyint in pgTypes.
    Private Function ResultNames(st As TSqlStatement, pgNames As List(Of String), pgTypes As List(Of String)) As List(Of String)
        Dim res = pgNames.Select(Function(n) If(n = "?column?", "", OrigName(n))).ToList()
        Dim sel = TryCast(st, SelectStatement)
        If sel Is Nothing Then Return res
        Dim qe = sel.QueryExpression
        While Not TypeOf qe Is QuerySpecification
            If TypeOf qe Is BinaryQueryExpression Then
                qe = DirectCast(qe, BinaryQueryExpression).FirstQueryExpression
            ElseIf TypeOf qe Is QueryParenthesisExpression Then
                qe = DirectCast(qe, QueryParenthesisExpression).QueryExpression
            Else
                Return res
            End If
        End While
        Dim els = DirectCast(qe, QuerySpecification).SelectElements
        For k = 0 To If(els.Count = pgTypes.Count, els.Count - 1, -1)
            Dim fc = TryCast(TryCast(els(k), SelectScalarExpression)?.Expression, FunctionCall)
            If fc IsNot Nothing AndAlso fc.FunctionName.Value.ToUpperInvariant() = "GROUPING" Then pgTypes(k) = "tinyint"
        Next
        Dim named As New List(Of String)
        For Each el In els
            If TypeOf el Is SelectStarExpression Then
                named.Add(Nothing)
            ElseIf TypeOf el Is SelectScalarExpression Then
                Dim s = DirectCast(el, SelectScalarExpression)
                If s.ColumnName IsNot Nothing Then
                    named.Add(s.ColumnName.Value)
                ElseIf TypeOf s.Expression Is ColumnReferenceExpression AndAlso DirectCast(s.Expression, ColumnReferenceExpression).MultiPartIdentifier IsNot Nothing Then
                    named.Add(OrigName(DirectCast(s.Expression, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value))
                Else
                    named.Add("")
                End If
            Else
                named.Add("")
            End If
        Next
        Dim firstStar = named.IndexOf(Nothing), lastStar = named.LastIndexOf(Nothing)
        If firstStar < 0 Then
            If named.Count = res.Count Then Return named
            Return res
        End If
        For k = 0 To firstStar - 1
            If k < res.Count Then res(k) = named(k)
        Next
        For k = lastStar + 1 To named.Count - 1
            Dim j = res.Count - (named.Count - k)
            If j >= 0 Then res(j) = named(k)
        Next
        Return res
    End Function
End Class
