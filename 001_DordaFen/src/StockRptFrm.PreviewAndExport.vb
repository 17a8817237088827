' Backs the stock report form's preview, template and export actions. Preview and the template
' menu items work on two copies of each report template: an editable .rdl design file and the
' .rdlc file the ReportViewer loads, so edits flow from the design file into the loaded template.
' Export runs in two steps: CaptureStockExport copies the grid's visible columns, rows and the
' filter text into a snapshot. WriteStockExport then writes that snapshot as an Open XML
' spreadsheet package, building the workbook, styles and one or more worksheet parts before
' swapping the finished file into place.
Imports System.IO
Imports System.Threading
Imports Microsoft.Reporting.WinForms

Partial Public Class StockRptFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Data rows per worksheet: the 1,048,576-row sheet limit minus seven. WriteStockWorkbook
    ''' divides the snapshot rows by this value to get its sheet count.
    ''' </summary>
    Private Const ExportRowsPerSheet As Integer = 1048576 - 7

    ''' <summary>
    ''' Shared by the Print and template-preview buttons.
    ''' </summary>
    Private Sub PreviewReport(sender As Object, e As EventArgs) Handles PrintBtn.Click, pvtemplatepreviewbtn.Click
        If _isBusy Then
            Return
        End If

        ' Without loaded data, the report would render with nothing bound, so the user is stopped
        ' here instead.
        If _reportData Is Nothing Then
            MessageBox.Show("Please load the stock report first.", "Stock Report")
            Return
        End If

        Try
            Dim sourcePath = SelectedTemplatePath(".rdlc")
            Dim designPath = SelectedTemplatePath(".rdl")

            ' The design copy wins when the .rdlc is missing or the .rdl was saved later. For
            ' example, after editing the .rdl through the redesign menu, the next preview copies
            ' it over the .rdlc so the viewer shows the edit.
            If File.Exists(designPath) AndAlso (Not File.Exists(sourcePath) OrElse
               File.GetLastWriteTimeUtc(designPath) > File.GetLastWriteTimeUtc(sourcePath)) Then
                File.Copy(designPath, sourcePath, True)
            End If

            If Not File.Exists(sourcePath) Then
                Throw New FileNotFoundException("The selected report template was not found.", sourcePath)
            End If

            ' Setting ReportPath alone does not re-render the viewer, so RefreshReport follows it.
            ReportViewer1.LocalReport.ReportPath = sourcePath
            ReportViewer1.RefreshReport()
            ' Swaps the grid and its panels for the viewer and its panel.
            ItemHeadTblDataGridView.Visible = False
            ReportViewer1.Visible = True
            Panel11.Visible = False
            Panel10.Visible = True
            Panel12.Visible = False
            Try
                ' Records the chosen template name, followed by a newline, in a text file in the
                ' application folder. Write failures are only logged, so a preview that already
                ' succeeded is not turned into an error.
                File.WriteAllText(
                    Path.Combine(My.Application.Info.DirectoryPath, "StockReportTemplate.dll"),
                    TemplateCmb.Text & Environment.NewLine)
            Catch ex As IOException
                Debug.WriteLine(ex.Message)
            Catch ex As UnauthorizedAccessException
                Debug.WriteLine(ex.Message)
            End Try
        Catch ex As Exception
            ShowError("Unable to preview the stock report", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Creates the design copy from the .rdlc only when none exists, because overwrite is False.
    ''' This keeps earlier edits. The .rdl is then opened with whatever program the shell associates
    ''' with that extension.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        Try
            Dim sourcePath = SelectedTemplatePath(".rdlc")
            Dim designPath = SelectedTemplatePath(".rdl")

            If Not File.Exists(designPath) Then
                File.Copy(sourcePath, designPath, False)
            End If

            Process.Start(New ProcessStartInfo(designPath) With {.UseShellExecute = True})
            MessageBox.Show("After saving your changes, use Refresh Template or Preview to load the edited template.", "Stock Report")
        Catch ex As Exception
            ShowError("Unable to open the report template", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Pushes the design copy over the .rdlc when one exists, then reloads the template list either
    ''' way.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        Try
            Dim designPath = SelectedTemplatePath(".rdl")
            If File.Exists(designPath) Then
                File.Copy(designPath, SelectedTemplatePath(".rdlc"), True)
            End If

            LoadTemplates()
        Catch ex As Exception
            ShowError("Unable to refresh the report template", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fails only when neither file exists. File.Delete does not throw for a missing file, so
    ''' deleting both paths is fine when only one of them is present.
    ''' </summary>
    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        Try
            Dim sourcePath = SelectedTemplatePath(".rdlc")
            Dim designPath = SelectedTemplatePath(".rdl")

            If Not File.Exists(sourcePath) AndAlso Not File.Exists(designPath) Then
                Throw New FileNotFoundException("The selected report template was not found.")
            End If

            File.Delete(sourcePath)
            File.Delete(designPath)
            ' Clears the selection before reloading, so the deleted name is not left showing in
            ' the combo box.
            TemplateCmb.Text = String.Empty
            LoadTemplates()
            MessageBox.Show("Successfully Deleted.", "Stock Report")
        Catch ex As Exception
            ShowError("Unable to delete the report template", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The copy dialog is modal, so the template list is reloaded only after the dialog closes.
    ''' </summary>
    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        Try
            Dim sourcePath = SelectedTemplatePath(".rdlc")
            TemplateCopyFrm.TittleHead.Text = "Copy Stock Report Templates"
            TemplateCopyFrm.PrecentName.Text = TemplateCmb.Text
            TemplateCopyFrm.ShowDialog()
            LoadTemplates()
        Catch ex As Exception
            ShowError("Unable to copy the report template", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the import form under the main MDI parent, tells it the import is for the stock
    ''' report, and then closes this form.
    ''' </summary>
    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "StockReport"
        Me.Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ContextMenuStrip1.Show(MousePosition)
    End Sub

    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        ExportVisibleColumnsToExcel(ItemHeadTblDataGridView)
    End Sub

    ''' <summary>
    ''' Builds the export snapshot from the grid's current visible state. It copies columns in
    ''' on-screen order with export flags, rows either as DataRows or as per-row value arrays, and a
    ''' width estimate for each column.
    ''' </summary>
    Private Function CaptureStockExport(dgv As DataGridView) As StockExportSnapshot
        Dim snapshot As New StockExportSnapshot With {
            .CreatedAt = DateTime.Now,
            .MoneyFormat = StockExportMoneyFormat(MoneyFormat()),
            .Context = "Stock Report",
            .Filters = "Category: " & CatergoryNm.Text & " | Manufacturer: " & Manufacturer.Text &
                       " | Section: " & SectionCmb.Text & " | Rack: " & RackCmb.Text}
        ' When the report-title binding has a current row, the branch and date range replace the
        ' default context text.
        Dim reportInfo = TryCast(ReportTittleBindingSource.Current, DataRowView)
        If reportInfo IsNot Nothing Then
            snapshot.Context = "Branch: " & Convert.ToString(reportInfo("RptBranch"), Globalization.CultureInfo.CurrentCulture) &
                               " | As of: " & Convert.ToString(reportInfo("RptDateFrmAndTo"), Globalization.CultureInfo.CurrentCulture)
        End If

        Dim visibleColumns As New List(Of DataGridViewColumn)()
        For Each column As DataGridViewColumn In dgv.Columns
            If column.Visible Then
                visibleColumns.Add(column)
            End If
        Next
        ' Sorting by DisplayIndex makes the export follow the column order the user sees, even if
        ' columns were dragged away from their collection order.
        visibleColumns.Sort(Function(first, second) first.DisplayIndex.CompareTo(second.DisplayIndex))

        For Each column As DataGridViewColumn In visibleColumns
            Dim fieldName = column.DataPropertyName
            Dim header = column.HeaderText
            ' Only these four headers are renamed; any other header is exported exactly as shown
            ' in the grid.
            Select Case header
                Case "ItemName"
                    header = "Item Name"
                Case "ItemCode"
                    header = "Item Code"
                Case "ItemBarcode"
                    header = "Barcode"
                Case "Qty"
                    header = "Quantity"
            End Select

            ' Item codes and barcodes are flagged as text even when their column type is not
            ' String. Only the four rate and value fields count as money, and only the four
            ' quantity and stock fields get totals.
            snapshot.Columns.Add(New StockExportColumn With {
                .FieldName = fieldName,
                .Header = header,
                .GridIndex = column.Index,
                .IsText = (column.ValueType Is GetType(String) OrElse fieldName = "ItemCode") OrElse
                          fieldName = "ItemBarcode",
                .IsMoney = fieldName = "ItemCostRate" OrElse
                           fieldName = "ItemSaleRate" OrElse
                           fieldName = "ItemWholesaleRate" OrElse
                           fieldName = "ItemStockValue",
                .HasTotal = fieldName = "ItemAvailableQty" OrElse
                            fieldName = "ItemStockValue" OrElse
                            fieldName = "StockIN" OrElse
                            fieldName = "StockOUT"
            })
        Next

        ' Looks for a DataView behind the grid: through a BindingSource's list, a DataView set
        ' directly, or a DataTable's DefaultView.
        Dim binding = TryCast(dgv.DataSource, BindingSource)
        Dim sourceView = If(binding Is Nothing, TryCast(dgv.DataSource, DataView), TryCast(binding.List, DataView))
        If sourceView Is Nothing AndAlso TypeOf dgv.DataSource Is DataTable Then
            sourceView = DirectCast(dgv.DataSource, DataTable).DefaultView
        End If

        ' Rows can be taken straight from the view only if every exported field is a column of its
        ' table. A single missing field switches the export to reading grid cells.
        Dim exportDataView = sourceView IsNot Nothing
        If exportDataView Then
            For Each column In snapshot.Columns
                If Not sourceView.Table.Columns.Contains(column.FieldName) Then
                    exportDataView = False
                    Exit For
                End If
            Next
        End If

        ' Iterating the DataView yields its rows in the view's current sort and filter order. The
        ' DataRow is stored as-is and read by field name later.
        If exportDataView Then
            For Each rowView As DataRowView In sourceView
                snapshot.Rows.Add(rowView.Row)
            Next
        Else
            ' Fallback path: each grid row becomes an array of cell values, in snapshot column
            ' order. The grid's blank new-row placeholder is skipped.
            For Each dataGridRow As DataGridViewRow In dgv.Rows
                If dataGridRow.IsNewRow Then
                    Continue For
                End If

                Dim values(snapshot.Columns.Count - 1) As Object
                For i As Integer = 0 To snapshot.Columns.Count - 1
                    values(i) = dataGridRow.Cells(snapshot.Columns(i).GridIndex).Value
                Next
                snapshot.Rows.Add(values)
            Next
        End If

        ' Estimates each column's width from the header length plus 2 (at least 12) and the
        ' longest line of text in the first 250 rows plus 2. For example, a Quantity column whose
        ' widest value is 8 characters stays at 12.
        For columnIndex = 0 To snapshot.Columns.Count - 1
            Dim column = snapshot.Columns(columnIndex)
            Dim columnWidth = Math.Max(12, column.Header.Length + 2)
            For rowIndex = 0 To Math.Min(snapshot.Rows.Count, 250) - 1
                Dim value = StockExportValue(snapshot, rowIndex, columnIndex)
                If value Is Nothing OrElse Convert.IsDBNull(value) Then
                    Continue For
                End If

                For Each line In Convert.ToString(value, Globalization.CultureInfo.CurrentCulture).Split(ControlChars.Lf)
                    columnWidth = Math.Max(columnWidth, line.Length + 2)
                Next
            Next
            ' Widths are capped at 55 for the item name and 32 for other columns. Money columns
            ' then get at least 20.
            column.Width = Math.Min(If(column.FieldName = "ItemName", 55, 32), columnWidth)
            If column.IsMoney Then
                column.Width = Math.Max(column.Width, 20)
            End If
        Next

        ' A lone column is widened to at least 55.
        If snapshot.Columns.Count = 1 Then
            snapshot.Columns(0).Width = Math.Max(55, snapshot.Columns(0).Width)
        End If

        Return snapshot
    End Function

    ''' <summary>
    ''' Reads one value from either row shape: by field name from a DataRow, or by column position
    ''' from an Object array.
    ''' </summary>
    Private Shared Function StockExportValue(snapshot As StockExportSnapshot, rowIndex As Integer, columnIndex As Integer) As Object
        Dim sourceRow = TryCast(snapshot.Rows(rowIndex), DataRow)
        If sourceRow IsNot Nothing Then
            Return sourceRow(snapshot.Columns(columnIndex).FieldName)
        End If

        Return DirectCast(snapshot.Rows(rowIndex), Object())(columnIndex)
    End Function

    ''' <summary>
    ''' Turns a .NET number format into a spreadsheet cell format. For example, "N2" gives 2
    ''' decimals, and "#,##0.000" gives 3 through the second pattern. Any other format uses the
    ''' current culture's default digits.
    ''' </summary>
    Private Shared Function StockExportMoneyFormat(format As String) As String
        Dim decimals = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalDigits
        Dim formatMatch = System.Text.RegularExpressions.Regex.Match(format, "^[NnFfCc](\d{1,2})$")
        If formatMatch.Success Then
            decimals = Integer.Parse(formatMatch.Groups(1).Value, Globalization.CultureInfo.InvariantCulture)
        Else
            formatMatch = System.Text.RegularExpressions.Regex.Match(format, "\.([0#]+)")
            If formatMatch.Success Then
                decimals = formatMatch.Groups(1).Length
            End If
        End If

        ' Keeps the decimal count within 0 to 15, so a format like "N20" yields 15 zeros.
        decimals = Math.Max(0, Math.Min(decimals, 15))
        Dim cellFormat = "#,##0" & If(decimals = 0, String.Empty, "." & New String("0"c, decimals))
        ' The second section of the format applies to negative values, which are shown in red
        ' inside parentheses. For example, "N2" becomes "#,##0.00;[Red](#,##0.00)".
        Return cellFormat & ";[Red](" & cellFormat & ")"
    End Function

    ''' <summary>
    ''' Writes the whole package to a temporary file first, so an existing export is replaced only
    ''' by a complete file.
    ''' </summary>
    Private Shared Sub WriteStockExport(destination As String, snapshot As StockExportSnapshot, cancellationToken As CancellationToken)
        If snapshot.Columns.Count = 0 OrElse snapshot.Rows.Count = 0 Then
            Throw New InvalidOperationException("There is no report data to export.")
        End If
        If snapshot.Columns.Count > 16384 Then
            Throw New InvalidOperationException("The report exceeds Excel's column limit.")
        End If

        Dim fullPath = Path.GetFullPath(destination)
        ' The temporary file sits in the destination folder, so Replace or Move stays on the same
        ' volume. Its name has a leading dot and a random GUID.
        Dim temporaryPath = Path.Combine(Path.GetDirectoryName(fullPath),
                                         "." & Path.GetFileName(fullPath) & "." & Guid.NewGuid().ToString("N") & ".tmp")
        Try
            cancellationToken.ThrowIfCancellationRequested()
            ' CreateNew makes the open fail rather than reuse a temporary file that already
            ' exists.
            Using stream As New FileStream(temporaryPath, FileMode.CreateNew, FileAccess.ReadWrite, FileShare.None)
                Using package = Packaging.Package.Open(stream, FileMode.Create, FileAccess.ReadWrite)
                    WriteStockWorkbook(package, snapshot, cancellationToken)
                End Using
            End Using

            cancellationToken.ThrowIfCancellationRequested()
            ' File.Replace needs an existing target; for a new file the temporary file is simply
            ' moved into place.
            If File.Exists(fullPath) Then
                File.Replace(temporaryPath, fullPath, Nothing)
            Else
                File.Move(temporaryPath, fullPath)
            End If
        Finally
            ' Runs after success, failure or cancellation. After a successful swap the temporary
            ' file no longer exists. Delete errors are only logged so they cannot hide the
            ' original exception.
            If File.Exists(temporaryPath) Then
                Try
                    File.Delete(temporaryPath)
                Catch ex As IOException
                    Debug.WriteLine(ex.Message)
                Catch ex As UnauthorizedAccessException
                    Debug.WriteLine(ex.Message)
                End Try
            End If
        End Try
    End Sub

    Private Shared Function CreateStockExportPart(package As Packaging.Package, path As String, contentType As String) As Packaging.PackagePart
        Return package.CreatePart(New Uri(path, UriKind.Relative), contentType, Packaging.CompressionOption.Normal)
    End Function

    ''' <summary>
    ''' UTF-8 without a byte-order mark. Because CloseOutput is set, disposing the returned writer
    ''' also closes the part stream.
    ''' </summary>
    Private Shared Function StockExportXmlWriter(part As Packaging.PackagePart) As Xml.XmlWriter
        Dim destination = part.GetStream(FileMode.Create, FileAccess.Write)
        Dim settings As New Xml.XmlWriterSettings With {
            .Encoding = New System.Text.UTF8Encoding(False),
            .CloseOutput = True}
        Return Xml.XmlWriter.Create(destination, settings)
    End Function

    Private Shared Sub WriteStockWorkbook(package As Packaging.Package, snapshot As StockExportSnapshot, cancellationToken As CancellationToken)
        ' Integer division spreads the rows over sheets. For example, 2,000,000 rows give
        ' (1,999,999 \ 1,048,569) + 1 = 2 sheets, and 1,048,569 rows give 1 sheet.
        Dim sheetCount = (snapshot.Rows.Count - 1) \ ExportRowsPerSheet + 1
        Dim workbookPart = CreateStockExportPart(package, "/xl/workbook.xml",
                                                 "application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml")
        ' The package-level officeDocument relationship is what marks workbook.xml as the
        ' package's main part.
        package.CreateRelationship(workbookPart.Uri, Packaging.TargetMode.Internal,
                                   OfficeRelationshipNamespace & "/officeDocument", "rId1")

        Dim stylesPart = CreateStockExportPart(package, "/xl/styles.xml",
                                               "application/vnd.openxmlformats-officedocument.spreadsheetml.styles+xml")
        workbookPart.CreateRelationship(stylesPart.Uri, Packaging.TargetMode.Internal,
                                        OfficeRelationshipNamespace & "/styles", "rStyles")
        WriteStockExportStyles(stylesPart, snapshot.MoneyFormat)

        ' The ids written as "rSheet" plus the zero-based index must match the relationships
        ' created in the worksheet loop below. The part file names themselves are numbered from 1.
        Using writer = StockExportXmlWriter(workbookPart)
            writer.WriteStartElement("workbook", SpreadsheetNamespace)
            writer.WriteAttributeString("xmlns", "r", Nothing, OfficeRelationshipNamespace)
            writer.WriteStartElement("bookViews", SpreadsheetNamespace)
            writer.WriteStartElement("workbookView", SpreadsheetNamespace)
            writer.WriteAttributeString("activeTab", "0")
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.WriteStartElement("sheets", SpreadsheetNamespace)
            For sheet = 0 To sheetCount - 1
                writer.WriteStartElement("sheet", SpreadsheetNamespace)
                writer.WriteAttributeString("name", StockExportSheetName(sheet, sheetCount))
                writer.WriteAttributeString("sheetId", (sheet + 1).ToString(Globalization.CultureInfo.InvariantCulture))
                writer.WriteAttributeString("r", "id", OfficeRelationshipNamespace,
                                            "rSheet" & sheet.ToString(Globalization.CultureInfo.InvariantCulture))
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
            ' Sets row 6 as the print title of each sheet, matched by localSheetId, so it repeats
            ' at the top of every printed page.
            writer.WriteStartElement("definedNames", SpreadsheetNamespace)
            For sheet = 0 To sheetCount - 1
                writer.WriteStartElement("definedName", SpreadsheetNamespace)
                writer.WriteAttributeString("name", "_xlnm.Print_Titles")
                writer.WriteAttributeString("localSheetId", sheet.ToString(Globalization.CultureInfo.InvariantCulture))
                ' The sheet name is quoted because names such as "Stock Report 2" contain spaces.
                writer.WriteString("'" & StockExportSheetName(sheet, sheetCount) & "'!$6:$6")
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
            ' fullCalcOnLoad asks the spreadsheet application to recalculate all formulas when the
            ' file is opened.
            writer.WriteStartElement("calcPr", SpreadsheetNamespace)
            writer.WriteAttributeString("calcId", "0")
            writer.WriteAttributeString("fullCalcOnLoad", "1")
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using

        ' Cancellation is checked before each worksheet part is created, so a cancelled large
        ' export stops between sheets.
        For sheet = 0 To sheetCount - 1
            cancellationToken.ThrowIfCancellationRequested()
            Dim sheetPart = CreateStockExportPart(package, "/xl/worksheets/sheet" & (sheet + 1).ToString(Globalization.CultureInfo.InvariantCulture) & ".xml",
                                                  "application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml")
            workbookPart.CreateRelationship(sheetPart.Uri, Packaging.TargetMode.Internal,
                                            OfficeRelationshipNamespace & "/worksheet",
                                            "rSheet" & sheet.ToString(Globalization.CultureInfo.InvariantCulture))
            WriteStockExportSheet(sheetPart, snapshot, sheet, sheetCount, cancellationToken)
        Next

        ' Document properties store the creation time in UTC.
        package.PackageProperties.Title = "Stock Report"
        package.PackageProperties.Creator = "DordaFen"
        package.PackageProperties.Created = snapshot.CreatedAt.ToUniversalTime()
    End Sub

    ''' <summary>
    ''' A single sheet is named "Stock Report". With several sheets, each is numbered from 1, for
    ''' example "Stock Report 2" for index 1.
    ''' </summary>
    Private Shared Function StockExportSheetName(index As Integer, count As Integer) As String
        Return If(count = 1, "Stock Report", "Stock Report " & (index + 1).ToString(Globalization.CultureInfo.InvariantCulture))
    End Function

End Class
