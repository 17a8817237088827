' Writes one worksheet of the stock report export as SpreadsheetML XML into a package part, and
' also holds the form's small data classes and its report-loading triggers. WriteStockExportSheet
' lays out a fixed frame: four merged title rows, a spacer, a header row at row 6, the data rows
' and a totals row. Each data cell goes through WriteStockExportValue, which picks a cell type and
' style index, and text always ends in WriteStockExportTextCell and StockExportText for length
' checks and character escaping. Rows of the snapshot are split across sheets by sheetIndex, so
' the caller writes every sheet with the same snapshot and sheetCount.
Imports System.Globalization
Imports System.IO
Imports System.IO.Compression
Imports System.Threading
Imports System.Xml
Imports Microsoft.Reporting.WinForms
Imports System.Security.Cryptography
Imports Controls = System.Windows.Forms.Control

Partial Public Class StockRptFrm
    Inherits System.Windows.Forms.Form

    Private Shared Sub WriteStockExportSheet(part As Packaging.PackagePart,
                                             snapshot As StockExportSnapshot,
                                             sheetIndex As Integer,
                                             sheetCount As Integer,
                                             cancellationToken As CancellationToken)
        ' This sheet covers a fixed-size slice of snapshot.Rows; the last sheet gets the
        ' remainder, so with 2,500 rows and 1,000 per sheet, sheet index 2 starts at row 2,000 and
        ' holds 500.
        Dim sourceStart As Integer = sheetIndex * ExportRowsPerSheet
        Dim rowCount As Integer = Math.Min(ExportRowsPerSheet, snapshot.Rows.Count - sourceStart)
        ' Data starts at Excel row 7 because rows 1–6 are title, context, filters, export info,
        ' spacer and headers; with 10 rows the data spans 7–16 and totals sit on row 17.
        Dim dataLastRow As Integer = 6 + rowCount
        Dim totalsRow As Integer = dataLastRow + 1
        Dim lastColumn As String = ExcelColumnName(snapshot.Columns.Count)
        Dim totals(snapshot.Columns.Count - 1) As Decimal
        Dim totalColumnWidth As Double = 0.0
        For Each column In snapshot.Columns
            totalColumnWidth += column.Width
        Next
        ' Estimates how many lines the filter text wraps to across the full sheet width, caps it
        ' at 6 lines of 15 points and keeps at least 30 points; e.g. 250 characters over width 100
        ' gives 3 lines, so 45. Max(1.0, ...) avoids dividing by zero when there are no columns.
        Dim filterRowHeight As Integer =
            Math.Max(30, Math.Min(6, CInt(Math.Ceiling(snapshot.Filters.Length / Math.Max(1.0, totalColumnWidth)))) * 15)

        Using writer = StockExportXmlWriter(part)
            ' SpreadsheetML requires worksheet children in a fixed order (sheetPr, dimension,
            ' sheetViews, sheetFormatPr, cols, sheetData, autoFilter, mergeCells, printOptions,
            ' pageMargins, pageSetup, headerFooter), so moving a block can make Excel reject the
            ' file.
            writer.WriteStartElement("worksheet", SpreadsheetNamespace)
            writer.WriteStartElement("sheetPr", SpreadsheetNamespace)
            writer.WriteStartElement("pageSetUpPr", SpreadsheetNamespace)
            writer.WriteAttributeString("fitToPage", "1")
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.WriteStartElement("dimension", SpreadsheetNamespace)
            writer.WriteAttributeString("ref", "A1:" & lastColumn & totalsRow.ToString(CultureInfo.InvariantCulture))
            writer.WriteEndElement()
            writer.WriteStartElement("sheetViews", SpreadsheetNamespace)
            writer.WriteStartElement("sheetView", SpreadsheetNamespace)
            writer.WriteAttributeString("showGridLines", "0")
            writer.WriteAttributeString("workbookViewId", "0")
            ' Freezes the six frame rows so the title and column headers stay visible while
            ' scrolling; topLeftCell and the selection must agree with ySplit.
            writer.WriteStartElement("pane", SpreadsheetNamespace)
            writer.WriteAttributeString("ySplit", (6).ToString(CultureInfo.InvariantCulture))
            writer.WriteAttributeString("topLeftCell", "A7")
            writer.WriteAttributeString("activePane", "bottomLeft")
            writer.WriteAttributeString("state", "frozen")
            writer.WriteEndElement()
            writer.WriteStartElement("selection", SpreadsheetNamespace)
            writer.WriteAttributeString("pane", "bottomLeft")
            writer.WriteAttributeString("activeCell", "A7")
            writer.WriteAttributeString("sqref", "A7")
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.WriteStartElement("sheetFormatPr", SpreadsheetNamespace)
            writer.WriteAttributeString("defaultRowHeight", "18")
            writer.WriteEndElement()
            writer.WriteStartElement("cols", SpreadsheetNamespace)
            For columnIndex = 0 To snapshot.Columns.Count - 1
                writer.WriteStartElement("col", SpreadsheetNamespace)
                writer.WriteAttributeString("min", (columnIndex + 1).ToString(CultureInfo.InvariantCulture))
                writer.WriteAttributeString("max", (columnIndex + 1).ToString(CultureInfo.InvariantCulture))
                writer.WriteAttributeString("width", snapshot.Columns(columnIndex).Width.ToString(CultureInfo.InvariantCulture))
                writer.WriteAttributeString("customWidth", "1")
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()

            writer.WriteStartElement("sheetData", SpreadsheetNamespace)
            ' Style numbers passed here and below are indexes into the workbook's stylesheet, so
            ' they must match the order that stylesheet is written in.
            WriteStockExportTextRow(writer, 1, "STOCK REPORT", 1, 30)
            WriteStockExportTextRow(writer, 2, snapshot.Context, 2, 24)
            WriteStockExportTextRow(writer, 3, snapshot.Filters, 2, filterRowHeight)
            ' The sheet counter is added only when the export spans more than one sheet; the item
            ' count is the whole snapshot, not this sheet's slice.
            WriteStockExportTextRow(writer, 4,
                "Exported: " & snapshot.CreatedAt.ToString("dd/MM/yyyy HH:mm", CultureInfo.InvariantCulture) &
                " | Items: " & snapshot.Rows.Count.ToString("N0", CultureInfo.CurrentCulture) &
                If(sheetCount = 1, "", " | Sheet " & (sheetIndex + 1).ToString(CultureInfo.InvariantCulture) &
                    " of " & sheetCount.ToString(CultureInfo.InvariantCulture)), 2, 20)
            WriteStockExportTextRow(writer, 5, "", 2, 8)
            StartStockExportRow(writer, 6, 32)
            For columnIndex = 0 To snapshot.Columns.Count - 1
                WriteStockExportTextCell(writer, ExcelColumnName(columnIndex + 1) & "6",
                                         snapshot.Columns(columnIndex).Header, 3)
            Next
            ' Closes the header row opened by StartStockExportRow, which leaves the row element
            ' open for its cells.
            writer.WriteEndElement()

            For rowOffset = 0 To rowCount - 1
                ' Checked once per data row, so cancellation stops mid-sheet with an exception and
                ' the Using block still disposes the writer.
                cancellationToken.ThrowIfCancellationRequested()
                Dim excelRow As Integer = 6 + rowOffset + 1
                Dim values(snapshot.Columns.Count - 1) As Object
                Dim rowHeight As Integer = 18
                For columnIndex = 0 To snapshot.Columns.Count - 1
                    values(columnIndex) = StockExportValue(snapshot, sourceStart + rowOffset, columnIndex)
                    ' Only string values drive the height estimate: each line of the text counts
                    ' as ceil(length / column width) wrapped lines, at least one. For example, a
                    ' 45-character line in a width-20 column counts 3 lines, giving 3 * 15 + 3 =
                    ' 48 points; the count is capped at 4 lines (63 points) and never goes below
                    ' 18.
                    Dim textValue = TryCast(values(columnIndex), String)
                    If textValue IsNot Nothing Then
                        Dim estimatedLines As Integer = 0
                        For Each line In textValue.Split(ControlChars.Lf)
                            estimatedLines += Math.Max(1, CInt(Math.Ceiling(line.Length / snapshot.Columns(columnIndex).Width)))
                        Next
                        rowHeight = Math.Max(rowHeight, Math.Min(4, estimatedLines) * 15 + 3)
                    End If
                Next

                StartStockExportRow(writer, excelRow, rowHeight)
                For columnIndex = 0 To snapshot.Columns.Count - 1
                    Dim column = snapshot.Columns(columnIndex)
                    Dim value = values(columnIndex)
                    Dim reference = ExcelColumnName(columnIndex + 1) & excelRow.ToString(CultureInfo.InvariantCulture)
                    ' Odd offsets get the alternate style set, banding every second data row
                    ' within this sheet.
                    WriteStockExportValue(writer, reference, value, column, rowOffset Mod 2 <> 0)
                    ' Keeps a running sum of the numeric values so the totals cell can carry a
                    ' cached result next to its formula; nulls, strings and dates are skipped.
                    If column.HasTotal AndAlso Not column.IsText AndAlso IsStockExportNumber(value) Then
                        totals(columnIndex) += Convert.ToDecimal(value, CultureInfo.InvariantCulture)
                    End If
                Next
                writer.WriteEndElement()
            Next

            StartStockExportRow(writer, totalsRow, 23)
            Dim totalLabelWritten As Boolean = False
            For columnIndex = 0 To snapshot.Columns.Count - 1
                Dim column = snapshot.Columns(columnIndex)
                Dim letter = ExcelColumnName(columnIndex + 1)
                Dim reference = letter & totalsRow.ToString(CultureInfo.InvariantCulture)
                ' Totalled columns get a SUBTOTAL formula with function 109, which sums only
                ' visible rows so the total follows the autofilter; the cached <v> is this sheet's
                ' sum, shown by readers that do not recalculate.
                If column.HasTotal AndAlso Not column.IsText Then
                    writer.WriteStartElement("c", SpreadsheetNamespace)
                    writer.WriteAttributeString("r", reference)
                    writer.WriteAttributeString("s", If(column.IsMoney, "9", "8"))
                    writer.WriteElementString("f", SpreadsheetNamespace,
                        "SUBTOTAL(109," & letter & "7:" & letter & dataLastRow.ToString(CultureInfo.InvariantCulture) & ")")
                    writer.WriteElementString("v", SpreadsheetNamespace, totals(columnIndex).ToString(CultureInfo.InvariantCulture))
                    writer.WriteEndElement()
                Else
                    ' The label goes into the first non-total column only; later non-total cells
                    ' get an empty string so the row still carries styled cells, and if every
                    ' column is totalled no label appears.
                    WriteStockExportTextCell(writer, reference,
                        If(totalLabelWritten, "", If(sheetCount = 1, "TOTAL", "SHEET TOTAL")), 7)
                    totalLabelWritten = True
                End If
            Next
            writer.WriteEndElement()
            writer.WriteEndElement()

            writer.WriteStartElement("autoFilter", SpreadsheetNamespace)
            ' The filter range covers the header row plus this sheet's data rows and excludes the
            ' totals row, so filtering never hides the totals.
            writer.WriteAttributeString("ref", "A6:" & lastColumn & dataLastRow.ToString(CultureInfo.InvariantCulture))
            writer.WriteEndElement()
            ' Rows 1–4 are merged across all columns only when there are at least two, since a
            ' single-cell merge range has nothing to span; the count attribute must stay equal to
            ' the four merges written.
            If snapshot.Columns.Count > 1 Then
                writer.WriteStartElement("mergeCells", SpreadsheetNamespace)
                writer.WriteAttributeString("count", "4")
                For mergedRow = 1 To 4
                    writer.WriteStartElement("mergeCell", SpreadsheetNamespace)
                    writer.WriteAttributeString("ref", "A" & mergedRow.ToString(CultureInfo.InvariantCulture) & ":" &
                                                      lastColumn & mergedRow.ToString(CultureInfo.InvariantCulture))
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()
            End If
            writer.WriteStartElement("printOptions", SpreadsheetNamespace)
            writer.WriteAttributeString("horizontalCentered", "1")
            writer.WriteEndElement()
            writer.WriteStartElement("pageMargins", SpreadsheetNamespace)
            For Each side In {"left", "right", "top", "bottom"}
                writer.WriteAttributeString(side, "0.3")
            Next
            writer.WriteAttributeString("header", "0.15")
            writer.WriteAttributeString("footer", "0.15")
            writer.WriteEndElement()
            writer.WriteStartElement("pageSetup", SpreadsheetNamespace)
            writer.WriteAttributeString("paperSize", "9")
            writer.WriteAttributeString("orientation", "landscape")
            writer.WriteAttributeString("fitToWidth", "1")
            writer.WriteAttributeString("fitToHeight", "0")
            writer.WriteEndElement()
            writer.WriteStartElement("headerFooter", SpreadsheetNamespace)
            ' Header/footer codes: &C centres the text, &P is the current page and &N the page
            ' count.
            writer.WriteElementString("oddFooter", SpreadsheetNamespace, "&CPage &P of &N")
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
    End Sub

    ''' <summary>
    ''' Opens a row element and leaves it open; each caller must write the cells and then call
    ''' WriteEndElement. A custom height is always set, since Excel does not auto-fit the wrapped
    ''' text.
    ''' </summary>
    Private Shared Sub StartStockExportRow(writer As XmlWriter, row As Integer, height As Integer)
        writer.WriteStartElement("row", SpreadsheetNamespace)
        writer.WriteAttributeString("r", row.ToString(CultureInfo.InvariantCulture))
        writer.WriteAttributeString("ht", height.ToString(CultureInfo.InvariantCulture))
        writer.WriteAttributeString("customHeight", "1")
    End Sub

    ''' <summary>
    ''' Writes a complete one-cell row in column A, used for the frame rows whose text spans the
    ''' merged width.
    ''' </summary>
    Private Shared Sub WriteStockExportTextRow(writer As XmlWriter,
                                              row As Integer,
                                              text As String,
                                              style As Integer,
                                              height As Integer)
        StartStockExportRow(writer, row, height)
        WriteStockExportTextCell(writer, "A" & row.ToString(CultureInfo.InvariantCulture), text, style)
        writer.WriteEndElement()
    End Sub

    Private Shared Sub WriteStockExportTextCell(writer As XmlWriter,
                                               reference As String,
                                               value As String,
                                               style As Integer)
        ' Excel caps a cell at 32,767 characters, so the export fails with the cell reference
        ' instead of producing a file Excel would truncate or refuse. The check uses the length
        ' before escaping.
        If value.Length > 32767 Then
            Throw New InvalidDataException("Cell " & reference & " exceeds Excel's 32,767-character text limit.")
        End If
        writer.WriteStartElement("c", SpreadsheetNamespace)
        writer.WriteAttributeString("r", reference)
        writer.WriteAttributeString("s", style.ToString(CultureInfo.InvariantCulture))
        ' Inline strings keep the text inside the cell, so no shared-strings part is needed;
        ' xml:space="preserve" keeps leading and trailing spaces.
        writer.WriteAttributeString("t", "inlineStr")
        writer.WriteStartElement("is", SpreadsheetNamespace)
        writer.WriteStartElement("t", SpreadsheetNamespace)
        writer.WriteAttributeString("xml", "space", "http://www.w3.org/XML/1998/namespace", "preserve")
        writer.WriteString(StockExportText(value))
        writer.WriteEndElement()
        writer.WriteEndElement()
        writer.WriteEndElement()
    End Sub

    ''' <summary>
    ''' Prepares text for a SpreadsheetML cell, which decodes _xHHHH_ sequences as characters and
    ''' cannot hold characters that XML forbids.
    ''' </summary>
    Private Shared Function StockExportText(value As String) As String
        ' Existing _xHHHH_ sequences in the data are protected first by escaping their underscore,
        ' so "_x0041_" is written as "_x005F_x0041_" and reads back literally rather than as "A".
        ' This runs before the loop so the codes the loop adds are not escaped again.
        Dim escapedEscape = System.Text.RegularExpressions.Regex.Replace(value, "_x(?=[0-9A-Fa-f]{4}_)", "_x005F_x")
        Dim safe As New System.Text.StringBuilder(escapedEscape.Length)
        Dim index As Integer = 0
        While index < escapedEscape.Length
            Dim character = escapedEscape(index)
            ' A valid surrogate pair is copied as one character; a lone surrogate can neither be
            ' written to XML nor encoded, so it stops the export.
            If Char.IsHighSurrogate(character) AndAlso
               index + 1 < escapedEscape.Length AndAlso
               Char.IsLowSurrogate(escapedEscape(index + 1)) Then
                safe.Append(character).Append(escapedEscape(index + 1))
                index += 2
            ElseIf Char.IsSurrogate(character) Then
                Throw New InvalidDataException("Report text contains an incomplete Unicode character.")
            ElseIf XmlConvert.IsXmlChar(character) Then
                safe.Append(character)
                index += 1
            Else
                ' Other characters that XML cannot hold, such as U+0001, become "_x0001_", which
                ' Excel decodes back to the original character.
                safe.Append("_x").Append(Convert.ToInt32(character).ToString("X4", CultureInfo.InvariantCulture)).Append("_")
                index += 1
            End If
        End While
        Return safe.ToString()
    End Function

    ''' <summary>
    ''' Only the primitive numeric type codes count as numbers; Boolean, Char, Date, String, DBNull
    ''' and any other object return False.
    ''' </summary>
    Private Shared Function IsStockExportNumber(value As Object) As Boolean
        If value Is Nothing OrElse Convert.IsDBNull(value) Then Return False
        Select Case Type.GetTypeCode(value.GetType())
            Case TypeCode.Byte, TypeCode.SByte, TypeCode.UInt16, TypeCode.UInt32, TypeCode.UInt64,
                 TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                Return True
            Case Else
                Return False
        End Select
    End Function

    Private Shared Sub WriteStockExportValue(writer As XmlWriter,
                                            reference As String,
                                            value As Object,
                                            column As StockExportColumn,
                                            alternate As Boolean)
        ' Styles 4/5/6/10 are used on normal rows and 11/12/13/14 on alternate rows, for text,
        ' number, money and date respectively.
        Dim baseStyle As Integer = If(alternate, 11, 4)
        If value Is Nothing OrElse Convert.IsDBNull(value) Then
            WriteStockExportTextCell(writer, reference, "", baseStyle)
        ElseIf column.IsText OrElse TypeOf value Is String Then
            WriteStockExportTextCell(writer, reference,
                Convert.ToString(value, CultureInfo.InvariantCulture), baseStyle)
        Else
            Dim numericText As String = Nothing
            Dim styleIndex As Integer = baseStyle
            Dim cellType As String = "n"
            If IsStockExportNumber(value) Then
                Dim numericValue As Double = Convert.ToDouble(value, CultureInfo.InvariantCulture)
                ' Excel has no representation for NaN or infinity, so these abort the export with
                ' the cell reference.
                If Double.IsNaN(numericValue) OrElse Double.IsInfinity(numericValue) Then
                    Throw New InvalidDataException("Cell " & reference & " is not a finite number.")
                End If
                numericText = Convert.ToString(value, CultureInfo.InvariantCulture)
                styleIndex = If(column.IsMoney, If(alternate, 13, 6), If(alternate, 12, 5))
            ElseIf TypeOf value Is Date AndAlso CType(value, Date).Year >= 1900 Then
                Dim dateValue = CType(value, Date)
                Dim serial As Double = dateValue.ToOADate()
                ' Excel counts 29 Feb 1900 as a real day, so serials before 1 Mar 1900 are one
                ' lower than the OLE date; e.g. 1 Jan 1900 has OLE value 2 but Excel serial 1,
                ' while from 1 Mar 1900 (61) both agree.
                If dateValue < New Date(1900, 3, 1) Then serial -= 1
                numericText = serial.ToString("R", CultureInfo.InvariantCulture)
                styleIndex = If(alternate, 14, 10)
            ElseIf TypeOf value Is Boolean Then
                cellType = "b"
                numericText = If(CBool(value), "1", "0")
            Else
                WriteStockExportTextCell(writer, reference,
                    Convert.ToString(value, CultureInfo.CurrentCulture), baseStyle)
                Exit Sub
            End If
            writer.WriteStartElement("c", SpreadsheetNamespace)
            writer.WriteAttributeString("r", reference)
            writer.WriteAttributeString("s", styleIndex.ToString(CultureInfo.InvariantCulture))
            writer.WriteAttributeString("t", cellType)
            writer.WriteElementString("v", SpreadsheetNamespace, numericText)
            writer.WriteEndElement()
        End If
    End Sub

    ''' <summary>
    ''' Converts a 1-based column number to letters in bijective base 26; e.g. 28 becomes 27, giving
    ''' "B" with 1 carried, then 0 gives "A", so "AB". Zero or a negative number returns an empty
    ''' string.
    ''' </summary>
    Private Shared Function ExcelColumnName(column As Integer) As String
        Dim letters As String = String.Empty
        While column > 0
            column -= 1
            letters = ChrW(AscW("A"c) + column Mod 26) & letters
            column \= 26
        End While
        Return letters
    End Function

    ''' <summary>
    ''' Shows the action and the exception message in an error box owned by this form.
    ''' </summary>
    Private Sub ShowError(action As String, ex As Exception)
        MessageBox.Show(Me, action & ": " & ex.Message, "Stock Report",
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Class ReportFilterChoice
        Public Property DisplayText As String
        Public Property FilterValue As String
    End Class

    Private Class ReportOptions
        Public FromDate As Date
        Public ToDateExclusive As Date
        Public Branch As String
        Public AllBranches As Boolean
        Public Location As String
        Public FilterLocation As Boolean
        Public StockClass As String
        Public HeavyData As Boolean
    End Class

    ''' <summary>
    ''' Width is used both as the Excel column width and as the characters-per-line figure in the
    ''' row-height estimate.
    ''' </summary>
    Private Class StockExportColumn
        Public FieldName As String
        Public Header As String
        Public GridIndex As Integer
        Public Width As Double
        Public IsText As Boolean
        Public IsMoney As Boolean
        Public HasTotal As Boolean
    End Class

    Private Class StockExportSnapshot
        ''' <summary>
        ''' The readonly fields fix the list instances, but their contents stay mutable; Rows holds
        ''' opaque row objects whose cell values are read through StockExportValue.
        ''' </summary>
        Public ReadOnly Columns As New List(Of StockExportColumn)
        Public ReadOnly Rows As New List(Of Object)
        Public Context As String
        Public Filters As String
        Public CreatedAt As Date
        Public MoneyFormat As String
    End Class

    ''' <summary>
    ''' One handler serves both the ViewReport and Button8 buttons.
    ''' </summary>
    Private Async Sub Button8_Click(sender As Object, e As EventArgs) Handles ViewReport.Click, Button8.Click
        Await LoadReportAsync()
    End Sub

    Private Async Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The timer is stopped before loading, so each start triggers one load and no new tick
        ' arrives while the awaited load runs.
        Timer1.Stop()
        Await LoadReportAsync()
    End Sub
End Class
