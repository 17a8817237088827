' Part of the stand-in for Microsoft.Reporting.WinForms: a processed report as a plain table.
' Each DataSet of the .rdlc that has a data source bound is one table (its Fields are the columns);
' a definition without DataSets shows every bound source with all its columns. The title and the
' parameters head the first page. The pages are drawn on a Graphics (viewer, PNG, printing),
' written as a PDF (standard Helvetica, no embedded fonts) or as an .xlsx (MiniExcel, one sheet per
' table).
Namespace Microsoft.Reporting.WinForms

    ''' <summary>
    ''' The constructor gathers parameter lines and one Table for each bound data set. Pages turns
    ''' those into positioned Marks split into pages, and DrawPage, PageBitmaps, ToBitmap and ToPdf
    ''' all render those same pages, while ToXlsx writes the tables directly. Of the report
    ''' definition, only DataSet, Field, DataField, PageWidth and PageHeight are read. The body's
    ''' textboxes, tablixes, charts and expressions are never laid out, unlike the real LocalReport,
    ''' which renders that layout.
    ''' </summary>
    Friend NotInheritable Class ReportContent
        Private Const FontSize As Single = 8, LineHeight As Single = 12, Margin As Single = 36, CharWidth As Single = FontSize * 0.6F, MaxShownPages As Integer = 50

        Friend Class Table
            Friend Name As String
            Friend ReadOnly Columns As New List(Of String)()
            Friend ReadOnly Rows As New List(Of Object())()
        End Class

        ' A text at (X, Y) in points from the page's top-left corner, or a rule from X to X2.
        Friend Class Mark
            Friend X, Y, X2 As Single
            Friend Text As String
            Friend Bold As Boolean
        End Class

        Private ReadOnly title As String
        Private ReadOnly headLines As New List(Of String)()
        Private ReadOnly tables As New List(Of Table)()
        Private ReadOnly pageWidth As Single = 595, pageHeight As Single = 842

        Friend Shared Function DataSetNames(definition As XDocument) As IList(Of String)
            Return definition.Descendants().Where(Function(e) e.Name.LocalName = "DataSet").Select(Function(e) CStr(e.Attribute("Name"))).ToList()
        End Function

        Friend Sub New(definition As XDocument, title As String, parameters As List(Of ReportParameter), sources As ReportDataSourceCollection, pageSettings As PageSettings)
            Me.title = title
            For Each p As ReportParameter In parameters
                headLines.Add(p.Name & ": " & String.Join(", ", p.Values.Cast(Of String)()))
            Next
            Dim w As Single = Length(definition, "PageWidth"), h As Single = Length(definition, "PageHeight")
            If w > 0 AndAlso h > 0 Then pageWidth = w : pageHeight = h
            If pageSettings IsNot Nothing Then
                Try
                    ' PaperSize is in hundredths of an inch.
                    pageWidth = pageSettings.PaperSize.Width * 0.72F
                    pageHeight = pageSettings.PaperSize.Height * 0.72F
                    If pageSettings.Landscape Then pageWidth = pageSettings.PaperSize.Height * 0.72F : pageHeight = pageSettings.PaperSize.Width * 0.72F
                Catch ex As Exception
                    ' Settings left unset would be asked of a printer, and there may be none.
                End Try
            End If
            Dim dataSets = definition.Descendants().Where(Function(e) e.Name.LocalName = "DataSet").ToList()
            If dataSets.Count = 0 Then
                For Each s As ReportDataSource In sources
                    tables.Add(Bind(s.Name, s.Value, Nothing))
                Next
            End If
            For Each ds As XElement In dataSets
                Dim name As String = CStr(ds.Attribute("Name"))
                Dim source As ReportDataSource = sources.FirstOrDefault(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
                If source Is Nothing Then Continue For
                Dim fields = ds.Descendants().Where(Function(e) e.Name.LocalName = "Field").Select(
                    Function(f) New KeyValuePair(Of String, String)(CStr(f.Attribute("Name")),
                        If(f.Elements().FirstOrDefault(Function(e) e.Name.LocalName = "DataField")?.Value, CStr(f.Attribute("Name"))))).ToList()
                tables.Add(Bind(name, source.Value, fields))
            Next
        End Sub

        ' A size such as "8.5in", "21cm", "210mm" or "595pt" from the first element of that name, in points.
        Private Shared Function Length(definition As XDocument, elementName As String) As Single
            Dim text As String = definition.Descendants().FirstOrDefault(Function(e) e.Name.LocalName = elementName)?.Value
            If String.IsNullOrEmpty(text) Then Return 0
            Dim m = System.Text.RegularExpressions.Regex.Match(text.Trim(), "^([\d.]+)\s*(in|cm|mm|pt|pc)$")
            If Not m.Success Then Return 0
            Dim value As Single = Single.Parse(m.Groups(1).Value, Globalization.CultureInfo.InvariantCulture)
            Select Case m.Groups(2).Value
                Case "in" : Return value * 72
                Case "cm" : Return value * 72 / 2.54F
                Case "mm" : Return value * 72 / 25.4F
                Case "pc" : Return value * 12
                Case Else : Return value
            End Select
        End Function

        ' Reads the rows of a DataTable, DataView, BindingSource or list of objects.
        Private Shared Function Bind(name As String, value As Object, fields As List(Of KeyValuePair(Of String, String))) As Table
            Dim t As New Table With {.Name = name}
            If value Is Nothing Then Return t
            Dim props As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(value)
            Dim columns As New List(Of PropertyDescriptor)()
            If fields Is Nothing Then
                For Each p As PropertyDescriptor In props
                    t.Columns.Add(p.Name)
                    columns.Add(p)
                Next
            Else
                For Each f In fields
                    t.Columns.Add(f.Key)
                    columns.Add(props.Find(f.Value, True))
                Next
            End If
            For Each item As Object In DirectCast(ListBindingHelper.GetList(value), IEnumerable)
                t.Rows.Add(columns.Select(Function(p) If(p Is Nothing, Nothing, p.GetValue(item))).ToArray())
            Next
            Return t
        End Function

        ''' <summary>
        ''' Binary values show as the text "[image]", and dates at midnight show as short dates,
        ''' where the real renderer draws images and formats each value by its textbox's Format
        ''' property.
        ''' </summary>
        Private Shared Function Format(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If TypeOf value Is Byte() Then Return "[image]"
            If TypeOf value Is Date AndAlso CDate(value).TimeOfDay = TimeSpan.Zero Then Return CDate(value).ToShortDateString()
            Return Convert.ToString(value, Globalization.CultureInfo.CurrentCulture)
        End Function

        Private Shared Function TextLine(x As Single, text As String, bold As Boolean) As List(Of Mark)
            Return New List(Of Mark) From {New Mark With {.X = x, .Text = text, .Bold = bold}}
        End Function

        ' The report laid out in lines and cut into pages.
        Friend Function Pages() As List(Of List(Of Mark))
            Dim lines As New List(Of List(Of Mark)) From {TextLine(Margin, title, True)}
            For Each h As String In headLines
                lines.Add(TextLine(Margin, h, False))
            Next
            For Each t As Table In tables
                Dim cells As List(Of String()) = t.Rows.Select(Function(r) r.Select(AddressOf Format).ToArray()).ToList()
                Dim widths(t.Columns.Count - 1) As Single
                For c As Integer = 0 To t.Columns.Count - 1
                    Dim column As Integer = c
                    Dim longest As Integer = Math.Max(t.Columns(c).Length, cells.Select(Function(r) r(column).Length).DefaultIfEmpty(0).Max())
                    ' Each column is capped at 40 characters of width, and rowLine below cuts
                    ' longer text to fit rather than wrapping it inside the cell as the real
                    ' renderer does with textbox text.
                    widths(c) = (Math.Min(40, longest) + 2) * CharWidth
                Next
                Dim scale As Single = Math.Min(1, (pageWidth - 2 * Margin) / Math.Max(1, widths.Sum()))
                Dim rowLine = Function(texts As String(), bold As Boolean) As List(Of Mark)
                                  Dim line As New List(Of Mark)(), x As Single = Margin
                                  For c As Integer = 0 To texts.Length - 1
                                      Dim fit As Integer = Math.Max(1, CInt(Math.Floor(widths(c) * scale / CharWidth)) - 1)
                                      line.Add(New Mark With {.X = x, .Text = If(texts(c).Length > fit, texts(c).Substring(0, fit), texts(c)), .Bold = bold})
                                      x += widths(c) * scale
                                  Next
                                  Return line
                              End Function
                lines.Add(New List(Of Mark)())
                lines.Add(TextLine(Margin, t.Name, True))
                Dim head As List(Of Mark) = rowLine(t.Columns.ToArray(), True)
                head.Add(New Mark With {.X = Margin, .X2 = Margin + widths.Sum() * scale, .Y = LineHeight - 1})
                lines.Add(head)
                For Each r As String() In cells
                    lines.Add(rowLine(r, False))
                Next
                If cells.Count = 0 Then lines.Add(TextLine(Margin, "(no rows)", False))
            Next
            Dim perPage As Integer = Math.Max(1, CInt(Math.Floor((pageHeight - 2 * Margin) / LineHeight)))
            Dim result As New List(Of List(Of Mark))()
            For i As Integer = 0 To lines.Count - 1
                If i Mod perPage = 0 Then result.Add(New List(Of Mark)())
                Dim y As Single = Margin + (i Mod perPage) * LineHeight
                result(result.Count - 1).AddRange(lines(i).Select(Function(m) New Mark With {.X = m.X, .X2 = m.X2, .Y = m.Y + y, .Text = m.Text, .Bold = m.Bold}))
            Next
            Return result
        End Function

        ' Drawn in device pixels (points scaled by the device's resolution): Mono's DrawString
        ' misplaces text under other page units.
        Friend Shared Sub DrawPage(g As Graphics, marks As List(Of Mark))
            g.PageUnit = GraphicsUnit.Pixel
            Dim k As Single = g.DpiX / 72
            Using regular As New Font(FontFamily.GenericSansSerif, FontSize * k, GraphicsUnit.Pixel), bold As New Font(FontFamily.GenericSansSerif, FontSize * k, FontStyle.Bold, GraphicsUnit.Pixel), pen As New Pen(Color.Black, k / 2)
                For Each m As Mark In marks
                    If m.Text Is Nothing Then
                        g.DrawLine(pen, m.X * k, m.Y * k, m.X2 * k, m.Y * k)
                    Else
                        g.DrawString(m.Text, If(m.Bold, bold, regular), Brushes.Black, m.X * k, m.Y * k)
                    End If
                Next
            End Using
        End Sub

        Friend Iterator Function PageBitmaps(dpi As Single) As IEnumerable(Of Bitmap)
            For Each marks As List(Of Mark) In Pages()
                Dim bmp As New Bitmap(CInt(pageWidth / 72 * dpi), CInt(pageHeight / 72 * dpi))
                bmp.SetResolution(dpi, dpi)
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    DrawPage(g, marks)
                End Using
                Yield bmp
            Next
        End Function

        ' The pages one below the other (at most MaxShownPages), as the viewer shows them.
        Friend Function ToBitmap(dpi As Single) As Bitmap
            ' The viewer shows at most MaxShownPages pages stacked in one image, whereas the real
            ' viewer pages through every page of the report.
            Dim shown As List(Of Bitmap) = PageBitmaps(dpi).Take(MaxShownPages).ToList()
            Const Gap As Integer = 10
            Dim result As New Bitmap(shown(0).Width + 2 * Gap, shown.Sum(Function(b) b.Height + Gap) + Gap)
            Using g As Graphics = Graphics.FromImage(result)
                g.Clear(Color.Gray)
                Dim y As Integer = Gap
                For Each b As Bitmap In shown
                    g.DrawImageUnscaled(b, Gap, y)
                    y += b.Height + Gap
                    b.Dispose()
                Next
            End Using
            Return result
        End Function

        Friend Function ToPdf() As Byte()
            Dim pageList As List(Of List(Of Mark)) = Pages()
            Dim objects As New List(Of String) From {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [" & String.Join(" ", Enumerable.Range(0, pageList.Count).Select(Function(i) (5 + 2 * i) & " 0 R")) & "] /Count " & pageList.Count & " >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica-Bold /Encoding /WinAnsiEncoding >>"}
            Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
            For i As Integer = 0 To pageList.Count - 1
                Dim content As New Text.StringBuilder()
                For Each m As Mark In pageList(i)
                    If m.Text Is Nothing Then
                        content.AppendLine(String.Format(inv, "0.5 w {0:0.##} {1:0.##} m {2:0.##} {1:0.##} l S", m.X, pageHeight - m.Y, m.X2))
                    Else
                        ' Control characters and characters outside Latin-1 become "?" because
                        ' only the standard Helvetica fonts are referenced and nothing is
                        ' embedded, whereas the real PDF renderer embeds the report's fonts.
                        Dim escaped As String = New String(m.Text.Select(Function(ch) If(AscW(ch) < 256 AndAlso AscW(ch) >= 32, ch, "?"c)).ToArray()).Replace("\", "\\").Replace("(", "\(").Replace(")", "\)")
                        content.AppendLine(String.Format(inv, "BT /{0} {1} Tf {2:0.##} {3:0.##} Td ({4}) Tj ET", If(m.Bold, "F2", "F1"), FontSize, m.X, pageHeight - m.Y - FontSize, escaped))
                    End If
                Next
                objects.Add(String.Format(inv, "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0:0.##} {1:0.##}] /Resources << /Font << /F1 3 0 R /F2 4 0 R >> >> /Contents {2} 0 R >>", pageWidth, pageHeight, 6 + 2 * i))
                objects.Add("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content.ToString() & "endstream")
            Next
            Dim latin1 As Text.Encoding = Text.Encoding.GetEncoding("iso-8859-1")
            Using ms As New MemoryStream()
                Dim write = Sub(s As String)
                                Dim bytes As Byte() = latin1.GetBytes(s)
                                ms.Write(bytes, 0, bytes.Length)
                            End Sub
                Dim offsets As New List(Of Long)()
                write("%PDF-1.4" & vbLf)
                For i As Integer = 0 To objects.Count - 1
                    offsets.Add(ms.Position)
                    write((i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
                Next
                Dim xref As Long = ms.Position
                write("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o As Long In offsets
                    write(o.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                write("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
                Return ms.ToArray()
            End Using
        End Function

        Friend Function ToXlsx() As Byte()
            Dim book As New DataSet()
            For Each t As Table In tables
                Dim sheet As DataTable = book.Tables.Add(If(book.Tables.Contains(t.Name), t.Name & book.Tables.Count, t.Name))
                For Each c As String In t.Columns
                    sheet.Columns.Add(c, GetType(Object))
                Next
                For Each r As Object() In t.Rows
                    ' Binary values become empty cells in the .xlsx, where the real Excel renderer
                    ' places the images.
                    sheet.Rows.Add(r.Select(Function(v) If(v Is Nothing OrElse TypeOf v Is Byte(), DBNull.Value, v)).ToArray())
                Next
            Next
            If book.Tables.Count = 0 Then book.Tables.Add(title).Columns.Add(title)
            Using ms As New MemoryStream()
                MiniExcelLibs.MiniExcel.SaveAs(ms, book, excelType:=MiniExcelLibs.ExcelType.XLSX)
                Return ms.ToArray()
            End Using
        End Function
    End Class

End Namespace
