' Builds a read-only daybook of ledger entries for a date range and an optional branch, shows it
' in a grid, and can print it through an embedded local report or export it as an .xlsx workbook.
' Loading runs through RefreshReportAsync, which fills the branch list once, queries the ledger
' table, adds derived debit and credit ledger-name columns, drops rows that carry no movement,
' gives voucher groups background colours and binds the result. The binding source's DataSource
' also serves as the loaded flag: a filter change clears it, which wipes the colour map, resets
' the totals and disables Print and Excel. The isLoading, printPreviewReady and
' printPreviewRendering fields block re-entry and keep the hidden preview tab in step with the
' grid.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.IO
Imports Microsoft.Reporting.WinForms

Namespace Global.DordaFen
Partial Public Class DayBookV2frm

    ''' <summary>
    ''' Combo item that pairs the shown caption with the value passed to the query. A Nothing value
    ''' means no filter, as in the "All Branches" entry. ToString supplies the displayed text
    ''' because the combo's DisplayMember is cleared.
    ''' </summary>
    Private NotInheritable Class FilterChoice
        Public Sub New(ByVal captionText As String, ByVal choiceValue As String)
            Me.Caption = captionText
            Me.Value = choiceValue
        End Sub

        Public ReadOnly Property Caption As String

        Public ReadOnly Property Value As String

        Public Overrides Function ToString() As String
            Return Caption
        End Function
    End Class

    ''' <summary>
    ''' Manifest resource name of the report template. The print preview and the Excel export both
    ''' use it, and both check it with GetManifestResourceInfo before use.
    ''' </summary>
    Private Const DayBookPrintResource As String = "DordaFen.DayBookV2.rdlc"
    ''' <summary>
    ''' True during construction and while a refresh runs through SetBusy. While it is set,
    ''' FiltersChanged does not clear the grid, and RefreshReportAsync, Print and Excel return at
    ''' once.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' The branch list is read from the database only on the first refresh that gets past the
    ''' branch query. Later refreshes keep the combo contents and the user's choice.
    ''' </summary>
    Private filtersLoaded As Boolean
    ''' <summary>
    ''' Set once the viewer holds a configured report. ReportTabSelecting lets TabPage2 open only
    ''' while it is true, and InvalidatePrintPreview clears it when the grid data or the company
    ''' heading changes.
    ''' </summary>
    Private printPreviewReady As Boolean
    ''' <summary>
    ''' True from RefreshReport until RenderingComplete, so Print stays disabled while the viewer is
    ''' still rendering.
    ''' </summary>
    Private printPreviewRendering As Boolean
    ''' <summary>
    ''' Maps each bound DataRow to its group background. It is keyed by row reference rather than
    ''' grid index, so colours follow rows when the grid is sorted. PrepareReportGroupColors fills
    ''' it; cell formatting and the print snapshot read it.
    ''' </summary>
    Private ReadOnly reportRowColors As New Dictionary(Of DataRow, Color)
    ''' <summary>
    ''' Palette assigned in turn to new voucher groups; after six groups the sequence starts again
    ''' at the first colour.
    ''' </summary>
    Private Shared ReadOnly GroupColors() As Color = {
        Color.FromArgb(232, 242, 252),
        Color.FromArgb(234, 247, 237),
        Color.FromArgb(255, 248, 225),
        Color.FromArgb(244, 237, 251),
        Color.FromArgb(255, 239, 230),
        Color.FromArgb(230, 247, 247)
    }

    ''' <summary>
    ''' isLoading stays true for the whole constructor, so setting the combo index and the date
    ''' pickers, which raise FiltersChanged, has no effect on the binding.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        isLoading = True
        ' Drops the designer's binding so no ledger rows load until RefreshReportAsync supplies a
        ' table.
        LedgerMainTBLBindingSource.DataMember = ""
        LedgerMainTBLBindingSource.DataSource = Nothing
        LedgerMainTBLBindingSource.AllowNew = False
        ' The grid is bound to the binding source only at run time.
        If LicenseManager.UsageMode <> LicenseUsageMode.Designtime Then
            LedgerMainTBLDataGridView.DataSource = LedgerMainTBLBindingSource
        End If
        LedgerMainTBLDataGridView.ReadOnly = True
        LedgerMainTBLDataGridView.AllowUserToAddRows = False
        LedgerMainTBLDataGridView.AllowUserToDeleteRows = False
        ' Removing the navigator's add and delete items and disabling the navigator matches the
        ' read-only grid, so rows cannot be added or deleted here.
        LedgerMainTBLBindingNavigator.AddNewItem = Nothing
        LedgerMainTBLBindingNavigator.DeleteItem = Nothing
        LedgerMainTBLBindingNavigator.Enabled = False
        BranchCombo.DataSource = Nothing
        BranchCombo.DisplayMember = ""
        ' Placeholder entry used until the branch list loads. Its Nothing value leaves the query
        ' unfiltered by branch.
        BranchCombo.Items.Add(New FilterChoice("All Branches", Nothing))
        BranchCombo.SelectedIndex = 0
        StartDate.Value = Date.Today
        EndDate.Value = Date.Today
        ' With no data bound, the columns are set up now and the total labels show their dash
        ' placeholders.
        ApplyColumnVisibility()
        UpdateReportTotals()
        isLoading = False
    End Sub

    ''' <summary>
    ''' Uses the same connection string as the report. The filter keeps only the company row whose
    ''' ComBranch matches the main form's branch label. Apostrophes are doubled so the filter
    ''' expression stays valid, for example North's becomes 'North''s'.
    ''' </summary>
    Protected Overridable Sub LoadCompanyDetails()
        CompanyTBLTableAdapter.Connection.ConnectionString = GetReportConnectionString()
        CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL)
        CompanyTBLBindingSource.Filter = "ComBranch = '" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
    End Sub

    ''' <summary>
    ''' The preview snapshot includes the company name, address and logo, so any change to them
    ''' discards a preview already built.
    ''' </summary>
    Private Sub CompanyPrintDetailsChanged(ByVal sender As Object, ByVal e As EventArgs) _
          Handles CompanyTBLBindingSource.CurrentChanged, CompanyTBLBindingSource.CurrentItemChanged, ComAddressTextBox.TextChanged, ComNameTextBox.TextChanged
        InvalidatePrintPreview()
    End Sub

    ''' <summary>
    ''' A filter change discards the loaded rows instead of reloading them, so the user must refresh
    ''' again. Clearing DataSource raises ListChanged, which clears the colours, invalidates the
    ''' preview and resets the totals.
    ''' </summary>
    Private Sub FiltersChanged(ByVal sender As Object, ByVal e As EventArgs) Handles BranchCombo.SelectedIndexChanged, StartDate.ValueChanged, EndDate.ValueChanged
        If Not isLoading Then
            LedgerMainTBLBindingSource.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Hides the columns the designer created for fields such as LedID, LedSNo and LedLedgerName
    ''' after each binding. On a full reset the grid's automatic first-row selection is cleared, so
    ''' no row appears picked after a reload.
    ''' </summary>
    Private Sub ReportBindingComplete(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs) _
        Handles LedgerMainTBLDataGridView.DataBindingComplete
        ApplyColumnVisibility()
        If e.ListChangedType = ListChangedType.Reset Then
            LedgerMainTBLDataGridView.ClearSelection()
        End If
        UpdateReportTotals()
    End Sub

    ''' <summary>
    ''' A Nothing DataSource marks an unloaded report, so the colour map is dropped with it. Every
    ''' list change, including a re-sort of the view, invalidates the preview because the snapshot
    ''' follows view order.
    ''' </summary>
    Private Sub ReportListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs) Handles LedgerMainTBLBindingSource.ListChanged
        If LedgerMainTBLBindingSource.DataSource Is Nothing Then
            reportRowColors.Clear()
        End If
        InvalidatePrintPreview()
        UpdateReportTotals()
    End Sub

    ''' <summary>
    ''' Skips row indexes outside the grid, such as -1 for header cells. The colour is looked up by
    ''' the underlying DataRow, so it stays with the row after sorting.
    ''' </summary>
    Private Sub ReportCellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) _
        Handles LedgerMainTBLDataGridView.CellFormatting
        If e.RowIndex < 0 OrElse e.RowIndex >= LedgerMainTBLDataGridView.Rows.Count Then
            Return
        End If

        Dim rowView = TryCast(LedgerMainTBLDataGridView.Rows(e.RowIndex).DataBoundItem, DataRowView)
        Dim rowColor As Color
        If rowView IsNot Nothing AndAlso reportRowColors.TryGetValue(rowView.Row, rowColor) Then
            e.CellStyle.BackColor = rowColor
        End If
    End Sub

    ''' <summary>
    ''' Walks the rows in query order and gives each distinct voucher key the next palette colour.
    ''' Later rows with the same key reuse that colour even when they are not adjacent. A row
    ''' without a key gets a fresh colour of its own. Example: keys A, A, B, none, A receive palette
    ''' colours 0, 0, 1, 2, 0.
    ''' </summary>
    Private Sub PrepareReportGroupColors(ByVal report As DataTable)
        reportRowColors.Clear()
        Dim keyColors As New Dictionary(Of Tuple(Of Date, String, String, String, String), Color)
        Dim groupIndex As Integer
        For Each row As DataRow In report.Rows
            Dim groupKey = GetReportGroupKey(row)
            Dim rowColor As Color
            ' Reaches the new-colour branch when the key is missing or has not been seen yet. Only
            ' real keys are remembered.
            If Not (groupKey IsNot Nothing AndAlso keyColors.TryGetValue(groupKey, rowColor)) Then
                rowColor = GroupColors(groupIndex Mod GroupColors.Length)
                groupIndex += 1
                If groupKey IsNot Nothing Then
                    keyColors.Add(groupKey, rowColor)
                End If
            End If
            reportRowColors.Add(row, rowColor)
        Next
    End Sub

    ''' <summary>
    ''' Identifies a voucher by date with the time dropped, branch, voucher type, voucher name and
    ''' voucher number. It returns Nothing when any part is null or blank, so incomplete rows never
    ''' join a group. Tuple equality compares the parts by value, so two rows with equal parts give
    ''' equal keys.
    ''' </summary>
    Private Shared Function GetReportGroupKey(ByVal row As DataRow) As Tuple(Of Date, String, String, String, String)
        Dim branch = Convert.ToString(row("LedBranch"), CultureInfo.InvariantCulture)
        Dim voucherType = Convert.ToString(row("LedVoucherType"), CultureInfo.InvariantCulture)
        Dim voucherName = Convert.ToString(row("LedVoucherName"), CultureInfo.InvariantCulture)
        If row.IsNull("LedDate") OrElse row.IsNull("LedVoucherNumber") OrElse
            String.IsNullOrWhiteSpace(branch) OrElse
            String.IsNullOrWhiteSpace(voucherType) OrElse
            String.IsNullOrWhiteSpace(voucherName) Then
            Return Nothing
        End If

        ' Taking .Date puts entries made at different times on the same day into one group.
        Return Tuple.Create(Convert.ToDateTime(row("LedDate"), CultureInfo.InvariantCulture).Date,
                            branch,
                            voucherType,
                            voucherName,
                            Convert.ToString(row("LedVoucherNumber"), CultureInfo.InvariantCulture))
    End Function

    Private Sub ReportSelectionChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles LedgerMainTBLDataGridView.SelectionChanged
        UpdateReportTotals()
    End Sub

    ''' <summary>
    ''' A new sort order makes the old selection meaningless, so it is cleared and the totals return
    ''' to all rows.
    ''' </summary>
    Private Sub ReportSorted(ByVal sender As Object, ByVal e As EventArgs) Handles LedgerMainTBLDataGridView.Sorted
        LedgerMainTBLDataGridView.ClearSelection()
        UpdateReportTotals()
    End Sub

    ''' <summary>
    ''' Escape clears the selection, and the totals go back to the whole list. SuppressKeyPress
    ''' stops the grid from handling the key any further.
    ''' </summary>
    Private Sub ReportKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles LedgerMainTBLDataGridView.KeyDown
        If e.KeyCode = Keys.Escape Then
            LedgerMainTBLDataGridView.ClearSelection()
            e.Handled = True
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' A left click on empty grid space, for example below the last row, clears the selection.
    ''' </summary>
    Private Sub ReportMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles LedgerMainTBLDataGridView.MouseDown
        If e.Button = MouseButtons.Left AndAlso LedgerMainTBLDataGridView.HitTest(e.X, e.Y).Type = DataGridViewHitTestType.None Then
            LedgerMainTBLDataGridView.ClearSelection()
        End If
    End Sub

    ''' <summary>
    ''' The label check lets this run from binding events that may fire before the labels exist. The
    ''' dashes show when no report is bound or the bound table lacks the amount columns.
    ''' </summary>
    Private Sub UpdateReportTotals()
        If TotalDebitLabel Is Nothing OrElse TotalCreditLabel Is Nothing Then
            Return
        End If

        Dim view = TryCast(LedgerMainTBLBindingSource.List, DataView)
        If LedgerMainTBLBindingSource.DataSource Is Nothing OrElse view Is Nothing OrElse
            Not view.Table.Columns.Contains("LedDr") OrElse Not view.Table.Columns.Contains("LedCr") Then
            TotalDebitLabel.Text = "Total debit: —"
            TotalCreditLabel.Text = "Total credit: —"
            Return
        End If

        ' Only rows bound to the current view that are not deleted or detached are counted, so
        ' rows left over from a previous binding add nothing.
        Dim selectedRows As New List(Of DataRowView)
        For Each row As DataGridViewRow In LedgerMainTBLDataGridView.SelectedRows
            Dim rowView = TryCast(row.DataBoundItem, DataRowView)
            If rowView IsNot Nothing AndAlso
                rowView.DataView Is view AndAlso
                rowView.Row.RowState <> DataRowState.Deleted AndAlso
                rowView.Row.RowState <> DataRowState.Detached Then
                selectedRows.Add(rowView)
            End If
        Next

        ' A single selected row counts the same as no selection, and totals cover every row in the
        ' view. Two or more selected rows switch to the "Selected" prefix. Example: selecting rows
        ' with debits 100 and 250 shows "Selected debit: 350.000".
        Dim useSelection = selectedRows.Count > 1
        Dim totalRows As IEnumerable = view
        If useSelection Then
            totalRows = selectedRows
        End If

        Dim debitTotal As Decimal
        Dim creditTotal As Decimal
        ' Null amounts are skipped rather than treated as errors. Totals use N3, giving three
        ' decimals in the user's culture.
        For Each rowView As DataRowView In totalRows
            If Not rowView.Row.IsNull("LedDr") Then
                debitTotal += Convert.ToDecimal(rowView("LedDr"), CultureInfo.InvariantCulture)
            End If
            If Not rowView.Row.IsNull("LedCr") Then
                creditTotal += Convert.ToDecimal(rowView("LedCr"), CultureInfo.InvariantCulture)
            End If
        Next

        Dim prefix As String = If(useSelection, "Selected", "Total")
        TotalDebitLabel.Text = prefix & " debit: " & debitTotal.ToString("N3", CultureInfo.CurrentCulture)
        TotalCreditLabel.Text = prefix & " credit: " & creditTotal.ToString("N3", CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Whitelist of shown columns by data property name. Every other column, including key and sort
    ''' fields, is hidden.
    ''' </summary>
    Private Sub ApplyColumnVisibility()
        For Each column As DataGridViewColumn In LedgerMainTBLDataGridView.Columns
            Select Case column.DataPropertyName
                Case "LedDate", "LedBranch", "LedVoucherType", "LedVoucherName", "LedVoucherNumber", "DebitLedger", "CreditLedger", "LedDr", "LedCr", "LedNarration"
                    column.Visible = True
                Case Else
                    column.Visible = False
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Adds expression columns that the DataTable computes itself. The ledger name appears under
    ''' DebitLedger when the debit is non-zero and under CreditLedger when the credit is non-zero;
    ''' null amounts count as 0 and a null name as empty. Example: LedDr 500, LedCr null, name Cash
    ''' gives DebitLedger "Cash" and CreditLedger "". These columns must exist before
    ''' SelectVisibleReportRows and the grid read them.
    ''' </summary>
    Friend Shared Sub AddEntryLedgerColumns(ByVal report As DataTable)
        report.Columns.Add("DebitLedger", GetType(String), "IIF(ISNULL(LedDr, 0) <> 0, ISNULL(LedLedgerName, ''), '')")
        report.Columns.Add("CreditLedger", GetType(String), "IIF(ISNULL(LedCr, 0) <> 0, ISNULL(LedLedgerName, ''), '')")
    End Sub

    ''' <summary>
    ''' Clone copies the schema, including the expression columns, but no rows. A row is dropped
    ''' when its debit equals its credit (nulls count as 0), or when both derived ledger names are
    ''' blank. Example: Dr 0, Cr 0 is dropped; Dr 200, Cr 0 with a blank name is also dropped.
    ''' </summary>
    Friend Shared Function SelectVisibleReportRows(ByVal report As DataTable) As DataTable
        Dim visibleRows = report.Clone()
        For Each row As DataRow In report.Rows
            Dim debit = If(row.IsNull("LedDr"), 0D, Convert.ToDecimal(row("LedDr"), CultureInfo.InvariantCulture))
            Dim credit = If(row.IsNull("LedCr"), 0D, Convert.ToDecimal(row("LedCr"), CultureInfo.InvariantCulture))
            If debit = credit Then
                Continue For
            End If

            Dim debitLedger = Convert.ToString(row("DebitLedger"), CultureInfo.CurrentCulture)
            Dim creditLedger = Convert.ToString(row("CreditLedger"), CultureInfo.CurrentCulture)
            If Not String.IsNullOrWhiteSpace(debitLedger) OrElse Not String.IsNullOrWhiteSpace(creditLedger) Then
                visibleRows.ImportRow(row)
            End If
        Next
        Return visibleRows
    End Function

    ''' <summary>
    ''' Every user-facing message from this form goes through this method.
    ''' </summary>
    Protected Overridable Sub ShowReportMessage(ByVal message As String)
        MessageBox.Show(Me, message, "Daybook", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Also sets isLoading, so a busy form ignores filter events and repeat clicks. The branch
    ''' combo stays disabled when the main form's branch label is disabled. Print additionally needs
    ''' loaded data and no render in progress.
    ''' </summary>
    Private Sub SetBusy(ByVal value As Boolean)
        isLoading = value
        StartDate.Enabled = Not value
        EndDate.Enabled = Not value
        BranchCombo.Enabled = Not value AndAlso MdiMainFrm.branchlbl.Enabled
        Button4.Enabled = Not value
        PrintBtn.Enabled = Not value AndAlso Not printPreviewRendering AndAlso LedgerMainTBLBindingSource.DataSource IsNot Nothing
        ToExcel.Enabled = Not value AndAlso LedgerMainTBLBindingSource.DataSource IsNot Nothing
        UseWaitCursor = value
    End Sub

    ''' <summary>
    ''' Resets the viewer and returns to the grid tab only when a preview was built. The button
    ''' states are recomputed either way. The null checks guard calls made before the buttons exist.
    ''' </summary>
    Private Sub InvalidatePrintPreview()
        If printPreviewReady Then
            printPreviewReady = False
            printPreviewRendering = False
            TabControl1.SelectedTab = TabPage1
            ReportViewer1.Reset()
        End If
        If PrintBtn IsNot Nothing Then
            PrintBtn.Enabled = Not isLoading AndAlso Not printPreviewRendering AndAlso LedgerMainTBLBindingSource.DataSource IsNot Nothing
        End If
        If ToExcel IsNot Nothing Then
            ToExcel.Enabled = Not isLoading AndAlso LedgerMainTBLBindingSource.DataSource IsNot Nothing
        End If
    End Sub

    ''' <summary>
    ''' Builds the preview in the embedded viewer. The flags are set before the tab switch because
    ''' ReportTabSelecting cancels any move to TabPage2 while printPreviewReady is false.
    ''' printPreviewRendering keeps Print disabled until PrintPreviewRenderingComplete runs. Any
    ''' failure rolls the flags, tab and viewer back and enables Print again.
    ''' </summary>
    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
        If isLoading OrElse printPreviewRendering Then
            Return
        End If

        Dim view = TryCast(LedgerMainTBLBindingSource.List, DataView)
        If LedgerMainTBLBindingSource.DataSource Is Nothing OrElse view Is Nothing Then
            ShowReportMessage("Click Show Statement to load the daybook before printing.")
            Return
        End If

        Try
            UseWaitCursor = True
            ' The template is checked before the viewer is reset, so a missing resource leaves the
            ' current view untouched.
            If GetType(DayBookV2frm).Assembly.GetManifestResourceInfo(DayBookPrintResource) Is Nothing Then
                ShowReportMessage("The daybook print template is missing from this ERP build. " &
                                  "Reload the ERP project in Visual Studio and rebuild it, then reopen the daybook.")
                Return
            End If
            ReportViewer1.Reset()
            ReportViewer1.ProcessingMode = ProcessingMode.Local
            ReportViewer1.ShowPrintButton = True
            ReportViewer1.ShowExportButton = True
            ReportViewer1.ShowToolBar = True
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.PageWidth
            ConfigureDayBookReport(ReportViewer1.LocalReport, view)
            printPreviewReady = True
            printPreviewRendering = True
            PrintBtn.Enabled = False
            ' This switch succeeds only because printPreviewReady was set just above.
            TabControl1.SelectedTab = TabPage2
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            printPreviewReady = False
            printPreviewRendering = False
            TabControl1.SelectedTab = TabPage1
            ReportViewer1.Reset()
            PrintBtn.Enabled = True
            ShowReportMessage("Unable to prepare the daybook print preview. Return to the daybook and try Print again.")
        Finally
            UseWaitCursor = False
        End Try
    End Sub

    ''' <summary>
    ''' Builds a name of the form DayBook_yyyyMMdd_yyyyMMdd from both pickers, using invariant
    ''' digits so the name does not vary with culture.
    ''' </summary>
    Private Function ReportFileName() As String
        Return "DayBook_" & StartDate.Value.ToString("yyyyMMdd", CultureInfo.InvariantCulture) &
            "_" & EndDate.Value.ToString("yyyyMMdd", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Shared by the preview and the export, so both give the same content. The snapshots copy the
    ''' current view order and the current company row at call time, so later grid changes do not
    ''' alter a report already configured. DateRange is always dd/MM/yyyy. ReportCulture falls back
    ''' to en-GB when the current culture is the invariant one, whose name is empty.
    ''' </summary>
    Private Sub ConfigureDayBookReport(ByVal report As LocalReport, ByVal view As DataView)
        report.ReportEmbeddedResource = DayBookPrintResource
        report.DisplayName = ReportFileName()
        report.DataSources.Clear()
        report.DataSources.Add(New ReportDataSource("DayBookEntries", CreatePrintSnapshot(view)))
        report.DataSources.Add(New ReportDataSource("DayBookCompany", CreatePrintCompanySnapshot()))
        report.SetParameters(New ReportParameter() {
            New ReportParameter("DateRange", StartDate.Value.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture) & " - " & EndDate.Value.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)),
            New ReportParameter("BranchCaption", BranchCombo.Text),
            New ReportParameter("ReportCulture", If(String.IsNullOrEmpty(CultureInfo.CurrentCulture.Name), "en-GB", CultureInfo.CurrentCulture.Name))
        })
    End Sub

    ''' <summary>
    ''' Exports through a separate LocalReport, so the viewer and the preview flags are not
    ''' affected. The extension is checked again because ChooseExcelExportPath can be overridden.
    ''' "EXCELOPENXML" renders the report as .xlsx bytes.
    ''' </summary>
    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        If isLoading Then
            Return
        End If

        Dim view = TryCast(LedgerMainTBLBindingSource.List, DataView)
        If LedgerMainTBLBindingSource.DataSource Is Nothing OrElse view Is Nothing Then
            ShowReportMessage("Click Show Statement to load the daybook before exporting.")
            Return
        End If

        Try
            If GetType(DayBookV2frm).Assembly.GetManifestResourceInfo(DayBookPrintResource) Is Nothing Then
                ShowReportMessage("The daybook template is missing from this ERP build. Rebuild the ERP project and reopen the daybook.")
                Return
            End If

            Dim filePath = ChooseExcelExportPath(ReportFileName() & ".xlsx")
            If String.IsNullOrWhiteSpace(filePath) Then
                Return
            End If

            If Not String.Equals(Path.GetExtension(filePath), ".xlsx", StringComparison.OrdinalIgnoreCase) Then
                ShowReportMessage("Please save the workbook with the .xlsx extension for Excel 2007 and later.")
                Return
            End If

            UseWaitCursor = True
            ToExcel.Enabled = False
            Dim workbook As Byte()
            Using exportReport As New LocalReport()
                ConfigureDayBookReport(exportReport, view)
                workbook = exportReport.Render("EXCELOPENXML")
            End Using
            SaveExcelWorkbook(filePath, workbook)
            ShowReportMessage("Daybook exported successfully." & Environment.NewLine & filePath)
        Catch ex As Exception
            ShowReportMessage("Unable to export the daybook. Close the destination workbook if it is open in Excel, check the selected folder, and try again.")
        Finally
            UseWaitCursor = False
            ' The button state is recomputed rather than simply turned on, so it still reflects
            ' whether data is loaded.
            ToExcel.Enabled = Not isLoading AndAlso LedgerMainTBLBindingSource.DataSource IsNot Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Reopens the dialog until the user picks a name ending in .xlsx or cancels, and returns
    ''' Nothing on cancel, which the caller treats as stop. AddExtension adds .xlsx only when no
    ''' extension was typed, so a different typed extension is rejected here.
    ''' </summary>
    Protected Overridable Function ChooseExcelExportPath(ByVal suggestedName As String) As String
        Using dialog As New SaveFileDialog()
            dialog.Title = "Export daybook to Excel"
            dialog.Filter = "Excel Workbook - Excel 2007 and later (*.xlsx)|*.xlsx"
            dialog.DefaultExt = "xlsx"
            dialog.AddExtension = True
            dialog.OverwritePrompt = True
            dialog.FileName = suggestedName
            Do
                If dialog.ShowDialog(Me) <> DialogResult.OK Then
                    Return Nothing
                End If
                If String.Equals(Path.GetExtension(dialog.FileName), ".xlsx", StringComparison.OrdinalIgnoreCase) Then
                    Return dialog.FileName
                End If
                ShowReportMessage("Please use the .xlsx extension for this workbook.")
            Loop
        End Using
    End Function

    ''' <summary>
    ''' Writes the bytes to a randomly named file in the target folder, then swaps it in with
    ''' File.Replace or moves it into place. An existing workbook is therefore replaced only after
    ''' the new bytes are fully written. CreateNew fails instead of overwriting a colliding name.
    ''' The Finally removes the temporary file only when the swap did not consume it.
    ''' </summary>
    Private Shared Sub SaveExcelWorkbook(ByVal filePath As String, ByVal workbook As Byte())
        Dim temporaryPath = Path.Combine(Path.GetDirectoryName(filePath), Path.GetRandomFileName())
        Try
            Using stream As New FileStream(temporaryPath, FileMode.CreateNew, FileAccess.Write, FileShare.None)
                stream.Write(workbook, 0, workbook.Length)
            End Using
            If File.Exists(filePath) Then
                File.Replace(temporaryPath, filePath, Nothing)
            Else
                File.Move(temporaryPath, filePath)
            End If
        Finally
            If File.Exists(temporaryPath) Then
                File.Delete(temporaryPath)
            End If
        End Try
    End Sub

    Private Sub PrintPreviewRenderingComplete(sender As Object, e As RenderingCompleteEventArgs) _
        Handles ReportViewer1.RenderingComplete
        ' Ignores events after the preview was invalidated or while the form is closing. A
        ' cancelled render only re-enables Print.
        If Not printPreviewReady OrElse IsDisposed OrElse Disposing Then
            Return
        End If
        ' Rendering has ended, whatever the outcome, so Print becomes available again whenever
        ' data is loaded.
        printPreviewRendering = False
        PrintBtn.Enabled = Not isLoading AndAlso LedgerMainTBLBindingSource.DataSource IsNot Nothing
        If e.Exception IsNot Nothing AndAlso Not TypeOf e.Exception Is OperationCanceledException Then
            printPreviewReady = False
            TabControl1.SelectedTab = TabPage1
            ShowReportMessage("Unable to render the daybook print preview. Click Print to retry.")
        End If
    End Sub

    ''' <summary>
    ''' ToTable copies only the printed columns in the view's current sort order, so report.Rows(i)
    ''' matches view(i). A row missing from the colour map leaves TryGetValue with Color.Empty,
    ''' which becomes white. IsVoucherEnd is True on the last row, on a row without a key, or where
    ''' the next row's key differs. Example: keys A, A, B give False, True, True.
    ''' </summary>
    Private Function CreatePrintSnapshot(ByVal view As DataView) As DataTable
        Dim report = view.ToTable(False, "LedDate", "LedBranch", "LedVoucherType", "LedVoucherName",
            "LedVoucherNumber", "DebitLedger", "CreditLedger", "LedDr", "LedCr", "LedNarration")
        report.TableName = "DayBookEntries"
        report.Columns.Add("RowColor", GetType(String))
        report.Columns.Add("IsVoucherEnd", GetType(Boolean))
        For rowIndex As Integer = 0 To view.Count - 1
            Dim rowColor As Color = Color.White
            reportRowColors.TryGetValue(view(rowIndex).Row, rowColor)
            report.Rows(rowIndex)("RowColor") = ColorTranslator.ToHtml(If(rowColor.IsEmpty, Color.White, rowColor))
            Dim currentGroup = GetReportGroupKey(view(rowIndex).Row)
            report.Rows(rowIndex)("IsVoucherEnd") =
                rowIndex = view.Count - 1 OrElse currentGroup Is Nothing OrElse
                Not currentGroup.Equals(GetReportGroupKey(view(rowIndex + 1).Row))
        Next
        Return report
    End Function

    ''' <summary>
    ''' Always returns exactly one row, which is blank when no company row is current, for example
    ''' when the branch filter matched nothing. A stored logo is copied into a new Bitmap while its
    ''' source stream is still open and re-encoded as PNG. A missing or empty logo becomes DBNull.
    ''' </summary>
    Private Function CreatePrintCompanySnapshot() As DataTable
        Dim table As New DataTable("DayBookCompany")
        table.Columns.Add("CompanyName", GetType(String))
        table.Columns.Add("CompanyAddress", GetType(String))
        table.Columns.Add("Logo", GetType(Byte()))

        Dim companyRow = TryCast(CompanyTBLBindingSource.Current, DataRowView)
        If companyRow Is Nothing Then
            table.Rows.Add("", "", DBNull.Value)
            Return table
        End If

        Dim logo As Object = DBNull.Value
        ' TryCast gives Nothing for a DBNull value, so a company without a logo takes the DBNull
        ' path.
        Dim logoBytes = TryCast(companyRow("ComLogo"), Byte())
        If logoBytes IsNot Nothing AndAlso logoBytes.Length > 0 Then
            Using memory As New MemoryStream(logoBytes)
                Using logoImage As Image = Image.FromStream(memory)
                    Using logoBitmap As New Bitmap(logoImage)
                        Using pngMemory As New MemoryStream()
                            logoBitmap.Save(pngMemory, System.Drawing.Imaging.ImageFormat.Png)
                            logo = pngMemory.ToArray()
                        End Using
                    End Using
                End Using
            End Using
        End If

        table.Rows.Add(Convert.ToString(companyRow("ComName"), CultureInfo.CurrentCulture),
                       Convert.ToString(companyRow("ComAddress"), CultureInfo.CurrentCulture),
                       logo)
        Return table
    End Function

    Private Sub HomeBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HomeBtn.Click
        TabControl1.SelectedTab = TabPage1
    End Sub

    ''' <summary>
    ''' Blocks the preview tab until a preview has been configured. The check is skipped in the
    ''' designer so both tabs can still be edited there.
    ''' </summary>
    Private Sub ReportTabSelecting(ByVal sender As Object, ByVal e As TabControlCancelEventArgs) Handles TabControl1.Selecting
        If DesignMode OrElse LicenseManager.UsageMode = LicenseUsageMode.Designtime Then
            Return
        End If
        If e.TabPage Is TabPage2 AndAlso Not printPreviewReady Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' The report, the branch list and the company details all use the connection string held in
    ''' Form1.DTConText.Text.
    ''' </summary>
    Protected Overridable Function GetReportConnectionString() As String
        Return Form1.DTConText.Text
    End Function

    ''' <summary>
    ''' The UNION merges branch names from the branch table with branch names found in ledger
    ''' entries, removes duplicates and skips null or blank names. The FilterValue alias from the
    ''' first SELECT names the result column that PopulateChoices reads.
    ''' </summary>
    Protected Overridable Function ReadBranchesAsync(ByVal connectionString As String) As Task(Of DataTable)
        Dim sql = "SELECT BranchName AS FilterValue FROM dbo.BranchHeadTbl " &
            "WHERE BranchName IS NOT NULL AND LTRIM(RTRIM(BranchName)) <> '' " &
            "UNION SELECT LedBranch FROM dbo.LedgerMainTBL " &
            "WHERE LedBranch IS NOT NULL AND LTRIM(RTRIM(LedBranch)) <> '' " &
            "ORDER BY FilterValue"
        Return ReadTableAsync(connectionString, New SqlCommand(sql))
    End Function

    ''' <summary>
    ''' Passes the filters straight through; a Nothing branch or voucher type adds no condition.
    ''' </summary>
    Protected Overridable Function ReadReportAsync(ByVal connectionString As String,
                                                   ByVal fromDate As Date,
                                                   ByVal throughDate As Date,
                                                   ByVal branch As String,
                                                   ByVal voucherType As String) As Task(Of DataTable)
        Return ReadTableAsync(connectionString, CreateReportCommand(fromDate, throughDate, branch, voucherType))
    End Function

    ''' <summary>
    ''' Uses a half-open range from the start of fromDate up to midnight after throughDate, so
    ''' entries with a time on the last day are included. Example: from and through both day D gives
    ''' LedDate &gt;= D and LedDate &lt; D+1. It excludes the INVENTORY ledger, compared trimmed and
    ''' upper-cased, and rows whose debit equals their credit. Optional filters are appended as
    ''' parameters, and ORDER BY comes last so it follows every WHERE condition. The sort puts rows
    ''' of one voucher next to each other.
    ''' </summary>
    Friend Shared Function CreateReportCommand(ByVal fromDate As Date,
                                               ByVal throughDate As Date,
                                               ByVal branch As String,
                                               ByVal voucherType As String) As SqlCommand
        ' Throws before building any SQL. RefreshReportAsync checks the same rule first and shows
        ' a message instead.
        If fromDate.Date > throughDate.Date Then
            Throw New ArgumentException("Invalid date range.")
        End If
        Dim command As New SqlCommand()
        command.CommandText =
            "SELECT LedID, LedDate, LedBranch, LedVoucherType, LedVoucherName, LedVoucherNumber, " &
            "LedSNo, LedLedgerName, LedNarration, LedDr, LedCr " &
            "FROM dbo.LedgerMainTBL WHERE LedDate >= @FromDate AND LedDate < @UntilDate " &
            "AND UPPER(LTRIM(RTRIM(ISNULL(LedLedgerName, N'')))) <> N'INVENTORY' " &
            "AND ISNULL(LedDr, 0) <> ISNULL(LedCr, 0)"
        command.Parameters.Add("@FromDate", SqlDbType.DateTime).Value = fromDate.Date
        command.Parameters.Add("@UntilDate", SqlDbType.DateTime).Value = throughDate.Date.AddDays(1)
        If branch IsNot Nothing Then
            command.CommandText &= " AND LedBranch = @Branch"
            command.Parameters.Add("@Branch", SqlDbType.NVarChar, 50).Value = branch
        End If
        If voucherType IsNot Nothing Then
            command.CommandText &= " AND LedVoucherType = @VoucherType"
            command.Parameters.Add("@VoucherType", SqlDbType.NVarChar, 50).Value = voucherType
        End If
        command.CommandText &=
            " ORDER BY CONVERT(date, LedDate) ASC, LedBranch ASC, LedVoucherType ASC, " &
            "LedVoucherName ASC, LedVoucherNumber ASC, LedSNo ASC, LedID ASC"
        Return command
    End Function

    ''' <summary>
    ''' Ordinal de-duplication keeps names that differ only by case as separate choices. Blank
    ''' values are skipped. The "All" entry comes first and is selected. Its SelectedIndexChanged
    ''' event is ignored because this runs while isLoading is true.
    ''' </summary>
    Private Shared Sub PopulateChoices(ByVal combo As ComboBox, ByVal table As DataTable, ByVal allCaption As String)
        combo.Items.Clear()
        combo.Items.Add(New FilterChoice(allCaption, Nothing))
        Dim filters As New HashSet(Of String)(StringComparer.Ordinal)
        For Each row As DataRow In table.Rows
            Dim filterValue = Convert.ToString(row("FilterValue"), CultureInfo.CurrentCulture)
            If Not String.IsNullOrWhiteSpace(filterValue) AndAlso filters.Add(filterValue) Then
                combo.Items.Add(New FilterChoice(filterValue, filterValue))
            End If
        Next
        combo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Picks the choice whose value matches the main form's branch label exactly. When no choice
    ''' matches, the label's name is added and selected so the report can still be filtered by it. A
    ''' blank label leaves "All Branches" selected.
    ''' </summary>
    Private Sub SelectDefaultBranch()
        Dim branchName = MdiMainFrm.branchlbl.Text
        If String.IsNullOrWhiteSpace(branchName) Then
            Return
        End If

        For Each item As FilterChoice In BranchCombo.Items
            If item.Value IsNot Nothing AndAlso String.Equals(item.Value, branchName, StringComparison.Ordinal) Then
                BranchCombo.SelectedItem = item
                Return
            End If
        Next

        Dim choice As New FilterChoice(branchName, branchName)
        BranchCombo.Items.Add(choice)
        BranchCombo.SelectedItem = choice
    End Sub

    ''' <summary>
    ''' Returns Nothing for the "All" choice, meaning no filter. It throws when nothing is selected,
    ''' and RefreshReportAsync catches that and shows its load error.
    ''' </summary>
    Private Shared Function SelectedFilter(ByVal combo As ComboBox) As String
        Dim choice = TryCast(combo.SelectedItem, FilterChoice)
        If choice Is Nothing Then
            Throw New InvalidOperationException("Select a filter.")
        End If
        Return choice.Value
    End Function

    ''' <summary>
    ''' A failure to load the company details does not stop the report load. The binding source is
    ''' cleared, so later previews get a blank heading. The tab settings shrink the tab strip to one
    ''' pixel, so tabs change only through code.
    ''' </summary>
    Private Async Sub DayBookV2frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If DesignMode OrElse LicenseManager.UsageMode = LicenseUsageMode.Designtime Then
            Return
        End If
        BranchCombo.Enabled = MdiMainFrm.branchlbl.Enabled
        Try
            LoadCompanyDetails()
        Catch ex As Exception
            CompanyTBLBindingSource.DataSource = Nothing
            ShowReportMessage("Unable to load company details for the daybook heading. Check the company setup and reopen the daybook.")
        End Try
        If Not DesignMode AndAlso LicenseManager.UsageMode <> LicenseUsageMode.Designtime Then
            TabControl1.Appearance = TabAppearance.FlatButtons
            TabControl1.SizeMode = TabSizeMode.Fixed
            TabControl1.ItemSize = New Size(0, 1)
        End If
        Await RefreshReportAsync()
    End Sub

    Private Async Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Await RefreshReportAsync()
    End Sub

    ''' <summary>
    ''' Clears the grid first, so an invalid range or a failed load leaves no stale rows. The dates
    ''' are captured before any await. SetBusy(True) blocks re-entry and filter events until the
    ''' Finally. The disposed checks after each await stop work once the form has closed during a
    ''' query. The branch list loads before the first report, so SelectedFilter sees the default
    ''' branch.
    ''' </summary>
    Private Async Function RefreshReportAsync() As Task
        If isLoading Then Return
        LedgerMainTBLBindingSource.DataSource = Nothing
        If StartDate.Value.Date > EndDate.Value.Date Then
            ShowReportMessage("From date must be on or before To date.")
            StartDate.Focus()
            Return
        End If
        Dim fromDate = StartDate.Value.Date
        Dim throughDate = EndDate.Value.Date
        SetBusy(True)
        Try
            Dim connectionString = GetReportConnectionString()
            If String.IsNullOrWhiteSpace(connectionString) Then
                Throw New InvalidOperationException("No active ERP connection.")
            End If
            If Not filtersLoaded Then
                Dim branches = Await ReadBranchesAsync(connectionString)
                If IsDisposed OrElse Disposing Then
                    Return
                End If
                PopulateChoices(BranchCombo, branches, "All Branches")
                SelectDefaultBranch()
                filtersLoaded = True
            End If
            ' SelectedFilter can throw here, and the Catch below turns that into the load message.
            Dim rawReport = Await ReadReportAsync(connectionString, fromDate, throughDate,
                                                  SelectedFilter(BranchCombo), Nothing)
            If IsDisposed OrElse Disposing Then
                Return
            End If
            ' Order matters: the derived columns feed the row filter, and colours must exist
            ' before binding so the first paint already shows them.
            AddEntryLedgerColumns(rawReport)
            Dim report = SelectVisibleReportRows(rawReport)
            PrepareReportGroupColors(report)
            LedgerMainTBLBindingSource.DataSource = report
        Catch ex As Exception
            If IsDisposed OrElse Disposing Then
                Return
            End If
            LedgerMainTBLBindingSource.DataSource = Nothing
            Dim isSqlError = TypeOf ex Is SqlException
            ' For a SqlException the server error number is added to the message, for example "
            ' (SQL 18456)"; other errors add nothing.
            Dim sqlCode As String = If(isSqlError, " (SQL " & CType(ex, SqlException).Number.ToString(CultureInfo.InvariantCulture) & ")", "")
            ShowReportMessage("Unable to load the daybook" & sqlCode & ". Check the active ERP connection and access, then click Show Statement to retry.")
        Finally
            If Not IsDisposed AndAlso Not Disposing Then
                SetBusy(False)
            End If
        End Try
    End Function

    ''' <summary>
    ''' Takes ownership of the command and disposes it along with the connection.
    ''' ConfigureAwait(False) lets the database work continue off the UI context; the awaiting
    ''' caller still resumes on the UI thread. Each command gets a 60-second timeout. DataTable.Load
    ''' reads all rows before returning.
    ''' </summary>
    Private Shared Async Function ReadTableAsync(ByVal connectionString As String, ByVal command As SqlCommand) As Task(Of DataTable)
        Using ownedCommand As SqlCommand = command
            Using connection As New SqlConnection(connectionString)
                ownedCommand.Connection = connection
                ownedCommand.CommandTimeout = 60
                Await connection.OpenAsync().ConfigureAwait(False)
                Using reader As SqlDataReader = Await ownedCommand.ExecuteReaderAsync().ConfigureAwait(False)
                    Dim table As New DataTable()
                    table.Load(reader)
                    Return table
                End Using
            End Using
        End Using
    End Function

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
End Namespace
