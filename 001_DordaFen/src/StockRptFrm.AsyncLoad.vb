Imports System.IO
Imports System.Threading

Partial Public Class StockRptFrm
    Inherits System.Windows.Forms.Form

    Private Async Function LoadReportAsync() As Task
        ' Ignores a second request while a load or export is still running.
        If _isBusy Then Return

        ' The end bound is exclusive, so the whole report day counts: picking the 10th gives
        ' midnight of the 11th. The branch comes from the combo only when branchlbl is enabled;
        ' otherwise the label's own branch is used.
        Dim options = New ReportOptions With {
                .FromDate = OldDate.Value.Date,
                .ToDateExclusive = NewDate.Value.Date.AddDays(1),
                .Branch = If(MdiMainFrm.branchlbl.Enabled, BranchCmb.Text, MdiMainFrm.branchlbl.Text),
                .AllBranches = MdiMainFrm.branchlbl.Enabled AndAlso allbranchcheck.Checked,
                .Location = StkLocation.Text,
                .FilterLocation = StkLocChk.Checked,
                .StockClass = StockClassCmb.Text,
                .HeavyData = HeavyChk.Checked
            }
        ' Because the end is exclusive, the same start and report date still pass: 10th < 11th.
        If options.FromDate >= options.ToDateExclusive Then
            MessageBox.Show("The start date must not be after the report date.", "Stock Report")
            Return
        End If
        ' Stops when no branch is given and all branches is off, or when location filtering is on
        ' with a blank location.
        If Not (options.AllBranches OrElse Not String.IsNullOrWhiteSpace(options.Branch)) OrElse
           (options.FilterLocation AndAlso String.IsNullOrWhiteSpace(options.Location)) Then
            MessageBox.Show("Please select the branch and stock location required for this report.", "Stock Report")
            Return
        End If
        Dim constr = Form1.DTConText.Text
        Dim currentUser = MdiMainFrm.UserLBL.Text
        Dim cancellation = New CancellationTokenSource()
        _operationCancellation = cancellation
        SetBusy(True)
        Dim loadedData As DataTable = Nothing
        Try
            loadedData = Await Task.Run(Function() ReadReport(constr, currentUser, options, cancellation.Token),
                                        cancellation.Token)

            ' Catches a cancellation requested after the worker has already returned.
            cancellation.Token.ThrowIfCancellationRequested()
            If IsDisposed OrElse Disposing Then Return

            ' The new table is bound before the old one is disposed, so the binding source never
            ' points at a disposed table.
            Dim previousReportData = _reportData
            ItemHeadTblBindingSource.DataMember = String.Empty
            ItemHeadTblBindingSource.Filter = Nothing
            ItemHeadTblBindingSource.DataSource = loadedData
            _reportData = loadedData
            ' Ownership moves to _reportData, so Finally will not dispose the bound table.
            loadedData = Nothing
            If previousReportData IsNot Nothing Then
                previousReportData.Dispose()
            End If
            ApplyFilters(options.StockClass, True)
            SetReportHeading(options)
            ApplyNumberFormats()
            ' Reuses the column-width button's handler to size the new columns.
            ColumnWidtBtn_Click(Me, EventArgs.Empty)
            PictureBox1.Visible = False
            HedderLabel.Visible = True
            ShowGrid()
        Catch exp As OperationCanceledException
        Catch exp As Exception
            If Not cancellation.IsCancellationRequested AndAlso Not IsDisposed Then
                ShowError("Unable to load the stock report", exp)
            End If
        Finally
            ' Disposes a table that was read but never bound, for example after cancellation.
            If loadedData IsNot Nothing Then loadedData.Dispose()
            _operationCancellation = Nothing
            cancellation.Dispose()
            If Not IsDisposed AndAlso Not Disposing Then
                SetBusy(False)
            End If
        End Try
    End Function
    Public Async Sub ExportVisibleColumnsToExcel(dgv As DataGridView)
        If _isBusy OrElse dgv Is Nothing Then Return
        ' Leaves out the new-row placeholder: RowCount 11 with NewRowIndex 10 gives 10 rows.
        Dim visibleRows = dgv.RowCount - If(dgv.NewRowIndex >= 0, 1, 0)
        If visibleRows <= 0 OrElse dgv.Columns.GetColumnCount(DataGridViewElementStates.Visible) = 0 Then
            MessageBox.Show("There are no visible report rows or columns to export.", "Export")
            Return
        End If

        Using saveDialog As New SaveFileDialog With {
            .Filter = "Excel Workbook (Excel 2007 and newer) (*.xlsx)|*.xlsx",
            .FileName = "Stock Report.xlsx",
            .DefaultExt = "xlsx",
            .AddExtension = True,
            .OverwritePrompt = True
        }
            If saveDialog.ShowDialog(Me) <> DialogResult.OK Then Return
            ' AddExtension does not stop a typed different extension, so it is checked here.
            If Not String.Equals(Path.GetExtension(saveDialog.FileName), ".xlsx", StringComparison.OrdinalIgnoreCase) Then
                MessageBox.Show("Please use the .xlsx file extension for this Excel workbook.", "Export")
                Return
            End If

            Dim filePath = saveDialog.FileName
            Dim cancellation = New CancellationTokenSource()
            _operationCancellation = cancellation
            SetBusy(True)
            Try
                ' The grid is read on the UI thread; only the file write runs in the background.
                Dim exportData = CaptureStockExport(dgv)
                Await Task.Run(Sub() WriteStockExport(filePath, exportData, cancellation.Token),
                               cancellation.Token)
                If Not IsDisposed AndAlso Not Disposing Then MessageBox.Show(Me, "Export successful.", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch exp As OperationCanceledException
            Catch exp As Exception
                If Not cancellation.IsCancellationRequested AndAlso Not IsDisposed Then ShowError("Export failed", exp)
            Finally
                _operationCancellation = Nothing
                cancellation.Dispose()
                If Not IsDisposed AndAlso Not Disposing Then SetBusy(False)
            End Try
        End Using
    End Sub

End Class
