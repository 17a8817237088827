' SqlServer stand-in: writes a buffered PostgreSQL result as TDS COLMETADATA + ROW tokens, choosing for each
' column the SQL Server type the program reads. Part of stubs/SqlServer, the stand-in for Microsoft SQL Server.
Public Module Results
    Enum ColKind
        Int4
        Int8
        TinyInt
        Bit
        Float8
        Float4
        Money
        Dec
        DateTime
        DateTime2
        DateOnly
        Time
        Guid
        NVarChar
        VarBinary
    End Enum

    Class Col
        Public Kind As ColKind
        Public Prec As Integer, Scale As Integer
        Public Max As Boolean
    End Class

    Function ColumnKind(typeName As String, rows As List(Of Object()), ix As Integer) As Col
        Dim c As New Col()
        Dim tn = typeName.ToLowerInvariant()
        Dim m = Text.RegularExpressions.Regex.Match(tn, "\((\d+)(?:,(\d+))?\)")
        Select Case True
            Case tn = "integer" : c.Kind = ColKind.Int4
            Case tn = "tinyint" : c.Kind = ColKind.TinyInt
            Case tn = "bigint" : c.Kind = ColKind.Int8
            ' A PostgreSQL smallint column is reported as bit, so any nonzero value reads back as
            ' 1, unlike SQL Server, where smallint is a two-byte integer type.
            Case tn = "smallint", tn = "boolean" : c.Kind = ColKind.Bit
            Case tn = "double precision" : c.Kind = ColKind.Float8
            Case tn = "real" : c.Kind = ColKind.Float4
            Case tn.StartsWith("numeric")
                If m.Success Then
                    c.Prec = CInt(m.Groups(1).Value) : c.Scale = If(m.Groups(2).Success, CInt(m.Groups(2).Value), 0)
                    c.Kind = If(c.Prec = 19 AndAlso c.Scale = 4, ColKind.Money, ColKind.Dec)
                Else
                    ' With no declared precision, the scale comes from the largest scale among the
                    ' row values and the precision is fixed at 38, with money chosen when that
                    ' scale is 4 or no value is seen; SQL Server instead reports a column's
                    ' declared type whatever rows it returns.
                    Dim sc = -1
                    For Each r In rows
                        If TypeOf r(ix) Is Decimal Then sc = Math.Max(sc, (Decimal.GetBits(CDec(r(ix)))(3) >> 16) And &HFF)
                    Next
                    c.Kind = If(sc = -1 OrElse sc = 4, ColKind.Money, ColKind.Dec)
                    c.Prec = 38 : c.Scale = Math.Max(sc, 0)
                End If
            Case tn.StartsWith("timestamp")
                c.Kind = If(tn.Contains("with time zone") OrElse (m.Success AndAlso m.Groups(1).Value <> "0" AndAlso m.Groups(1).Value <> "3"), ColKind.DateTime2, ColKind.DateTime)
            Case tn = "date" : c.Kind = ColKind.DateOnly
            Case tn.StartsWith("time"), tn.StartsWith("interval") : c.Kind = ColKind.Time
            Case tn = "uuid" : c.Kind = ColKind.Guid
            Case tn = "bytea" : c.Kind = ColKind.VarBinary
            Case Else : c.Kind = ColKind.NVarChar
        End Select
        ' The max form is chosen only when a returned value exceeds 8000 bytes or 4000 characters,
        ' whereas SQL Server marks a column as max from its declaration, even for short or empty
        ' results.
        If c.Kind = ColKind.VarBinary OrElse c.Kind = ColKind.NVarChar Then
            For Each r In rows
                If TypeOf r(ix) Is Byte() AndAlso DirectCast(r(ix), Byte()).Length > 8000 Then c.Max = True
                If TypeOf r(ix) Is String AndAlso CStr(r(ix)).Length > 4000 Then c.Max = True
            Next
        End If
        Return c
    End Function

    Sub WriteResult(w As TdsWriter, names As List(Of String), types As List(Of String), rows As List(Of Object()))
        Dim cols As New List(Of Col)
        For k = 0 To types.Count - 1
            cols.Add(ColumnKind(types(k), rows, k))
        Next
        w.B(&H81) : w.U16(cols.Count)
        For k = 0 To cols.Count - 1
            Dim c = cols(k)
            w.I32(0) : w.U16(&H9)
            Select Case c.Kind
                Case ColKind.Int4 : w.B(&H26) : w.B(4)
                Case ColKind.Int8 : w.B(&H26) : w.B(8)
                Case ColKind.TinyInt : w.B(&H26) : w.B(1)
                Case ColKind.Bit : w.B(&H68) : w.B(1)
                Case ColKind.Float8 : w.B(&H6D) : w.B(8)
                Case ColKind.Float4 : w.B(&H6D) : w.B(4)
                Case ColKind.Money : w.B(&H6E) : w.B(8)
                Case ColKind.Dec : w.B(&H6A) : w.B(17) : w.B(c.Prec) : w.B(c.Scale)
                Case ColKind.DateTime : w.B(&H6F) : w.B(8)
                Case ColKind.DateTime2 : w.B(&H2A) : w.B(7)
                Case ColKind.DateOnly : w.B(&H28)
                Case ColKind.Time : w.B(&H29) : w.B(7)
                Case ColKind.Guid : w.B(&H24) : w.B(16)
                Case ColKind.NVarChar : w.B(&HE7) : w.U16(If(c.Max, &HFFFF, 8000)) : w.Bytes(Collation)
                Case ColKind.VarBinary : w.B(&HA5) : w.U16(If(c.Max, &HFFFF, 8000))
            End Select
            Dim n = If(names(k), "")
            If n.Length > 128 Then n = n.Substring(0, 128)
            w.BVarChar(n)
        Next
        For Each r In rows
            w.B(&HD1)
            For k = 0 To cols.Count - 1
                WriteValue(w, cols(k), r(k))
            Next
        Next
    End Sub

    Private Sub WriteValue(w As TdsWriter, c As Col, v As Object)
        If v Is Nothing OrElse TypeOf v Is DBNull Then
            Select Case c.Kind
                Case ColKind.NVarChar, ColKind.VarBinary
                    If c.Max Then w.I64(-1) Else w.U16(&HFFFF)
                Case Else : w.B(0)
            End Select
            Return
        End If
        Select Case c.Kind
            Case ColKind.Int4 : w.B(4) : w.I32(Convert.ToInt32(v))
            Case ColKind.Int8 : w.B(8) : w.I64(Convert.ToInt64(v))
            Case ColKind.TinyInt : w.B(1) : w.B(Convert.ToInt32(v))
            Case ColKind.Bit : w.B(1) : w.B(If(Convert.ToInt64(v) <> 0, 1, 0))
            Case ColKind.Float8 : w.B(8) : w.Bytes(BitConverter.GetBytes(Convert.ToDouble(v)))
            Case ColKind.Float4 : w.B(4) : w.Bytes(BitConverter.GetBytes(Convert.ToSingle(v)))
            Case ColKind.Money
                Dim m = CLng(Decimal.Round(Convert.ToDecimal(v, Inv) * 10000D))
                w.B(8) : w.I32(CInt(m >> 32)) : w.Bytes(BitConverter.GetBytes(CUInt(m And &HFFFFFFFFL)))
            Case ColKind.Dec
                Dim d = Convert.ToDecimal(v, Inv)
                Dim mag = BigInteger.Parse(Math.Abs(d).ToString("F" & c.Scale, Inv).Replace(".", "")).ToByteArray()
                w.B(17) : w.B(If(d < 0, 0, 1))
                For i = 0 To 15
                    w.B(If(i < mag.Length, mag(i), 0))
                Next
            Case ColKind.DateTime
                Dim dt = ToDate(v)
                Dim days = (dt.Date - New DateTime(1900, 1, 1)).Days
                Dim t300 = CLng(Math.Round(dt.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                If t300 >= 25920000 Then days += 1 : t300 = 0
                w.B(8) : w.I32(days) : w.I32(CInt(t300))
            Case ColKind.DateTime2
                Dim dt = ToDate(v)
                w.B(8) : Write5(w, dt.TimeOfDay.Ticks) : Write3(w, (dt.Date - DateTime.MinValue).Days)
            Case ColKind.DateOnly
                w.B(3) : Write3(w, (ToDate(v).Date - DateTime.MinValue).Days)
            Case ColKind.Time
                Dim ts = If(TypeOf v Is TimeSpan, CType(v, TimeSpan), If(TypeOf v Is TimeOnly, CType(v, TimeOnly).ToTimeSpan(), ToDate(v).TimeOfDay))
                w.B(5) : Write5(w, ts.Ticks)
            Case ColKind.Guid
                w.B(16) : w.Bytes(If(TypeOf v Is Guid, CType(v, Guid), Guid.Parse(v.ToString())).ToByteArray())
            Case ColKind.NVarChar, ColKind.VarBinary
                Dim b = If(TypeOf v Is Byte(), DirectCast(v, Byte()), Encoding.Unicode.GetBytes(TextOf(v)))
                If c.Max Then
                    w.I64(b.Length)
                    If b.Length > 0 Then w.I32(b.Length) : w.Bytes(b)
                    w.I32(0)
                Else
                    w.U16(b.Length) : w.Bytes(b)
                End If
        End Select
    End Sub

    Private Function TextOf(v As Object) As String
        If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        Return Convert.ToString(v, Inv)
    End Function

    Private Function ToDate(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return CDate(v)
        If TypeOf v Is DateOnly Then Return CType(v, DateOnly).ToDateTime(TimeOnly.MinValue)
        If TypeOf v Is DateTimeOffset Then Return CType(v, DateTimeOffset).LocalDateTime
        Return DateTime.Parse(v.ToString(), Inv)
    End Function

    Private Sub Write5(w As TdsWriter, v As Long)
        For i = 0 To 4
            w.B(CInt((v >> (8 * i)) And &HFF))
        Next
    End Sub
    Private Sub Write3(w As TdsWriter, v As Integer)
        w.B(v) : w.B(v >> 8) : w.B(v >> 16)
    End Sub
End Module
