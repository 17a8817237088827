' SqlServer stand-in: translates a range of T-SQL tokens (from ScriptDom's token stream) into PostgreSQL text.
' Part of stubs/SqlServer, the stand-in for Microsoft SQL Server.
Public Class Translator
    Private ReadOnly T As IList(Of TSqlParserToken)
    Public VarRef As Func(Of String, String)
    Public IsStringVar As Func(Of String, Boolean) = Function(n) False
    Public Skip As New HashSet(Of Integer)
    Public EmptyAsZero As Boolean ' '' literals written as '0' (SQL Server converts '' to 0 for numeric columns)

    ' Words PostgreSQL reserves that may be table/column names: such names are written quoted, lower case.
    Shared ReadOnly Reserved As New HashSet(Of String)(("all analyse analyze and any array as asc asymmetric both case cast check collate column constraint create " &
        "current_catalog current_date current_role current_time current_timestamp current_user default deferrable desc distinct do else end except " &
        "false fetch for foreign from grant group having in initially intersect into lateral leading limit localtime localtimestamp not null offset on " &
        "only or order placing primary references returning select session_user some symmetric system_user table then to trailing true union unique " &
        "user using variadic when where window with authorization binary collation concurrently cross current_schema freeze full ilike inner is isnull " &
        "join left like natural notnull outer overlaps right similar tablesample verbose").Split(" "c))
    ' Of those, the ones T-SQL lets through unquoted.
    Shared ReadOnly BareReserved As New HashSet(Of String)("analyse analyze array asymmetric both current_catalog current_role do freeze ilike isnull lateral leading limit localtime localtimestamp notnull offset only overlaps placing returning similar symmetric tablesample trailing variadic verbose window collation concurrently".Split(" "c))

    Sub New(tokens As IList(Of TSqlParserToken))
        T = tokens
    End Sub

    Public Shared Function Ident(name As String) As String
        Dim lw = name.ToLowerInvariant()
        If Text.RegularExpressions.Regex.IsMatch(name, "^[A-Za-z_][A-Za-z0-9_]*$") AndAlso Not Reserved.Contains(lw) Then Return name
        Return """" & lw.Replace("""", """""") & """"
    End Function

    Public Shared Function Unquote(s As String) As String
        If s.StartsWith("[") Then Return s.Substring(1, s.Length - 2).Replace("]]", "]")
        If s.StartsWith("""") Then Return s.Substring(1, s.Length - 2).Replace("""""", """")
        Return s
    End Function

    ' T-SQL type name -> PostgreSQL type. Table columns (ddl) keep text case-insensitive (citext).
    Public Shared Function MapType(typeText As String, ddl As Boolean) As String
        Dim t = typeText.Replace("[", "").Replace("]", "").Replace(" ", "").ToLowerInvariant()
        If t.StartsWith("sys.") Then t = t.Substring(4)
        Dim base = t, args = ""
        Dim k = t.IndexOf("("c)
        If k >= 0 Then base = t.Substring(0, k) : args = t.Substring(k + 1).TrimEnd(")"c)
        Dim a = args.Split(","c)
        Select Case base
            Case "int", "integer", "smallint", "tinyint" : Return "integer"
            Case "bigint" : Return "bigint"
            ' A smallint column keeps any value, whereas SQL Server's bit holds only 0, 1 or NULL
            ' and turns every nonzero value into 1.
            Case "bit" : Return "smallint"
            Case "money" : Return "numeric(19,4)"
            Case "smallmoney" : Return "numeric(10,4)"
            Case "decimal", "numeric", "dec"
                If args = "" Then Return "numeric(18,0)"
                Return "numeric(" & a(0) & "," & If(a.Length > 1, a(1), "0") & ")"
            Case "float" : Return If(args <> "" AndAlso Val(args) <= 24, "real", "double precision")
            Case "real" : Return "real"
            Case "datetime" : Return "timestamp(3)"
            Case "smalldatetime" : Return "timestamp(0)"
            Case "datetime2" : Return "timestamp(6)"
            Case "date" : Return "date"
            Case "time" : Return "time(6)"
            ' timestamptz keeps the instant but not the offset, which SQL Server's datetimeoffset
            ' stores with each value.
            Case "datetimeoffset" : Return "timestamptz"
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname", "xml", "sql_variant"
                If ddl Then Return "citext"
                If args = "" OrElse args = "max" OrElse base.Contains("text") OrElse base = "xml" Then Return "text"
                Return "varchar(" & args & ")"
            Case "uniqueidentifier" : Return "uuid"
            Case "binary", "varbinary", "image", "timestamp", "rowversion" : Return "bytea"
        End Select
        Return t
    End Function

    Public Function RawText(a As Integer, b As Integer) As String
        Dim sb As New StringBuilder()
        For i = a To b
            sb.Append(T(i).Text)
        Next
        Return sb.ToString()
    End Function

    Public Function Range(a As Integer, b As Integer) As String
        Dim sb As New StringBuilder()
        Dim i = a
        While i <= b
            If Skip.Contains(i) Then
                i += 1
            Else
                i = One(i, b, sb)
            End If
        End While
        Return sb.ToString()
    End Function

    Private Function Sig(i As Integer) As Boolean
        Dim tt = T(i).TokenType
        Return tt <> TSqlTokenType.WhiteSpace AndAlso tt <> TSqlTokenType.SingleLineComment AndAlso tt <> TSqlTokenType.MultilineComment
    End Function
    Private Function NextSig(i As Integer, b As Integer) As Integer
        For j = i + 1 To b
            If Sig(j) Then Return j
        Next
        Return -1
    End Function
    Private Function PrevSig(i As Integer) As Integer
        For j = i - 1 To 0 Step -1
            If Sig(j) Then Return j
        Next
        Return -1
    End Function
    Private Function MatchParen(i As Integer, b As Integer) As Integer
        Dim depth = 0
        For j = i To b
            If T(j).TokenType = TSqlTokenType.LeftParenthesis Then depth += 1
            If T(j).TokenType = TSqlTokenType.RightParenthesis Then
                depth -= 1
                If depth = 0 Then Return j
            End If
        Next
        Return b
    End Function
    ' Top-level comma-separated pieces of a parenthesised list (a..b exclusive of the parens)
    Private Function SplitArgs(a As Integer, b As Integer) As List(Of Integer())
        Dim res As New List(Of Integer())
        Dim depth = 0, start = a
        For j = a To b
            Dim tt = T(j).TokenType
            If tt = TSqlTokenType.LeftParenthesis Then depth += 1
            If tt = TSqlTokenType.RightParenthesis Then depth -= 1
            If tt = TSqlTokenType.Comma AndAlso depth = 0 Then res.Add({start, j - 1}) : start = j + 1
        Next
        res.Add({start, b})
        Return res
    End Function
    Private Function IsStr(i As Integer) As Boolean
        If i < 0 Then Return False
        Dim tt = T(i).TokenType
        Return tt = TSqlTokenType.AsciiStringLiteral OrElse tt = TSqlTokenType.UnicodeStringLiteral OrElse
            (tt = TSqlTokenType.Variable AndAlso IsStringVar(T(i).Text))
    End Function
    Private Function IsWord(s As String) As Boolean
        Return s.Length > 0 AndAlso (Char.IsLetter(s(0)) OrElse s(0) = "_"c)
    End Function

    Private Function One(i As Integer, b As Integer, sb As StringBuilder) As Integer
        Dim tk = T(i)
        Dim tt = tk.TokenType
        Dim nx = NextSig(i, b)
        Select Case tt
            Case TSqlTokenType.WhiteSpace, TSqlTokenType.SingleLineComment, TSqlTokenType.MultilineComment
                sb.Append(If(tt = TSqlTokenType.SingleLineComment, vbLf, tk.Text))
                Return i + 1
            Case TSqlTokenType.QuotedIdentifier
                Dim name = Unquote(tk.Text)
                ' The dbo and sys prefixes are dropped with their dot, so the name is found
                ' through PostgreSQL's search path rather than in that schema, as SQL Server would
                ' do.
                If (name.ToLowerInvariant() = "dbo" OrElse name.ToLowerInvariant() = "sys") AndAlso nx >= 0 AndAlso T(nx).TokenType = TSqlTokenType.Dot Then Return nx + 1
                sb.Append(Ident(name))
                Return i + 1
            Case TSqlTokenType.UnicodeStringLiteral, TSqlTokenType.AsciiStringLiteral
                sb.Append(If(EmptyAsZero AndAlso tk.Text.TrimStart("N"c, "n"c) = "''", "'0'", tk.Text.Substring(If(tt = TSqlTokenType.UnicodeStringLiteral, 1, 0))))
                Return i + 1
            Case TSqlTokenType.Variable
                sb.Append(VarRef(tk.Text))
                Return i + 1
            Case TSqlTokenType.Plus
                ' The choice rests only on the neighbouring tokens being a string literal or a
                ' variable IsStringVar accepts; SQL Server decides by data type, so two string
                ' columns joined with + stay + here.
                sb.Append(If(IsStr(PrevSig(i)) OrElse IsStr(nx), "||", "+"))
                Return i + 1
            Case TSqlTokenType.Money
                sb.Append(tk.Text.Replace("$", ""))
                Return i + 1
            Case TSqlTokenType.Semicolon
                sb.Append(" ")
                Return i + 1
            Case TSqlTokenType.Top
                Dim limit As String, after As Integer
                If T(nx).TokenType = TSqlTokenType.LeftParenthesis Then
                    Dim c = MatchParen(nx, b)
                    limit = "(" & Range(nx + 1, c - 1) & ")" : after = c + 1
                Else
                    limit = Range(nx, nx) : after = nx + 1
                End If
                Dim j = after, depth = 0
                While j <= b
                    Dim t2 = T(j).TokenType
                    If t2 = TSqlTokenType.LeftParenthesis Then
                        depth += 1
                    ElseIf t2 = TSqlTokenType.RightParenthesis Then
                        If depth = 0 Then Exit While
                        depth -= 1
                    ElseIf depth = 0 AndAlso (t2 = TSqlTokenType.Union OrElse t2 = TSqlTokenType.Except OrElse t2 = TSqlTokenType.Intersect OrElse
                            t2 = TSqlTokenType.Semicolon OrElse t2 = TSqlTokenType.Option OrElse t2 = TSqlTokenType.For) Then
                        Exit While
                    End If
                    j += 1
                End While
                sb.Append(Range(after, j - 1)).Append(" LIMIT ").Append(limit).Append(" ")
                Return j
            Case TSqlTokenType.With, TSqlTokenType.Option
                ' Table hints and OPTION(...) are skipped whole, parentheses included, while SQL
                ' Server applies them.
                If nx >= 0 AndAlso T(nx).TokenType = TSqlTokenType.LeftParenthesis Then Return MatchParen(nx, b) + 1 ' table hints / OPTION(...)
            Case TSqlTokenType.Insert
                sb.Append(tk.Text)
                If nx >= 0 AndAlso T(nx).TokenType <> TSqlTokenType.Into Then sb.Append(" INTO")
                Return i + 1
            Case TSqlTokenType.Collate
                ' Any named collation becomes "C", which compares byte by byte and
                ' case-sensitively, unlike the collation SQL Server would apply.
                sb.Append("COLLATE ""C""")
                Return nx + 1
            Case TSqlTokenType.Identifier
                Dim lw = tk.Text.ToLowerInvariant()
                ' Same dbo/sys prefix drop as for quoted names.
                If (lw = "dbo" OrElse lw = "sys") AndAlso nx >= 0 AndAlso T(nx).TokenType = TSqlTokenType.Dot Then Return nx + 1
                If lw = "apply" AndAlso PrevSig(i) >= 0 AndAlso T(PrevSig(i)).TokenType = TSqlTokenType.Cross Then sb.Append("JOIN LATERAL") : Return i + 1
                If nx < 0 OrElse T(nx).TokenType <> TSqlTokenType.LeftParenthesis Then
                    sb.Append(If(BareReserved.Contains(lw), """" & lw & """", tk.Text))
                    Return i + 1
                End If
        End Select
        If nx >= 0 AndAlso T(nx).TokenType = TSqlTokenType.LeftParenthesis AndAlso IsWord(tk.Text) Then Return Func(i, nx, b, sb)
        sb.Append(tk.Text)
        Return i + 1
    End Function

    ' Function call at i with its "(" at p.
    Private Function Func(i As Integer, p As Integer, b As Integer, sb As StringBuilder) As Integer
        Dim lw = T(i).Text.ToLowerInvariant()
        Dim c = MatchParen(p, b)
        Select Case lw
            Case "isnull"
                sb.Append("COALESCE") : Return i + 1
            Case "count_big"
                sb.Append("count") : Return i + 1
            Case "count"
                sb.Append("(count(").Append(Range(p + 1, c - 1)).Append(")::int)") : Return c + 1
            Case "getdate", "current_timestamp"
                sb.Append("getdate()") : Return c + 1
            Case "dateadd", "datediff", "datepart", "datename"
                Dim f = NextSig(p, c)
                sb.Append(lw).Append("('").Append(T(f).Text.ToLowerInvariant()).Append("'").Append(Range(f + 1, c)) : Return c + 1
            Case "convert", "try_convert"
                Dim args = SplitArgs(p + 1, c - 1)
                Dim typ = MapType(RawText(args(0)(0), args(0)(1)), False)
                sb.Append(CastText(lw = "try_convert", Range(args(1)(0), args(1)(1)), typ)) : Return c + 1
            Case "cast", "try_cast"
                Dim depth = 0, asAt = -1
                For j = p + 1 To c - 1
                    If T(j).TokenType = TSqlTokenType.LeftParenthesis Then depth += 1
                    If T(j).TokenType = TSqlTokenType.RightParenthesis Then depth -= 1
                    If depth = 0 AndAlso T(j).TokenType = TSqlTokenType.As Then asAt = j
                Next
                sb.Append(CastText(lw = "try_cast", Range(p + 1, asAt - 1), MapType(RawText(asAt + 1, c - 1), False))) : Return c + 1
            Case "iif"
                Dim args = SplitArgs(p + 1, c - 1)
                sb.Append("(CASE WHEN ").Append(Range(args(0)(0), args(0)(1))).Append(" THEN ").Append(Range(args(1)(0), args(1)(1))) _
                  .Append(" ELSE ").Append(Range(args(2)(0), args(2)(1))).Append(" END)")
                Return c + 1
        End Select
        sb.Append(T(i).Text)
        Return i + 1
    End Function

    Private Shared Function CastText(isTry As Boolean, expr As String, typ As String) As String
        If Not isTry Then Return "CAST(" & expr & " AS " & typ & ")"
        Dim fn = "try_numeric"
        If typ.StartsWith("timestamp") OrElse typ = "date" Then fn = "try_timestamp"
        ' For string, uuid and bytea targets TRY_CONVERT and TRY_CAST become a plain CAST, which
        ' raises an error on a bad value where SQL Server gives NULL.
        If typ.StartsWith("varchar") OrElse typ = "text" OrElse typ = "uuid" OrElse typ = "bytea" Then Return "CAST(" & expr & " AS " & typ & ")"
        Return "CAST(" & fn & "((" & expr & ")::text) AS " & typ & ")"
    End Function
End Class
