' Handles the form's minimize, print and Excel export buttons. Printing builds a flat DataTable,
' either from the tracked ledger's bills or from the aging grid's visible rows.
' CreateReportDefinition turns that table into a report layout, and the table and the caption
' parameters are bound to one of two viewers under the table's name. Export copies the visible
' cells of the grid on screen into a 2-D array and writes it to a new workbook through Excel
' interop. Printing depends on state captured at generation time: generatedBills, the as-of date
' and the filter text.
Namespace Global.DordaFen
Partial Public Class AgingAnalysisFrm
    Inherits System.Windows.Forms.Form

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Prints what is on screen: the tracked ledger's statement when its bills are shown (in
    ''' ReportViewer2 on TabPage4), otherwise the aging of the ledgers the grid shows (in
    ''' ReportViewer1 on TabPage2). CreateReportDefinition lays out either; the column names here
    ''' are the ones its total and bold columns name.
    ''' </summary>
    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
        ' The as-of and filter captions come from the last generation, so nothing can print before
        ' one has run.
        If generatedBills Is Nothing Then
            MessageBox.Show(Me, "Generate the report first.", "Aging analysis", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        ' AmountFormat is taken from the grid's balance column, so printed amounts match the
        ' screen; First throws if no column binds LedStatementBalance.
        Dim parameters As New Dictionary(Of String, String) From {
            {"CompanyName", ComNameTextBox.Text},
            {"CompanyAddress", ComAddressTextBox.Text},
            {"AsOfCaption", "As of " & generatedReportAsOf.Value.ToString("dd MMM yyyy")},
            {"FilterCaption", generatedReportFilters},
            {"AmountFormat", LedgerHeadTblDataGridView.Columns.Cast(Of DataGridViewColumn)().First(Function(column) column.DataPropertyName = "LedStatementBalance").DefaultCellStyle.Format},
            {"GeneratedCaption", "Generated: " & Date.Now.ToString("dd MMM yyyy HH:mm")}}
        Dim rows As DataTable
        Dim viewer As Microsoft.Reporting.WinForms.ReportViewer = ReportViewer1
        Dim page As TabPage = TabPage2
        Dim bills As DataTable = TryCast(TrackingGrid.DataSource, DataTable)
        ' The statement is printed only when TabPage3 is selected and the tracking grid holds a
        ' DataTable; otherwise the aging report prints, even from TabPage3.
        If TabControl1.SelectedTab Is TabPage3 AndAlso bills IsNot Nothing Then
            ' Receivables show the debit as the bill amount, payables the credit, as the tracking grid does.
            Dim isSupplier As Boolean = CBool(bills.ExtendedProperties("IsSupplier"))
            ' This table name alone makes CreateReportDefinition choose the statement layout, and
            ' its total sums LedBalanceAmt, so that column name must stay.
            rows = New DataTable("StatementRows")
            rows.Columns.Add("LedDate", GetType(Date))
            rows.Columns.Add("Voucher", GetType(String))
            rows.Columns.Add("Branch", GetType(String))
            rows.Columns.Add("BillAmount", GetType(Decimal))
            rows.Columns.Add("LedSettledAmt", GetType(Decimal))
            rows.Columns.Add("LedBalanceAmt", GetType(Decimal))
            rows.Columns.Add("LedStatus", GetType(String))
            rows.Columns.Add("Aging", GetType(String))
            For Each bill As DataRow In bills.Rows
                ' An empty or null cheque number leaves the branch text alone; otherwise " / " and
                ' the number are appended. Amount turns missing amounts into 0.
                rows.Rows.Add(bill("LedDate"), bill("LedVoucherName") & " / " & bill("LedVoucherNumber"),
                              bill("LedBranch") & If(IsDBNull(bill("LedChqNo")) OrElse bill("LedChqNo") = "", "", " / " & bill("LedChqNo")),
                              Amount(bill(If(isSupplier, "LedCr", "LedDr"))), Amount(bill("LedSettledAmt")), Amount(bill("LedBalanceAmt")),
                              bill("LedStatus"), bill("AgeDays") & " / " & bill("AgingBand"))
            Next
            parameters.Add("LedgerCaption", CStr(bills.ExtendedProperties("LedgerName")))
            parameters.Add("ScopeCaption", CStr(bills.ExtendedProperties("AgingScope")))
            viewer = ReportViewer2
            page = TabPage4
        Else
            ' Any name but "StatementRows" gives the aging layout, whose total sums
            ' LedStatementBalance, so totalFields must supply that column.
            rows = New DataTable("AgingRows")
            rows.Columns.Add("RowNo", GetType(Integer))
            rows.Columns.Add("LedName", GetType(String))
            rows.Columns.Add("LedDefaultSalesMan", GetType(String))
            For Each field In totalFields
                rows.Columns.Add(field, GetType(Decimal))
            Next
            ' Only the ledgers the grid shows: the employee filter and hidden zero balances stay out.
            For Each gridRow As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                Dim ledger As DataRowView = TryCast(gridRow.DataBoundItem, DataRowView)
                If gridRow.IsNewRow OrElse Not gridRow.Visible OrElse ledger Is Nothing Then Continue For
                ' RowNo counts only the rows added, so numbering runs 1, 2, 3 without gaps where
                ' grid rows are skipped.
                Dim row As DataRow = rows.Rows.Add(rows.Rows.Count + 1, ledger("LedName"), ledger("LedDefaultSalesMan"))
                For Each field In totalFields
                    row(field) = Amount(ledger(field))
                Next
            Next
        End If
        ' Reset discards the previously loaded report, so the fresh definition and data source do
        ' not mix with the last print on the same viewer.
        viewer.Reset()
        viewer.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        Using reader As New IO.StringReader(CreateReportDefinition(rows))
            viewer.LocalReport.LoadReportDefinition(reader)
        End Using
        ' The data source name is the data set name CreateReportDefinition gives the table.
        viewer.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource(rows.TableName, rows))
        ' Each key must match a parameter the definition declares; LedgerCaption and ScopeCaption
        ' are added only on the statement path, the only layout that declares them.
        viewer.LocalReport.SetParameters(parameters.Select(Function(p) New Microsoft.Reporting.WinForms.ReportParameter(p.Key, p.Value)))
        TabControl1.SelectedTab = page
        viewer.RefreshReport()
    End Sub

    ''' <summary>
    ''' Nothing and DBNull give 0; any other value goes through CDec, which throws for non-numeric
    ''' input.
    ''' </summary>
    Private Shared Function Amount(value As Object) As Decimal
        Return If(value Is Nothing OrElse IsDBNull(value), 0D, CDec(value))
    End Function

    ''' <summary>
    ''' Exports the grid on screen (the tracked bills or the aging grid), visible rows and columns
    ''' in display order, to an Excel workbook.
    ''' </summary>
    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        ' Exports from the tracking grid only when TabPage3 is selected; any other tab exports the
        ' aging grid.
        Dim grid As DataGridView = If(TabControl1.SelectedTab Is TabPage3, TrackingGrid, LedgerHeadTblDataGridView)
        Dim columns = grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(column) column.Visible).OrderBy(Function(column) column.DisplayIndex).ToList()
        Dim rows = grid.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Visible AndAlso Not row.IsNewRow).ToList()
        If columns.Count = 0 Then Return
        ' VB upper bounds are inclusive, so row 0 holds the headers plus one row per data row: 5
        ' rows and 3 columns give a 6 by 3 array.
        Dim cells(rows.Count, columns.Count - 1) As Object
        For j As Integer = 0 To columns.Count - 1
            cells(0, j) = columns(j).HeaderText
            For i As Integer = 0 To rows.Count - 1
                ' columns(j).Index is used instead of j because the list is filtered and reordered
                ' by DisplayIndex.
                Dim value As Object = rows(i).Cells(columns(j).Index).Value
                ' DBNull is replaced with Nothing so the workbook gets empty cells.
                cells(i + 1, j) = If(IsDBNull(value), Nothing, value)
            Next
        Next
        Using dialog As New SaveFileDialog() With {.Filter = "Excel Files (*.xlsx)|*.xlsx", .FileName = "AgingAnalysis.xlsx"}
            ' Cancelling returns before Excel is started.
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
            Dim excelApp As New Microsoft.Office.Interop.Excel.Application()
            Dim workbook As Microsoft.Office.Interop.Excel.Workbook = excelApp.Workbooks.Add()
            Try
                Dim sheet As Microsoft.Office.Interop.Excel.Worksheet = CType(workbook.Sheets(1), Microsoft.Office.Interop.Excel.Worksheet)
                ' One Value2 assignment fills the range from (1,1) to (rows + 1, columns) in a
                ' single interop call instead of one call per cell.
                sheet.Range(sheet.Cells(1, 1), sheet.Cells(rows.Count + 1, columns.Count)).Value2 = cells
                sheet.Columns.AutoFit()
                workbook.SaveAs(dialog.FileName)
                MessageBox.Show(Me, "Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                MessageBox.Show(Me, "Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' Runs on success and failure, closing without a further save and quitting the
                ' Excel instance started above.
                workbook.Close(False)
                excelApp.Quit()
            End Try
        End Using
    End Sub

End Class
End Namespace
