' SqlServer stand-in: creates a company database in PostgreSQL from the T-SQL schema script (CREATE TABLE with
' IDENTITY, money, nvarchar(max), datetime, bit, image, uniqueidentifier, PRIMARY KEY, DEFAULT ...) plus the helper
' functions the translated SQL calls (getdate, scope_identity, dateadd, ...). Part of stubs/SqlServer.
Public Module Schema
    ''' <summary>
    ''' getdate here rounds to hundredths of a second, while SQL Server's datetime steps by .000,
    ''' .003 or .007 seconds; datalength of text counts UTF-8 bytes, whereas SQL Server gives 2
    ''' bytes per nvarchar character; object_id ignores its second argument, so a name of any
    ''' relation kind returns an id, whereas SQL Server returns NULL when the type does not match.
    ''' </summary>
    Public Const HelperSql As String = "
CREATE EXTENSION IF NOT EXISTS citext;
CREATE TABLE IF NOT EXISTS tds_names (lname text PRIMARY KEY, name text NOT NULL);
CREATE OR REPLACE FUNCTION getdate() RETURNS timestamp LANGUAGE sql STABLE AS $$ SELECT localtimestamp(2)::timestamp $$;
CREATE OR REPLACE FUNCTION sysdatetime() RETURNS timestamp(6) LANGUAGE sql STABLE AS $$ SELECT localtimestamp $$;
CREATE OR REPLACE FUNCTION getutcdate() RETURNS timestamp LANGUAGE sql STABLE AS $$ SELECT (now() AT TIME ZONE 'utc')::timestamp(2) $$;
CREATE OR REPLACE FUNCTION sysutcdatetime() RETURNS timestamp LANGUAGE sql STABLE AS $$ SELECT now() AT TIME ZONE 'utc' $$;
CREATE OR REPLACE FUNCTION newid() RETURNS uuid LANGUAGE sql VOLATILE AS $$ SELECT gen_random_uuid() $$;
CREATE OR REPLACE FUNCTION scope_identity() RETURNS bigint LANGUAGE plpgsql VOLATILE AS $$ BEGIN RETURN lastval(); EXCEPTION WHEN others THEN RETURN NULL; END $$;
CREATE OR REPLACE FUNCTION len(text) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT length(rtrim($1)) $$;
CREATE OR REPLACE FUNCTION datalength(text) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT octet_length($1) $$;
CREATE OR REPLACE FUNCTION datalength(bytea) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT octet_length($1) $$;
CREATE OR REPLACE FUNCTION charindex(text, text, int DEFAULT 1) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT CASE WHEN strpos(lower(substr($2, $3)), lower($1)) = 0 THEN 0 ELSE strpos(lower(substr($2, $3)), lower($1)) + $3 - 1 END $$;
CREATE OR REPLACE FUNCTION object_id(text, text DEFAULT NULL) RETURNS int LANGUAGE sql STABLE AS $$ SELECT to_regclass(lower(regexp_replace(replace(replace($1, '[', ''), ']', ''), '^dbo\.', '', 'i')))::oid::int $$;
CREATE OR REPLACE FUNCTION year(timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT extract(year FROM $1)::int $$;
CREATE OR REPLACE FUNCTION month(timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT extract(month FROM $1)::int $$;
CREATE OR REPLACE FUNCTION day(timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT extract(day FROM $1)::int $$;
CREATE OR REPLACE FUNCTION tsql_part(text) RETURNS text LANGUAGE sql IMMUTABLE AS $$ SELECT CASE lower($1)
  WHEN 'yy' THEN 'year' WHEN 'yyyy' THEN 'year' WHEN 'qq' THEN 'quarter' WHEN 'q' THEN 'quarter' WHEN 'mm' THEN 'month' WHEN 'm' THEN 'month'
  WHEN 'dd' THEN 'day' WHEN 'd' THEN 'day' WHEN 'dy' THEN 'dayofyear' WHEN 'y' THEN 'dayofyear' WHEN 'wk' THEN 'week' WHEN 'ww' THEN 'week'
  WHEN 'dw' THEN 'weekday' WHEN 'hh' THEN 'hour' WHEN 'mi' THEN 'minute' WHEN 'n' THEN 'minute' WHEN 'ss' THEN 'second' WHEN 's' THEN 'second'
  WHEN 'ms' THEN 'millisecond' ELSE lower($1) END $$;
CREATE OR REPLACE FUNCTION dateadd(text, numeric, timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$ SELECT CASE tsql_part($1)
  WHEN 'year' THEN $3 + trunc($2)::int * interval '1 year' WHEN 'quarter' THEN $3 + trunc($2)::int * interval '3 months'
  WHEN 'month' THEN $3 + trunc($2)::int * interval '1 month' WHEN 'week' THEN $3 + trunc($2)::int * interval '7 days'
  WHEN 'hour' THEN $3 + trunc($2)::int * interval '1 hour' WHEN 'minute' THEN $3 + trunc($2)::int * interval '1 minute'
  WHEN 'second' THEN $3 + trunc($2)::int * interval '1 second' WHEN 'millisecond' THEN $3 + trunc($2)::int * interval '1 millisecond'
  ELSE $3 + trunc($2)::int * interval '1 day' END $$;
CREATE OR REPLACE FUNCTION datediff(text, timestamp, timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT CASE tsql_part($1)
  WHEN 'year' THEN extract(year FROM $3)::int - extract(year FROM $2)::int
  WHEN 'quarter' THEN (extract(year FROM $3)::int * 4 + extract(quarter FROM $3)::int) - (extract(year FROM $2)::int * 4 + extract(quarter FROM $2)::int)
  WHEN 'month' THEN (extract(year FROM $3)::int * 12 + extract(month FROM $3)::int) - (extract(year FROM $2)::int * 12 + extract(month FROM $2)::int)
  WHEN 'week' THEN ((date_trunc('day', $3)::date - extract(dow FROM $3)::int) - (date_trunc('day', $2)::date - extract(dow FROM $2)::int)) / 7
  WHEN 'hour' THEN (extract(epoch FROM date_trunc('hour', $3)) - extract(epoch FROM date_trunc('hour', $2)))::int / 3600
  WHEN 'minute' THEN (extract(epoch FROM date_trunc('minute', $3)) - extract(epoch FROM date_trunc('minute', $2)))::int / 60
  WHEN 'second' THEN (extract(epoch FROM date_trunc('second', $3)) - extract(epoch FROM date_trunc('second', $2)))::int
  WHEN 'millisecond' THEN (extract(epoch FROM $3 - $2) * 1000)::int
  ELSE $3::date - $2::date END $$;
CREATE OR REPLACE FUNCTION datepart(text, timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT CASE tsql_part($1)
  WHEN 'dayofyear' THEN extract(doy FROM $2)::int WHEN 'weekday' THEN extract(dow FROM $2)::int + 1
  WHEN 'millisecond' THEN (extract(milliseconds FROM $2)::int % 1000) ELSE extract(field FROM $2)::int END
  FROM (SELECT tsql_part($1) AS field) f $$;
CREATE OR REPLACE FUNCTION try_numeric(text) RETURNS numeric LANGUAGE plpgsql IMMUTABLE AS $$ BEGIN RETURN $1::numeric; EXCEPTION WHEN others THEN RETURN NULL; END $$;
CREATE OR REPLACE FUNCTION try_timestamp(text) RETURNS timestamp LANGUAGE plpgsql STABLE AS $$ BEGIN RETURN $1::timestamp; EXCEPTION WHEN others THEN RETURN NULL; END $$;
CREATE OR REPLACE FUNCTION ltrim(citext) RETURNS citext LANGUAGE sql IMMUTABLE AS $$ SELECT ltrim($1::text)::citext $$;
CREATE OR REPLACE FUNCTION rtrim(citext) RETURNS citext LANGUAGE sql IMMUTABLE AS $$ SELECT rtrim($1::text)::citext $$;
CREATE OR REPLACE FUNCTION upper(citext) RETURNS citext LANGUAGE sql IMMUTABLE AS $$ SELECT upper($1::text)::citext $$;
CREATE OR REPLACE FUNCTION lower(citext) RETURNS citext LANGUAGE sql IMMUTABLE AS $$ SELECT lower($1::text)::citext $$;
CREATE OR REPLACE FUNCTION tsql_concat(citext, citext) RETURNS citext LANGUAGE sql IMMUTABLE AS $$ SELECT $1 || $2 $$;
CREATE OR REPLACE FUNCTION tsql_concat(text, text) RETURNS text LANGUAGE sql IMMUTABLE AS $$ SELECT $1 || $2 $$;
CREATE OR REPLACE FUNCTION tsql_avg_int(bigint[]) RETURNS integer LANGUAGE sql IMMUTABLE AS $$ SELECT CASE WHEN $1[1] = 0 THEN NULL ELSE ($1[2] / $1[1])::int END $$;
CREATE OR REPLACE AGGREGATE public.sum(integer) (SFUNC = int4pl, STYPE = integer, COMBINEFUNC = int4pl, PARALLEL = SAFE);
CREATE OR REPLACE AGGREGATE public.avg(integer) (SFUNC = int4_avg_accum, STYPE = bigint[], FINALFUNC = tsql_avg_int, INITCOND = '{0,0}', COMBINEFUNC = int4_avg_combine, PARALLEL = SAFE);
CREATE OR REPLACE FUNCTION tsql_like(numeric, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS $$ SELECT $1::text ILIKE $2 $$;
CREATE OR REPLACE FUNCTION tsql_notlike(numeric, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS $$ SELECT $1::text NOT ILIKE $2 $$;
CREATE OR REPLACE VIEW databases AS SELECT coalesce(shobj_description(oid, 'pg_database'), datname)::text AS name, oid::int AS database_id FROM pg_database WHERE NOT datistemplate;
DO $$ BEGIN
  CREATE OPERATOR ~~ (LEFTARG = numeric, RIGHTARG = text, FUNCTION = tsql_like);
  CREATE OPERATOR !~~ (LEFTARG = numeric, RIGHTARG = text, FUNCTION = tsql_notlike);
EXCEPTION WHEN duplicate_function THEN NULL; END $$;
DO $$ BEGIN
  CREATE OPERATOR + (LEFTARG = citext, RIGHTARG = citext, FUNCTION = tsql_concat);
  CREATE OPERATOR + (LEFTARG = text, RIGHTARG = text, FUNCTION = tsql_concat);
EXCEPTION WHEN duplicate_function THEN NULL; END $$;
"

    Sub CreateDatabase(name As String, schemaPath As String, replace As Boolean)
        Dim pgName = name.ToLowerInvariant()
        Dim named = "COMMENT ON DATABASE """ & pgName & """ IS '" & name.Replace("'", "''") & "';" ' sys.databases shows the name as given
        Using admin = Pg.Open("postgres")
            Call New NpgsqlCommand(HelperSql & "COMMENT ON DATABASE postgres IS 'master';", admin).ExecuteNonQuery() ' "master" lists the databases too
            Dim exists = New NpgsqlCommand("SELECT 1 FROM pg_database WHERE datname = '" & pgName.Replace("'", "''") & "'", admin).ExecuteScalar() IsNot Nothing
            If exists AndAlso Not replace Then
                Using c = Pg.Open(pgName) : Call New NpgsqlCommand(HelperSql & named, c).ExecuteNonQuery() : End Using ' helpers of a newer stand-in
                Console.WriteLine("database " & name & " exists") : Return
            End If
            If exists Then Call New NpgsqlCommand("DROP DATABASE """ & pgName & """ WITH (FORCE)", admin).ExecuteNonQuery()
            Call New NpgsqlCommand("CREATE DATABASE """ & pgName & """ TEMPLATE template0 ENCODING 'UTF8'", admin).ExecuteNonQuery()
        End Using
        Dim errs As IList(Of ParseError) = Nothing
        Dim script = DirectCast(New TSql160Parser(True).Parse(New StringReader(File.ReadAllText(schemaPath)), errs), TSqlScript)
        For Each e In errs
            Console.Error.WriteLine("schema parse error line " & e.Line & ": " & e.Message)
        Next
        Dim tr As New Translator(script.ScriptTokenStream)
        Dim names As New Dictionary(Of String, String)
        Using c = Pg.Open(pgName)
            Call New NpgsqlCommand(HelperSql & named, c).ExecuteNonQuery()
            Dim count = 0
            For Each b In script.Batches
                For Each st In b.Statements
                    For Each ddl In TableDdl(st, tr, names)
                        Try
                            Call New NpgsqlCommand(ddl, c).ExecuteNonQuery()
                            count += 1
                        Catch ex As PostgresException
                            Console.Error.WriteLine("schema: " & ex.MessageText & " in: " & ddl)
                        End Try
                    Next
                Next
            Next
            For Each kv In names
                Using cmd As New NpgsqlCommand("INSERT INTO tds_names VALUES ($1, $2) ON CONFLICT DO NOTHING", c)
                    cmd.Parameters.Add(New NpgsqlParameter() With {.Value = kv.Key})
                    cmd.Parameters.Add(New NpgsqlParameter() With {.Value = kv.Value})
                    cmd.ExecuteNonQuery()
                End Using
            Next
            Console.WriteLine("database " & name & " created: " & count & " statements")
        End Using
    End Sub

    Private Function Cols(list As IEnumerable(Of ColumnWithSortOrder)) As String
        Return String.Join(", ", list.Select(Function(x) Translator.Ident(x.Column.MultiPartIdentifier.Identifiers.Last().Value)))
    End Function

    Private Function TableDdl(st As TSqlStatement, tr As Translator, names As Dictionary(Of String, String)) As List(Of String)
        Dim res As New List(Of String)
        Select Case True
            Case TypeOf st Is CreateTableStatement
                Dim ct = DirectCast(st, CreateTableStatement)
                Dim tname = ct.SchemaObjectName.BaseIdentifier.Value
                names(tname.ToLowerInvariant()) = tname
                Dim parts As New List(Of String)
                For Each cd In ct.Definition.ColumnDefinitions
                    If names.ContainsKey(cd.ColumnIdentifier.Value.ToLowerInvariant()) = False Then names(cd.ColumnIdentifier.Value.ToLowerInvariant()) = cd.ColumnIdentifier.Value
                    parts.Add(ColumnDdl(cd, tr))
                Next
                ' Only PRIMARY KEY and UNIQUE table constraints are carried over, and in the ALTER
                ' branch also defaults, so FOREIGN KEY and CHECK constraints, which SQL Server
                ' enforces, are dropped.
                For Each tc In ct.Definition.TableConstraints
                    Dim u = TryCast(tc, UniqueConstraintDefinition)
                    If u IsNot Nothing Then parts.Add(If(u.IsPrimaryKey, "PRIMARY KEY (", "UNIQUE (") & Cols(u.Columns) & ")")
                Next
                res.Add("CREATE TABLE " & Translator.Ident(tname) & " (" & String.Join(", ", parts) & ")")
            Case TypeOf st Is AlterTableAddTableElementStatement
                Dim at = DirectCast(st, AlterTableAddTableElementStatement)
                Dim tname = Translator.Ident(at.SchemaObjectName.BaseIdentifier.Value)
                For Each cd In at.Definition.ColumnDefinitions
                    names(cd.ColumnIdentifier.Value.ToLowerInvariant()) = cd.ColumnIdentifier.Value
                    res.Add("ALTER TABLE " & tname & " ADD COLUMN " & ColumnDdl(cd, tr))
                Next
                For Each tc In at.Definition.TableConstraints
                    If TypeOf tc Is DefaultConstraintDefinition Then
                        Dim dc = DirectCast(tc, DefaultConstraintDefinition)
                        res.Add("ALTER TABLE " & tname & " ALTER COLUMN " & Translator.Ident(dc.Column.Value) & " SET DEFAULT " & tr.Range(dc.Expression.FirstTokenIndex, dc.Expression.LastTokenIndex))
                    ElseIf TypeOf tc Is UniqueConstraintDefinition Then
                        Dim u = DirectCast(tc, UniqueConstraintDefinition)
                        res.Add("ALTER TABLE " & tname & " ADD " & If(u.IsPrimaryKey, "PRIMARY KEY (", "UNIQUE (") & Cols(u.Columns) & ")")
                    End If
                Next
            Case TypeOf st Is InsertStatement
                res.Add(tr.Range(st.FirstTokenIndex, st.LastTokenIndex))
            Case TypeOf st Is CreateIndexStatement
                Dim ci = DirectCast(st, CreateIndexStatement)
                ' The index name is not carried over, so PostgreSQL picks its own, and Cols keeps
                ' only column names, so a DESC sort order is lost.
                res.Add("CREATE " & If(ci.Unique, "UNIQUE ", "") & "INDEX ON " & Translator.Ident(ci.OnName.BaseIdentifier.Value) & " (" & Cols(ci.Columns) & ")")
        End Select
        Return res
    End Function

    Function ColumnDdl(cd As ColumnDefinition, tr As Translator) As String
        Dim s = Translator.Ident(cd.ColumnIdentifier.Value) & " "
        If cd.DataType Is Nothing Then Return s & "citext" ' computed column: kept as plain text
        s &= Translator.MapType(tr.RawText(cd.DataType.FirstTokenIndex, cd.DataType.LastTokenIndex), True)
        If cd.IdentityOptions IsNot Nothing Then
            ' Identity becomes GENERATED BY DEFAULT, so explicit values insert without the SET
            ' IDENTITY_INSERT that SQL Server requires; only the seed is carried over, not the
            ' increment.
            s &= " GENERATED BY DEFAULT AS IDENTITY"
            If cd.IdentityOptions.IdentitySeed IsNot Nothing Then s &= " (START WITH " & tr.RawText(cd.IdentityOptions.IdentitySeed.FirstTokenIndex, cd.IdentityOptions.IdentitySeed.LastTokenIndex) & ")"
        End If
        If cd.DefaultConstraint IsNot Nothing Then s &= " DEFAULT " & tr.Range(cd.DefaultConstraint.Expression.FirstTokenIndex, cd.DefaultConstraint.Expression.LastTokenIndex)
        For Each c In cd.Constraints
            If TypeOf c Is NullableConstraintDefinition AndAlso Not DirectCast(c, NullableConstraintDefinition).Nullable Then s &= " NOT NULL"
            If TypeOf c Is UniqueConstraintDefinition Then s &= If(DirectCast(c, UniqueConstraintDefinition).IsPrimaryKey, " PRIMARY KEY", " UNIQUE")
        Next
        Return s
    End Function
End Module
