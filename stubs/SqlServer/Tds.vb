' SqlServer stand-in: TDS (7.x) wire format - packets in and out, the token writer and the readers for
' LOGIN7 / RPC parameter values. Part of stubs/SqlServer, the stand-in for Microsoft SQL Server.

Public Class TdsWriter
    Public Buf As New MemoryStream()
    Public LastDone As Long = -1

    Sub B(v As Integer)
        Buf.WriteByte(CByte(v And &HFF))
    End Sub
    Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub
    Sub I32(v As Integer)
        Buf.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Sub I64(v As Long)
        Buf.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub
    Sub Bytes(b() As Byte)
        Buf.Write(b, 0, b.Length)
    End Sub
    Sub BVarChar(s As String)
        B(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Sub USVarChar(s As String)
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' ENVCHANGE with B_VARCHAR values
    Sub EnvChange(type As Integer, newVal As String, oldVal As String)
        B(&HE3) : U16(3 + 2 * (newVal.Length + oldVal.Length))
        B(type) : BVarChar(newVal) : BVarChar(oldVal)
    End Sub
    ' ENVCHANGE with B_VARBYTE values (collation, transactions)
    Sub EnvChangeBytes(type As Integer, newVal() As Byte, oldVal() As Byte)
        B(&HE3) : U16(3 + newVal.Length + oldVal.Length)
        B(type) : B(newVal.Length) : Bytes(newVal) : B(oldVal.Length) : Bytes(oldVal)
    End Sub

    Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        LastDone = Buf.Length
        B(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    ' ERROR (&HAA) or INFO (&HAB)
    Sub Message(token As Integer, number As Integer, state As Integer, severity As Integer, text As String)
        B(token)
        U16(4 + 1 + 1 + 2 + 2 * text.Length + 1 + 2 * "DORDAFEN".Length + 1 + 4)
        ' The server name is the fixed text written here, the procedure name is empty and the line
        ' number is always 1, whereas SQL Server reports its own name, the procedure and the line
        ' that raised the message.
        I32(number) : B(state) : B(severity) : USVarChar(text) : BVarChar("DORDAFEN") : BVarChar("") : I32(1)
    End Sub

    ' Clears the MORE bit of the last DONE token when nothing follows it; adds a final DONE otherwise.
    Sub Finish(token As Integer)
        If LastDone >= 0 AndAlso LastDone + 13 = Buf.Length Then
            Dim a = Buf.GetBuffer()
            a(CInt(LastDone) + 1) = CByte(a(CInt(LastDone) + 1) And &HFE)
        Else
            Done(token, 0, 0, 0)
        End If
    End Sub
End Class

Public Module TdsIO
    ''' <summary>
    ''' This one fixed collation is the only one the stub reports; SQL Server reports the collation
    ''' of the server or database actually in use.
    ''' </summary>
    Public ReadOnly Collation() As Byte = {&H9, &H4, &HD0, &H0, &H34}  ' SQL_Latin1_General_CP1_CI_AS
    Public ReadOnly Inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

    ' Reads one whole message (all packets up to EOM). Returns Nothing when the client went away.
    Function ReadMessage(s As Stream, ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim ms As New MemoryStream()
        Dim hdr(7) As Byte
        Dim first = True
        Do
            If Not ReadFull(s, hdr, 8) Then Return Nothing
            Dim len = (CInt(hdr(2)) << 8) Or hdr(3)
            If first Then type = hdr(0) : status = hdr(1) : first = False
            Dim body(len - 9) As Byte
            If len > 8 AndAlso Not ReadFull(s, body, len - 8) Then Return Nothing
            ms.Write(body, 0, len - 8)
            If (hdr(1) And 1) = 1 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Function ReadFull(s As Stream, b() As Byte, n As Integer) As Boolean
        Dim got = 0
        While got < n
            Dim r = s.Read(b, got, n - got)
            If r <= 0 Then Return False
            got += r
        End While
        Return True
    End Function

    Sub SendMessage(s As Stream, type As Integer, data() As Byte, packetSize As Integer)
        Dim max = packetSize - 8
        Dim pos = 0
        Dim id = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim pkt(n + 7) As Byte
            ' Bytes 4 and 5 of the header (the SPID) and byte 7 (the window) stay zero, whereas
            ' SQL Server puts the session's id in bytes 4 and 5 of the packets it sends.
            pkt(0) = CByte(type) : pkt(1) = CByte(If(last, 1, 0))
            pkt(2) = CByte((n + 8) >> 8) : pkt(3) = CByte((n + 8) And &HFF)
            pkt(6) = CByte(id And &HFF)
            Array.Copy(data, pos, pkt, 8, n)
            s.Write(pkt, 0, pkt.Length)
            pos += n : id += 1
            If last Then Exit Do
        Loop
        s.Flush()
    End Sub

    Function U16At(d() As Byte, p As Integer) As Integer
        Return d(p) Or (CInt(d(p + 1)) << 8)
    End Function

    ' One RPC parameter value, decoded from its TYPE_INFO. Kind is the .NET type family used to bind it.
    Public Class TdsValue
        Public Name As String
        Public Value As Object   ' DBNull.Value for NULL
        Public IsString As Boolean
        Public DeclType As String ' PostgreSQL type of the sp_executesql declaration (binds NULLs typed)
    End Class

    ' TYPE_INFO of a parameter or a bulk-load column
    Public Class TdsType
        Public T As Integer, MaxLen As Integer, Scale As Integer
    End Class

    Function ReadParamValue(d() As Byte, ByRef p As Integer) As TdsValue
        Return ReadValue(ReadType(d, p), d, p)
    End Function

    Function ReadType(d() As Byte, ByRef p As Integer) As TdsType
        Dim ty As New TdsType With {.T = d(p)} : p += 1
        Select Case ty.T
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 : ty.MaxLen = d(p) : p += 1 ' INTN BITN FLTN MONEYN DATETIMN GUID
            Case &H6A, &H6C : ty.Scale = d(p + 2) : p += 3 ' DECIMALN NUMERICN: length, precision, scale
            Case &H29, &H2A, &H2B : ty.Scale = d(p) : p += 1 ' TIMEN DATETIME2N DATETIMEOFFSETN
            Case &HE7, &HA7, &HEF, &HAF, &HA5, &HAD ' (n)(var)char, (var)binary
                ty.MaxLen = U16At(d, p) : p += 2
                ' The five collation bytes are skipped, and ReadValue later decodes non-Unicode
                ' text as code page 1252 whatever collation the client sent; SQL Server decodes by
                ' the sent collation.
                If ty.T <> &HA5 AndAlso ty.T <> &HAD Then p += 5
            Case &H23, &H63, &H22 ' TEXT NTEXT IMAGE
                p += 4
                If ty.T <> &H22 Then p += 5
            Case &H30, &H34, &H38, &H7F, &H32, &H3B, &H3E, &H3C, &H7A, &H3D, &H3A, &H28 ' fixed-length types, DATEN
            Case Else
                ' Types not listed here, such as xml, sql_variant or table-valued parameters, are
                ' refused with this exception, while SQL Server accepts them.
                Throw New NotSupportedException("TDS parameter type 0x" & Hex(ty.T) & " is not supported")
        End Select
        Return ty
    End Function

    Function ReadValue(ty As TdsType, d() As Byte, ByRef p As Integer) As TdsValue
        Dim v As New TdsValue()
        Dim t = ty.T
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 ' INTN BITN FLTN MONEYN DATETIMN GUID
                Dim n = d(p) : p += 1
                If n = 0 Then v.Value = DBNull.Value : Return v
                v.Value = FixedValue(t, d, p, n) : p += n
            Case &H30, &H34, &H38, &H7F, &H32, &H3B, &H3E, &H3C, &H7A, &H3D, &H3A ' fixed-length types
                Dim n = FixedLen(t)
                v.Value = FixedValue(t, d, p, n) : p += n
            Case &H6A, &H6C ' DECIMALN NUMERICN
                Dim n = d(p) : p += 1
                If n = 0 Then v.Value = DBNull.Value : Return v
                Dim mag(n - 1) As Byte
                Array.Copy(d, p + 1, mag, 0, n - 1)
                Dim bi As New BigInteger(mag)
                Dim dec = CDec(bi.ToString()) / CDec(BigInteger.Pow(10, ty.Scale).ToString())
                If d(p) = 0 Then dec = -dec
                v.Value = dec : p += n
            Case &H28 ' DATEN
                Dim n = d(p) : p += 1
                If n = 0 Then v.Value = DBNull.Value : Return v
                v.Value = ReadDate(d, p) : p += 3
            Case &H29, &H2A, &H2B ' TIMEN DATETIME2N DATETIMEOFFSETN
                Dim scale = ty.Scale
                Dim n = d(p) : p += 1
                If n = 0 Then v.Value = DBNull.Value : Return v
                Dim tl = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim ticks As Long = 0
                For i = tl - 1 To 0 Step -1
                    ticks = (ticks << 8) Or d(p + i)
                Next
                For i = scale To 6
                    ticks *= 10
                Next
                If t = &H29 Then
                    v.Value = New TimeSpan(ticks)
                Else
                    Dim dt = ReadDate(d, p + tl).Add(New TimeSpan(ticks))
                    ' The wire value is UTC plus an offset in minutes, so adding the offset gives
                    ' the sender's local time as a plain DateTime and the offset itself is
                    ' dropped; SQL Server keeps it with a datetimeoffset parameter.
                    If t = &H2B Then dt = dt.AddMinutes(CShort(U16At(d, p + tl + 3)))
                    v.Value = dt
                End If
                p += n
            Case &HE7, &HA7, &HEF, &HAF, &HA5, &HAD ' (n)(var)char, (var)binary
                Dim isChar = t <> &HA5 AndAlso t <> &HAD
                Dim cp = 1252
                Dim raw() As Byte
                If ty.MaxLen = &HFFFF Then
                    raw = ReadPlp(d, p)
                Else
                    Dim n = U16At(d, p) : p += 2
                    If n = &HFFFF Then
                        raw = Nothing
                    Else
                        raw = New Byte(n - 1) {}
                        Array.Copy(d, p, raw, 0, n) : p += n
                    End If
                End If
                v.IsString = isChar
                If raw Is Nothing Then
                    v.Value = DBNull.Value
                ElseIf Not isChar Then
                    v.Value = raw
                Else
                    If t = &HE7 OrElse t = &HEF Then v.Value = Encoding.Unicode.GetString(raw) Else v.Value = Encoding.GetEncoding(cp).GetString(raw)
                End If
            Case &H23, &H63, &H22 ' TEXT NTEXT IMAGE
                Dim n = BitConverter.ToInt32(d, p) : p += 4
                If n = -1 Then v.Value = DBNull.Value : Return v
                Dim raw(n - 1) As Byte
                Array.Copy(d, p, raw, 0, n) : p += n
                If t = &H22 Then
                    v.Value = raw
                Else
                    v.IsString = True
                    v.Value = If(t = &H63, Encoding.Unicode.GetString(raw), Encoding.GetEncoding(1252).GetString(raw))
                End If
        End Select
        Return v
    End Function

    Function ReadPlp(d() As Byte, ByRef p As Integer) As Byte()
        Dim total = BitConverter.ToUInt64(d, p) : p += 8
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = BitConverter.ToInt32(d, p) : p += 4
            If n = 0 Then Exit Do
            ms.Write(d, p, n) : p += n
        Loop
        Return ms.ToArray()
    End Function

    Function FixedLen(t As Integer) As Integer
        Select Case t
            Case &H30, &H32 : Return 1
            Case &H34 : Return 2
            Case &H38, &H3B, &H7A, &H3A : Return 4
            Case Else : Return 8
        End Select
    End Function

    Function ReadDate(d() As Byte, p As Integer) As DateTime
        Dim days = d(p) Or (CInt(d(p + 1)) << 8) Or (CInt(d(p + 2)) << 16)
        Return New DateTime(1, 1, 1).AddDays(days)
    End Function

    Function FixedValue(t As Integer, d() As Byte, p As Integer, n As Integer) As Object
        Select Case t
            Case &H26, &H30, &H34, &H38, &H7F
                Select Case n
                    Case 1 : Return CInt(d(p))
                    Case 2 : Return CInt(BitConverter.ToInt16(d, p))
                    Case 4 : Return BitConverter.ToInt32(d, p)
                    Case Else : Return BitConverter.ToInt64(d, p)
                End Select
            Case &H68, &H32 : Return d(p) <> 0
            Case &H6D, &H3B, &H3E
                If n = 4 Then Return CDbl(BitConverter.ToSingle(d, p))
                Return BitConverter.ToDouble(d, p)
            Case &H6E, &H3C, &H7A
                If n = 4 Then Return CDec(BitConverter.ToInt32(d, p)) / 10000D
                Dim v = (CLng(BitConverter.ToInt32(d, p)) << 32) Or CLng(BitConverter.ToUInt32(d, p + 4))
                Return CDec(v) / 10000D
            Case &H6F, &H3D, &H3A
                If n = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(d, p)).AddMinutes(BitConverter.ToUInt16(d, p + 2))
                Dim ms = Math.Round(BitConverter.ToUInt32(d, p + 4) / 0.3)
                Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(d, p)).AddMilliseconds(ms)
            Case &H24
                Dim g(15) As Byte
                Array.Copy(d, p, g, 0, 16)
                Return New Guid(g)
        End Select
        Return DBNull.Value
    End Function
End Module
