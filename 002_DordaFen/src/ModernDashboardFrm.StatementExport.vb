' Prints and exports a statement held in a StatementOutput: its headings, a table with a
' column-name header row, the data rows, a totals row and a basis line. DrawStatementPage draws
' one printed page per call and carries the next row to draw across calls through a ByRef counter,
' so the print handler must pass the same variable for every page. ExportStatementExcel writes the
' same content to an .xlsx file through WriteStatementWorkbook and WriteStatementRow. The style
' indexes that WriteStatementRow computes must match the order of the cellXfs list in the
' stylesheet. RoundedPath builds a rounded-rectangle outline for drawing.
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Xml

Namespace Global.DordaFen
Partial Public Class ModernDashboardFrm
    Inherits Form


    ''' <summary>
    ''' nextRow indexes the next data row to draw, and the value Rows.Count means only the totals
    ''' row is left. With 3 rows the first page draws the header, rows 0 to 2 and the totals,
    ''' leaving nextRow at 4, so HasMorePages becomes False.
    ''' </summary>
    Private Shared Sub DrawStatementPage(
        e As Drawing.Printing.PrintPageEventArgs,
        output As StatementOutput,
        ByRef nextRow As Integer,
        pageNumber As Integer)

        Dim bounds = e.MarginBounds
        Dim g = e.Graphics
        Dim y = CSng(bounds.Top)

        Using bodyFont As New Font("Segoe UI", 8.0!),
              bodyBoldFont As New Font("Segoe UI", 8.0!, FontStyle.Bold),
              titleFont As New Font("Segoe UI", 11.0!, FontStyle.Bold),
              accent As New SolidBrush(Brand),
              shading As New SolidBrush(Color.FromArgb(244, 233, 240)),
              divider As New Pen(Color.Gainsboro)

            Using format As New StringFormat With {
                .Trimming = StringTrimming.EllipsisCharacter
            }

                For Each heading In output.Headings
                    ' Only the first heading, drawn while y still equals the top margin, gets the
                    ' larger title font.
                    Dim fontForHeading = If(y = bounds.Top, titleFont, bodyFont)
                    Dim h = g.MeasureString(heading, fontForHeading, bounds.Width).Height
                    g.DrawString(heading, fontForHeading, accent,
                        New RectangleF(bounds.Left, y, bounds.Width, h))
                    y += h
                Next

                y += 8

                ' -1 stands for the column-name header, which is drawn again at the top of every
                ' page before drawing continues from nextRow.
                Dim rowIndex = -1
                Dim rowsStart = nextRow
                ' Reserves a 25-unit strip at the bottom for the footer, and its rightmost 70
                ' units hold the page number.
                Dim footerBounds = New RectangleF(bounds.Left, bounds.Bottom - 25, bounds.Width - 70, 25)

                Do
                    Dim isHeader = rowIndex = -1
                    ' A row index equal to Rows.Count selects the totals row, drawn after the last
                    ' data row.
                    Dim isTotal = Not isHeader AndAlso rowIndex = output.Table.Rows.Count
                    Dim values = If(isHeader,
                        output.Table.Columns.Cast(Of DataColumn)().Select(Function(c) CObj(c.ColumnName)).ToArray(),
                        If(isTotal, output.Totals, output.Table.Rows(rowIndex).ItemArray))
                    Dim textFont = If(isHeader OrElse isTotal, bodyBoldFont, bodyFont)
                    Dim texts(values.Length - 1) As String
                    Dim rowHeight = 18.0!

                    For i = 0 To values.Length - 1
                        texts(i) = If(TypeOf values(i) Is Decimal,
                            CDec(values(i)).ToString(output.AmountFormat),
                            Convert.ToString(values(i)))
                        ' Widths holds percentages of the margin width, so 25 on an 800-unit page
                        ' gives a 200-unit cell, measured at 193.
                        Dim width = Math.Max(1, CInt(bounds.Width * output.Widths(i) / 100.0!) - 7)
                        rowHeight = Math.Max(rowHeight, g.MeasureString(texts(i), textFont, width, format).Height + 5)
                    Next

                    ' The rowIndex > rowsStart test forces the first data row of each page to be
                    ' drawn even if it overflows, so every page advances. Any later row that would
                    ' reach the footer ends the page instead.
                    If Not isHeader AndAlso rowIndex > rowsStart AndAlso y + rowHeight > footerBounds.Top - 4 Then Exit Do

                    ' Clips an oversized first row at the footer line instead of letting it
                    ' overlap, and keeps the height at least 1.
                    rowHeight = Math.Max(1, Math.Min(rowHeight, footerBounds.Top - 4 - y))

                    If isHeader OrElse isTotal Then g.FillRectangle(shading, bounds.Left, y, bounds.Width, rowHeight)

                    Dim x = CSng(bounds.Left)
                    For i = 0 To texts.Length - 1
                        Dim cellWidth = bounds.Width * output.Widths(i) / 100.0!
                        ' Keep code-like fields readable on the left and amounts aligned for comparison.
                        format.Alignment = If(output.Table.Columns(i).DataType Is GetType(String), StringAlignment.Near, StringAlignment.Far)
                        g.DrawString(texts(i), textFont, If(isHeader OrElse isTotal, accent, Brushes.Black),
                            New RectangleF(x + 3, y + 2, Math.Max(1, cellWidth - 6), rowHeight - 1), format)
                        x += cellWidth
                    Next

                    y += rowHeight
                    g.DrawLine(divider, bounds.Left, y, bounds.Right, y)
                    ' The header doesn't consume a row index, while data and totals rows advance
                    ' the shared counter.
                    If Not isHeader Then nextRow += 1
                    rowIndex = nextRow
                Loop While rowIndex <= output.Table.Rows.Count

                g.DrawString(StatementBasis, bodyFont, Brushes.DimGray, footerBounds)
                format.Alignment = StringAlignment.Far
                g.DrawString("Page " & pageNumber.ToString(), bodyFont, accent,
                    New RectangleF(footerBounds.Right, footerBounds.Top, 70, footerBounds.Height), format)
                ' More pages follow until the totals row at index Rows.Count has been drawn.
                e.HasMorePages = nextRow <= output.Table.Rows.Count
            End Using
        End Using
    End Sub

    ' Keep single-table exports in one native Excel worksheet so filters and formatting stay practical.
    Private Sub ExportStatementExcel(sender As Object, e As EventArgs) Handles StatementExcelButton.Click

        If Not CanUseStatement() Then Exit Sub

        Dim report = currentStatement
        Try
            Using dialog As New SaveFileDialog With {
                .Title = "Save statement as Excel",
                .Filter = "Excel workbook (*.xlsx)|*.xlsx",
                .DefaultExt = "xlsx",
                .FileName = "Statement.xlsx"
            }

                ' Checks again after the dialog closes, and gives up if the statement became
                ' unusable or was replaced while the dialog was open.
                If dialog.ShowDialog(Me) <> DialogResult.OK OrElse Not CanUseStatement() OrElse currentStatement IsNot report Then Exit Sub

                Dim output = CaptureStatementOutput()
                Dim destination = dialog.FileName
                ' The temporary file sits in the destination folder, so Replace and Move stay on
                ' one volume. CreateNew makes a name clash fail instead of overwriting a file.
                Dim temporary = Path.Combine(Path.GetDirectoryName(destination), Path.GetRandomFileName())

                ' Opened before the Try, so if the open fails the Finally never deletes a file
                ' this call didn't create.
                Dim stream As New FileStream(temporary, FileMode.CreateNew, FileAccess.ReadWrite, FileShare.None)
                Try
                    Using stream
                        WriteStatementWorkbook(stream, output)
                    End Using

                    ' The existing file is replaced only after the workbook has been fully
                    ' written, so a failed write leaves it untouched.
                    If File.Exists(destination) Then
                        File.Replace(temporary, destination, Nothing)
                    Else
                        File.Move(temporary, destination)
                    End If
                Finally
                    ' After a successful Replace or Move the temporary name no longer exists, and
                    ' File.Delete doesn't throw for a missing file. After a failure it removes the
                    ' partial file.
                    File.Delete(temporary)
                End Try
            End Using
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Save statement as Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a minimal SpreadsheetML package with three parts: a workbook, one worksheet and a
    ''' stylesheet.
    ''' </summary>
    Private Shared Sub WriteStatementWorkbook(stream As Stream, output As StatementOutput)
        Dim main As XNamespace = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"
        Using package = Packaging.Package.Open(stream, FileMode.Create, FileAccess.ReadWrite)
            Dim workbookPart = package.CreatePart(New Uri("/xl/workbook.xml", UriKind.Relative),
                "application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml", Packaging.CompressionOption.Normal)
            Dim sheetPart = package.CreatePart(New Uri("/xl/worksheets/sheet1.xml", UriKind.Relative),
                "application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml", Packaging.CompressionOption.Normal)
            Dim stylesPart = package.CreatePart(New Uri("/xl/styles.xml", UriKind.Relative),
                "application/vnd.openxmlformats-officedocument.spreadsheetml.styles+xml", Packaging.CompressionOption.Normal)

            ' Relationship ids are scoped to their source, so the package's rId1 and the
            ' workbook's rId1 don't clash. The sheet element below refers to the workbook's rId1.
            package.CreateRelationship(workbookPart.Uri, Packaging.TargetMode.Internal,
                "http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument", "rId1")
            workbookPart.CreateRelationship(sheetPart.Uri, Packaging.TargetMode.Internal,
                "http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet", "rId1")
            workbookPart.CreateRelationship(stylesPart.Uri, Packaging.TargetMode.Internal,
                "http://schemas.openxmlformats.org/officeDocument/2006/relationships/styles", "rId2")

            Using workbookStream = workbookPart.GetStream()
                Dim parts = <workbook xmlns="http://schemas.openxmlformats.org/spreadsheetml/2006/main" xmlns:r="http://schemas.openxmlformats.org/officeDocument/2006/relationships">
                                <sheets>
                                    <sheet name="Statement" sheetId="1" r:id="rId1"/>
                                </sheets>
                            </workbook>
                parts.Save(workbookStream)
            End Using

            ' Expects AmountFormat to be one letter followed by a digit count, so "N2" gives
            ' "#,##0.00" and "N0" gives "#,##0". A non-numeric suffix throws, and the caller's
            ' message box reports it.
            Dim amountDecimals = Integer.Parse(output.AmountFormat.Substring(1), Globalization.CultureInfo.InvariantCulture)
            Dim amountFormat = "#,##0" & If(amountDecimals > 0, "." & New String("0"c, amountDecimals), "")
            Using stylesStream = stylesPart.GetStream()
                ' 164 is the first id free for custom number formats. The cellXfs entries run
                ' plain, bold, amount, then bold amount, which matches the 0 to 3 that
                ' WriteStatementRow computes. The two fills are the reserved none and gray125
                ' entries.
                Dim styles = <styleSheet xmlns="http://schemas.openxmlformats.org/spreadsheetml/2006/main">
                                 <numFmts count="1">
                                     <numFmt numFmtId="164" formatCode=<%= amountFormat %>/>
                                 </numFmts>
                                 <fonts count="2">
                                     <font>
                                         <sz val="11"/>
                                         <name val="Calibri"/>
                                     </font>
                                     <font>
                                         <b/>
                                         <sz val="11"/>
                                         <name val="Calibri"/>
                                     </font>
                                 </fonts>
                                 <fills count="2">
                                     <fill>
                                         <patternFill patternType="none"/>
                                     </fill>
                                     <fill>
                                         <patternFill patternType="gray125"/>
                                     </fill>
                                 </fills>
                                 <borders count="1">
                                     <border/>
                                 </borders>
                                 <cellStyleXfs count="1">
                                     <xf numFmtId="0" fontId="0" fillId="0" borderId="0"/>
                                 </cellStyleXfs>
                                 <cellXfs count="4">
                                     <xf numFmtId="0" fontId="0" fillId="0" borderId="0" xfId="0"/>
                                     <xf numFmtId="0" fontId="1" fillId="0" borderId="0" xfId="0" applyFont="1"/>
                                     <xf numFmtId="164" fontId="0" fillId="0" borderId="0" xfId="0" applyNumberFormat="1"/>
                                     <xf numFmtId="164" fontId="1" fillId="0" borderId="0" xfId="0" applyFont="1" applyNumberFormat="1"/>
                                 </cellXfs>
                                 <cellStyles count="1">
                                     <cellStyle name="Normal" xfId="0" builtinId="0"/>
                                 </cellStyles>
                             </styleSheet>
                styles.Save(stylesStream)
            End Using

            Using sheetStream = sheetPart.GetStream()
                ' The sheet is streamed through an XmlWriter, and the column and row elements are
                ' written into it as they are built.
                Using writer = XmlWriter.Create(sheetStream)
                    writer.WriteStartElement("worksheet", main.NamespaceName)
                    ' cols must come before sheetData in a worksheet. A 20% column gets width 33,
                    ' while 5% gives 8.25, which is raised to 11.
                    Dim columns = New XElement(main + "cols")
                    For i = 0 To output.Widths.Length - 1
                        columns.Add(New XElement(main + "col",
                            New XAttribute("min", i + 1), New XAttribute("max", i + 1),
                            New XAttribute("width", Math.Max(11, output.Widths(i) * 1.65)),
                            New XAttribute("customWidth", 1)))
                    Next
                    columns.WriteTo(writer)
                    writer.WriteStartElement("sheetData", main.NamespaceName)
                    ' The row order mirrors the printed page: bold headings on their own rows,
                    ' bold column names, plain data, bold totals, then a plain basis line.
                    For Each heading In output.Headings
                        WriteStatementRow(writer, main, {heading}, True)
                    Next
                    WriteStatementRow(writer, main, output.Table.Columns.Cast(Of DataColumn)().Select(Function(c) CObj(c.ColumnName)), True)
                    For Each row As DataRow In output.Table.Rows
                        WriteStatementRow(writer, main, row.ItemArray, False)
                    Next
                    WriteStatementRow(writer, main, output.Totals, True)
                    WriteStatementRow(writer, main, {StatementBasis}, False)
                    ' Closes sheetData first, then worksheet.
                    writer.WriteEndElement()
                    writer.WriteEndElement()
                End Using
            End Using
        End Using
    End Sub

    Private Shared Sub WriteStatementRow(writer As XmlWriter, ns As XNamespace, values As IEnumerable(Of Object), bold As Boolean)
        Dim row = New XElement(ns + "row")
        For Each item In values
            ' Integer values become numeric cells too, but only Decimal adds 2 to the style and
            ' gets the amount format. A bold Decimal uses style 3 and a bold Integer uses style 1.
            Dim isNumber = TypeOf item Is Decimal OrElse TypeOf item Is Integer
            Dim style = If(bold, 1, 0) + If(TypeOf item Is Decimal, 2, 0)
            Dim cell = New XElement(ns + "c", New XAttribute("s", style))
            If isNumber Then
                cell.Add(New XElement(ns + "v", Convert.ToString(item, Globalization.CultureInfo.InvariantCulture)))
            Else
                ' Strips characters that XML 1.0 cannot carry: control characters other than tab,
                ' LF and CR, U+FFFE, U+FFFF, and surrogate halves without their partner. The
                ' XmlWriter would otherwise throw on them.
                Dim cleanText = Regex.Replace(Convert.ToString(item), "[\x00-\x08\x0B\x0C\x0E-\x1F\uFFFE\uFFFF]|[\uD800-\uDBFF](?![\uDC00-\uDFFF])|(?<![\uD800-\uDBFF])[\uDC00-\uDFFF]", "")
                ' Inline strings avoid a shared-strings part, and xml:space="preserve" keeps
                ' leading and trailing spaces.
                cell.Add(New XAttribute("t", "inlineStr"),
                    New XElement(ns + "is", New XElement(ns + "t", New XAttribute(XNamespace.Xml + "space", "preserve"), cleanText)))
            End If
            row.Add(cell)
        Next
        row.WriteTo(writer)
    End Sub

    ''' <summary>
    ''' Returns a rectangle with rounded corners, or an empty path when there is no room for a
    ''' corner.
    ''' </summary>
    Private Shared Function RoundedPath(
        bounds As Rectangle,
        radius As Integer) As Drawing2D.GraphicsPath

        Dim path As New Drawing2D.GraphicsPath()
        ' The corner diameter is capped by the shorter side, so 100x30 with radius 20 gives 30,
        ' and the short ends become full half-circles.
        Dim diameter = Math.Min(2 * radius, Math.Min(bounds.Width, bounds.Height))
        ' A zero or negative radius or size yields an empty path rather than a degenerate arc.
        If diameter < 1 Then Return path

        ' The arcs run clockwise from the top-left corner, and CloseFigure joins the last arc back
        ' to the first.
        path.AddArc(bounds.Left, bounds.Top, diameter, diameter, 180.0F, 90.0F)
        path.AddArc(bounds.Right - diameter, bounds.Top, diameter, diameter, 270.0F, 90.0F)
        path.AddArc(bounds.Right - diameter, bounds.Bottom - diameter, diameter, diameter, 0.0F, 90.0F)
        path.AddArc(bounds.Left, bounds.Bottom - diameter, diameter, diameter, 90.0F, 90.0F)
        path.CloseFigure()
        Return path
    End Function

End Class
End Namespace
