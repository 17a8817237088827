' Builds and filters the form's stock report: it checks user permissions, runs one SQL query that
' joins item heads to summed stock movements, computes per-item stock figures in memory, and then
' narrows the bound view with a filter expression. ReadReport drives the load (CanView, then
' CreateReportCommand, then CalculateStock), and _reportData holds the result that ApplyFilters
' and UpdateTotals work on. The combo filters are filled by BindReportFilter and read back by
' AddComboFilter, and both rely on the first list entry being the "all" choice with a Nothing
' value. SetBusy and _isBusy stop filter and grid handlers from running while an operation is in
' progress.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Threading
Imports Microsoft.Reporting.WinForms

Partial Public Class StockRptFrm
    Inherits Form

    ''' <summary>
    ''' Fills a filter combo with a leading "all" entry, followed by the distinct non-blank names
    ''' from the column, sorted case-insensitively. When values differ only in case, the first
    ''' spelling seen is kept, so "Tools", "tools", "Paint" gives allCaption, Paint, Tools.
    ''' </summary>
    Private Shared Sub BindReportFilter(selection As ComboBox,
                                        source As DataTable,
                                        nameColumn As String,
                                        allCaption As String)
        Dim choices As New List(Of ReportFilterChoice) From {
            New ReportFilterChoice With {.DisplayText = allCaption, .FilterValue = Nothing}}
        Dim seen As New SortedSet(Of String)(StringComparer.CurrentCultureIgnoreCase)

        For Each row As DataRow In source.Rows
            ' Deleted rows would throw when read, and null cells have no name to offer.
            If row.RowState = DataRowState.Deleted OrElse row.IsNull(nameColumn) Then Continue For
            Dim displayOptionValue = Convert.ToString(row(nameColumn), CultureInfo.CurrentCulture)
            If Not String.IsNullOrWhiteSpace(displayOptionValue) Then seen.Add(displayOptionValue)
        Next

        For Each choiceValue In seen
            choices.Add(New ReportFilterChoice With {.DisplayText = choiceValue,
                                                     .FilterValue = choiceValue})
        Next

        ' Clearing DataSource before changing DisplayMember and ValueMember stops the combo from
        ' rebinding the old list against the new member names.
        selection.DataSource = Nothing
        selection.DisplayMember = "DisplayText"
        selection.ValueMember = "FilterValue"
        selection.DataSource = choices
        ' Index 0 is always the "all" choice, so a freshly bound combo applies no filter.
        selection.SelectedIndex = 0
        selection.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        selection.AutoCompleteSource = AutoCompleteSource.ListItems
    End Sub

    ''' <summary>
    ''' Turns a combo's state into at most one filter clause. If the text still matches the selected
    ''' item, the match is exact equality, or nothing at all for the "all" item. Typed text that
    ''' matches no item becomes a contains search, so typing "bolt" adds [ItemCategory] LIKE
    ''' '%bolt%'.
    ''' </summary>
    Private Shared Sub AddComboFilter(filters As List(Of String),
                                      columnName As String,
                                      selection As ComboBox)
        Dim selectedChoice = TryCast(selection.SelectedItem, ReportFilterChoice)
        If selectedChoice IsNot Nothing AndAlso
            String.Equals(selection.Text,
                          selectedChoice.DisplayText,
                          StringComparison.CurrentCultureIgnoreCase) Then
            If selectedChoice.FilterValue IsNot Nothing Then filters.Add("[" & columnName & "] = '" & EscapeFilterValue(selectedChoice.FilterValue) & "'")
            Return
        End If

        ' The text may match the "all" caption without that item being selected, for example when
        ' the user typed it, and then no filter is added.
        Dim allChoice = If(selection.Items.Count = 0, Nothing, TryCast(selection.Items(0), ReportFilterChoice))
        If allChoice IsNot Nothing AndAlso
            allChoice.FilterValue Is Nothing AndAlso
            String.Equals(selection.Text, allChoice.DisplayText, StringComparison.CurrentCultureIgnoreCase) Then Return

        AddSelectionFilter(filters, columnName, selection.Text)
    End Sub

    ''' <summary>
    ''' Returns True only when at least one permission row exists for the user and voucher and none
    ''' of those rows holds a blank value or "Block". No rows gives False. The async calls are
    ''' waited on synchronously, so the caller's thread blocks until they finish.
    ''' </summary>
    Private Shared Function CanView(connectionString As String,
                                    userName As String,
                                    voucher As String,
                                    Optional cancellationToken As CancellationToken = Nothing) As Boolean
        Using connection As New SqlConnection(connectionString)
            Using command As New SqlCommand("SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName AND PVoucher = @Voucher", connection)
                command.Parameters.Add("@UserName", SqlDbType.NVarChar, 100).Value = userName
                command.Parameters.Add("@Voucher", SqlDbType.NVarChar, 100).Value = voucher
                connection.OpenAsync(cancellationToken).GetAwaiter().GetResult()
                Using reader = command.ExecuteReaderAsync(cancellationToken).GetAwaiter().GetResult()
                    Dim visibleRow As Boolean = False
                    While reader.ReadAsync(cancellationToken).GetAwaiter().GetResult()
                        Dim permission = Convert.ToString(reader(0), CultureInfo.InvariantCulture).Trim()
                        ' A single blocking row denies access, even if other rows for the same
                        ' user and voucher would allow it.
                        If permission.Length = 0 OrElse String.Equals(permission, "Block", StringComparison.OrdinalIgnoreCase) Then Return False
                        visibleRow = True
                    End While

                    Return visibleRow
                End Using
            End Using
        End Using
    End Function

    Private Sub Timer2_Tick(sender As Object,
                            e As EventArgs) Handles Timer2.Tick
        ' Stopping on the first tick makes Timer2 fire only once each time it is started.
        Timer2.Stop()
    End Sub

    ''' <summary>
    ''' Builds the parameterised report query. Movement filters are added only for the options that
    ''' are switched on, and the date range is half-open: every movement from FromDate up to, but
    ''' not including, ToDateExclusive. Heavy-data runs get a 600-second timeout; other runs use
    ''' ReportTimeoutSeconds.
    ''' </summary>
    Private Shared Function CreateReportCommand(connection As SqlConnection,
                                                options As ReportOptions) As SqlCommand
        Dim command As New SqlCommand With {
            .Connection = connection,
            .CommandTimeout = If(options.HeavyData, 600, ReportTimeoutSeconds)}
        Dim movementFilters As New List(Of String) From {"MDate >= @FromDate",
                                                         "MDate < @ToDateExclusive"}
        command.Parameters.Add("@FromDate", SqlDbType.DateTime).Value = options.FromDate
        command.Parameters.Add("@ToDateExclusive", SqlDbType.DateTime).Value = options.ToDateExclusive

        If Not options.AllBranches Then
            movementFilters.Add("MBranch = @Branch")
            command.Parameters.Add("@Branch", SqlDbType.NVarChar, 50).Value = options.Branch
        End If

        If options.FilterLocation Then
            movementFilters.Add("MStkLocation = @Location")
            command.Parameters.Add("@Location", SqlDbType.NVarChar, 150).Value = options.Location
        End If

        ' The LEFT JOIN keeps items that have no movements in range, and ISNULL turns their totals
        ' into 0. OPTION (RECOMPILE) has SQL Server plan each run for the predicates and values
        ' actually present.
        command.CommandText = ";WITH StockSummary AS (SELECT MItemCode, SUM(ISNULL(MQtyIN, 0)) AS TotalIN, SUM(ISNULL(MQtyOUT, 0)) AS TotalOUT FROM TransactionsTBL WHERE " & String.Join(" AND ", movementFilters) & " GROUP BY MItemCode) SELECT I.*, ISNULL(S.TotalIN, 0) AS ReportStockIN, ISNULL(S.TotalOUT, 0) AS ReportStockOUT FROM ItemHeadTbl AS I LEFT JOIN StockSummary AS S ON I.ItemCode = S.MItemCode WHERE I.ItemCode <> @DisplayAllItems OPTION (RECOMPILE);"
        ' The item whose code equals this text is left out here and again by BuildStockFilter.
        command.Parameters.Add("@DisplayAllItems", SqlDbType.NVarChar, 100).Value = "Display All Items"
        Return command
    End Function

    ''' <summary>
    ''' Loads the whole report as a detached table. Both the report permission and the cost-price
    ''' permission must pass, or it throws. If anything fails after the table is created, the table
    ''' is disposed before the exception is rethrown, so callers only ever receive a complete table.
    ''' </summary>
    Private Shared Function ReadReport(connectionString As String,
                                       userName As String,
                                       options As ReportOptions,
                                       cancellationToken As CancellationToken) As DataTable
        cancellationToken.ThrowIfCancellationRequested()

        If Not CanView(connectionString,
                       userName,
                       "Stock Report",
                       cancellationToken) Then Throw New UnauthorizedAccessException("User permission denied.")

        If Not CanView(connectionString,
                       userName,
                       "Show Cost Price",
                       cancellationToken) Then Throw New UnauthorizedAccessException("Cost Price Display Locked")

        cancellationToken.ThrowIfCancellationRequested()
        Dim result As New DataTable("ItemHeadTbl")

        Try
            Dim command As SqlCommand = Nothing
            Using connection As New SqlConnection(connectionString)
                command = CreateReportCommand(connection, options)

                Try
                    connection.OpenAsync(cancellationToken).GetAwaiter().GetResult()
                    cancellationToken.ThrowIfCancellationRequested()

                    ' The registration cancels a running command when the token fires, in case the
                    ' token passed to ExecuteReaderAsync alone does not stop the server work.
                    ' Disposing the registration before the command is disposed keeps the callback
                    ' from reaching a disposed command.
                    Using registration = cancellationToken.Register(Sub() CancelCommand(command))
                        Using reader = command.ExecuteReaderAsync(cancellationToken).GetAwaiter().GetResult()
                            result.Load(reader)
                        End Using
                    End Using
                Finally
                    If command IsNot Nothing Then command.Dispose()
                End Try
            End Using

            CalculateStock(result, cancellationToken)
            ' The helper totals are dropped once CalculateStock has copied them into the item
            ' columns, so only the stored item columns remain.
            result.Columns.Remove("ReportStockIN")
            result.Columns.Remove("ReportStockOUT")
            ' AcceptChanges marks the computed values as Unchanged, so the table does not look
            ' edited.
            result.AcceptChanges()
            Return result
        Catch
            result.Dispose()
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Cancel can throw if the command has already finished or been closed; that is ignored because
    ''' cancellation is best effort.
    ''' </summary>
    Private Shared Sub CancelCommand(command As SqlCommand)
        Try
            command.Cancel()
        Catch ex As SqlException
            Return
        Catch ex As InvalidOperationException
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Works out the stock columns for each row from the query's helper totals. For example, in 10
    ''' and out 3 give available 7; with reorder level 8 the flag is YES, and with cost 2.5 the
    ''' stock value is 17.5. A reorder level of 0 or less always gives NO.
    ''' </summary>
    Private Shared Sub CalculateStock(data As DataTable,
                                      cancellationToken As CancellationToken)
        ' BeginLoadData suspends notifications, index upkeep and constraint checks during the bulk
        ' update, and EndLoadData in the Finally block turns them back on even after a
        ' cancellation.
        data.BeginLoadData()

        Try
            For Each row As DataRow In data.Rows
                cancellationToken.ThrowIfCancellationRequested()
                Dim stockIn = DecimalValue(row("ReportStockIN"))
                Dim stockOut = DecimalValue(row("ReportStockOUT"))
                Dim availableQuantity = stockIn - stockOut
                Dim reOrderLevel = DecimalValue(row("ItemReOrderLevel"))

                row("StockIN") = stockIn
                row("StockOUT") = stockOut
                row("ItemAvailableQty") = availableQuantity
                row("ItemStockValue") = availableQuantity * DecimalValue(row("ItemCostRate"))
                row("ReOrderCalc") = If(reOrderLevel > 0 AndAlso availableQuantity <= reOrderLevel, "YES", "NO")
            Next
        Finally
            data.EndLoadData()
        End Try
    End Sub

    ''' <summary>
    ''' Null and DBNull count as 0, so missing cost or quantity values add nothing to totals.
    ''' </summary>
    Private Shared Function DecimalValue(value As Object) As Decimal
        If value Is Nothing OrElse Convert.IsDBNull(value) Then Return 0D
        Return Convert.ToDecimal(value, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a quoted filter literal: O'Neil becomes
    ''' O''Neil.
    ''' </summary>
    Private Shared Function EscapeFilterValue(value As String) As String
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' The base clause always excludes the "Display All Items" row. Any class name not listed here
    ''' adds no stock condition.
    ''' </summary>
    Private Shared Function BuildStockFilter(stockClass As String) As String
        Dim filter = "ItemCode <> 'Display All Items'"

        Select Case stockClass
            Case "Stock Available Items" : filter &= " AND ItemAvailableQty > 0"
            Case "Stock Negative Items" : filter &= " AND ItemAvailableQty < 0"
            Case "Stock Zero Items" : filter &= " AND ItemAvailableQty = 0"
            Case "Re Order Level" : filter &= " AND ReOrderCalc = 'YES'"
        End Select

        Return filter
    End Function

    ''' <summary>
    ''' Builds a contains match for a DataView filter. Quotes are doubled, and brackets and the %
    ''' and * wildcards are wrapped in brackets so they match literally; "50%" becomes LIKE
    ''' '%50[%]%'. Blank text and "&lt;Default&gt;" add nothing.
    ''' </summary>
    Private Shared Sub AddSelectionFilter(filters As List(Of String),
                                          columnName As String,
                                          value As String)
        If String.IsNullOrWhiteSpace(value) OrElse value = "<Default>" Then Return
        Dim escaped = New StringBuilder()

        For Each character In value
            Select Case character
                Case "'"c
                    escaped.Append("''")
                Case "["c
                    escaped.Append("[[]")
                Case "]"c
                    escaped.Append("[]]")
                Case "%"c
                    escaped.Append("[%]")
                Case "*"c
                    escaped.Append("[*]")
                Case Else
                    escaped.Append(character)
            End Select
        Next

        filters.Add("[" & columnName & "] LIKE '%" & escaped.ToString() & "%'")
    End Sub

    ''' <summary>
    ''' Rebuilds the whole filter each time, so an earlier selection never lingers. All clauses are
    ''' joined with AND, and totals are worked out again from the filtered view.
    ''' </summary>
    Private Sub ApplyFilters(stockClass As String,
                             includeSelections As Boolean)
        If _reportData Is Nothing Then Return
        Dim filters As New List(Of String) From {BuildStockFilter(stockClass)}

        If includeSelections Then
            AddComboFilter(filters, "ItemCategory", CatergoryNm)
            AddComboFilter(filters, "ItemManufacturer", Manufacturer)
            AddComboFilter(filters, "ItemSection", SectionCmb)
            AddComboFilter(filters, "ItemRack", RackCmb)
        End If

        ItemHeadTblBindingSource.Filter = String.Join(" AND ", filters)
        UpdateTotals()
        ItemHeadTblBindingSource.MoveFirst()
    End Sub

    Private Sub UpdateTotals()
        Dim totalAvailableQty As Decimal = 0D
        Dim totalStockValue As Decimal = 0D

        ' BindingSource.List is the filtered view, so the totals cover only the rows currently
        ' shown.
        For Each rowView As DataRowView In ItemHeadTblBindingSource.List
            totalAvailableQty += DecimalValue(rowView("ItemAvailableQty"))
            totalStockValue += DecimalValue(rowView("ItemStockValue"))
        Next

        TotQty.Text = totalAvailableQty.ToString(CultureInfo.CurrentCulture)
        ' The group separator is removed after formatting, so the stock value total appears
        ' without thousands separators.
        TotStockValue.Text = totalStockValue.ToString(MoneyFormat(), CultureInfo.CurrentCulture).Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
    End Sub

    ''' <summary>
    ''' Uses the configured format only if it can format a decimal. A blank or invalid format falls
    ''' back to "N2".
    ''' </summary>
    Private Function MoneyFormat() As String
        Dim configuredFormat = MdiMainFrm.ComDesimalPlsTextBox.Text

        If String.IsNullOrWhiteSpace(configuredFormat) Then
            Return "N2"
        End If

        Try
            ' Formatting zero is just a check; the result is not used, and a bad pattern throws
            ' FormatException here.
            Dim formatCheck = Decimal.Zero.ToString(configuredFormat, CultureInfo.CurrentCulture)
            Return configuredFormat
        Catch ex As FormatException
            Return "N2"
        End Try
    End Function

    Private Sub ApplyNumberFormats()
        Dim cellFormat = MoneyFormat()

        For Each column As DataGridViewColumn In ItemHeadTblDataGridView.Columns
            Select Case column.DataPropertyName
                Case "ItemCostRate", "ItemSaleRate", "ItemWholesaleRate", "ItemStockValue"
                    column.DefaultCellStyle.Format = cellFormat
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the single caption row for the printed report. The date is the last day included in
    ''' the range, which is one day before the exclusive end.
    ''' </summary>
    Private Sub SetReportHeading(options As ReportOptions)
        CompanyTBLBindingSource.Filter = "ComBranch = '" & EscapeFilterValue(options.Branch) & "'"
        ReportTittleBindingSource.Filter = Nothing
        ' The table is cleared first so the report always sees exactly one caption row.
        Me.DordaFenDBDataSet.ReportTittle.Clear()

        Dim captionRow = Me.DordaFenDBDataSet.ReportTittle.NewRow()
        captionRow("RptBranch") = If(options.AllBranches, "All Branches", options.Branch)
        captionRow("RptTittle") = HedderLabel.Text
        captionRow("RptDateFrmAndTo") = options.ToDateExclusive.AddDays(-1).ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
        captionRow("ReportGeneratedAt") = DateTime.Now.ToString("dd/MM/yyyy HH:mm:ss", CultureInfo.InvariantCulture)
        captionRow("OpeningBalance") = String.Empty
        Me.DordaFenDBDataSet.ReportTittle.Rows.Add(captionRow)
        Me.DordaFenDBDataSet.ReportTittle.AcceptChanges()
        ReportTittleBindingSource.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' Saves each container's Enabled state before disabling it, and restores that saved state
    ''' afterwards rather than forcing Enabled to True. Controls disposed in the meantime are
    ''' skipped.
    ''' </summary>
    Private Sub SetBusy(busy As Boolean)
        _isBusy = busy
        UseWaitCursor = busy

        If busy Then
            _enabledBeforeOperation.Clear()

            For Each targetControl In New Control() {TableLayoutPanel1, Panel9, Panel11, ItemHeadTblDataGridView}
                _enabledBeforeOperation.Add(targetControl, targetControl.Enabled)
                targetControl.Enabled = False
            Next
        Else
            For Each previousState In _enabledBeforeOperation
                If Not previousState.Key.IsDisposed Then previousState.Key.Enabled = previousState.Value
            Next

            _enabledBeforeOperation.Clear()
        End If
    End Sub

    Private Sub StockRptFrm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Stop()
        Timer2.Stop()
        ' Cancelling the pending operation lets a report load in progress stop before the form's
        ' data is released.
        If _operationCancellation IsNot Nothing Then _operationCancellation.Cancel()
    End Sub

    Private Sub StockRptFrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If _reportData IsNot Nothing Then
            ' Unbinding before Dispose keeps the grid from touching a disposed table.
            ItemHeadTblBindingSource.DataSource = Nothing
            _reportData.Dispose()
            _reportData = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Sets Text to the committed item before filtering, so the text comparison in AddComboFilter
    ''' sees that item rather than text typed earlier.
    ''' </summary>
    Private Sub ReportFilterSelectionCommitted(sender As Object, e As EventArgs) Handles RackCmb.SelectionChangeCommitted, CatergoryNm.SelectionChangeCommitted, Manufacturer.SelectionChangeCommitted, SectionCmb.SelectionChangeCommitted
        Dim selection = DirectCast(sender, ComboBox)
        Dim choice = TryCast(selection.SelectedItem, ReportFilterChoice)
        If choice IsNot Nothing Then selection.Text = choice.DisplayText
        ReportFilters_Changed(sender, e)
    End Sub

    Private Sub ReportFilters_Changed(sender As Object,
                                      e As EventArgs) Handles RackCmb.Validated, CatergoryNm.Validated, Manufacturer.Validated, SectionCmb.Validated, StockClassCmb.SelectionChangeCommitted
        ' Filtering is skipped while an operation runs or before any data has loaded.
        If _isBusy OrElse _reportData Is Nothing Then Return

        Try
            ApplyFilters(StockClassCmb.Text, True)

            If ReportViewer1.Visible Then
                ReportViewer1.RefreshReport()
            End If
        Catch ex As Exception
            ShowError("Unable to filter the stock report", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter applies the filters when data is loaded; before that, it hands off to Button8's click
    ''' handler. The key press is suppressed so the combo does not also act on it.
    ''' </summary>
    Private Sub ReportFilters_KeyDown(sender As Object,
                                      e As KeyEventArgs) Handles RackCmb.KeyDown, CatergoryNm.KeyDown, Manufacturer.KeyDown, SectionCmb.KeyDown
        If e.KeyCode <> Keys.Enter OrElse _isBusy Then Return
        e.Handled = True
        e.SuppressKeyPress = True

        If _reportData Is Nothing Then
            Button8.PerformClick()
            Return
        End If

        ReportFilters_Changed(sender, EventArgs.Empty)
    End Sub

    Private Sub ColumnWidtBtn_Click(sender As Object, e As EventArgs) Handles ColumnWidtBtn.Click
        Dim settings = TryCast(StkRptWidthRpBindingSource.Current, DataRowView)
        If settings Is Nothing Then Return

        Dim displayNames = {"ItemName",
                            "ItemCode",
                            "ItemBarcode",
                            "Qty",
                            "Unit",
                            "CostRate",
                            "SaleRate",
                            "WhRate",
                            "Category",
                            "Manufacturer",
                            "Rack",
                            "StockValue",
                            "ReOrderLevel",
                            "TaxClass",
                            "Mode",
                            "Section"}
        ' Maps each settings column above to a grid column index in the same order; grid columns
        ' 13 to 15 are not covered by this mapping. A null setting leaves that column's visibility
        ' as it is, and any value other than "Show" hides the column.
        Dim columnIndexes = {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 16, 17, 18}

        For index As Integer = 0 To displayNames.Length - 1
            If settings.Row.IsNull(displayNames(index)) Then Continue For
            ItemHeadTblDataGridView.Columns(columnIndexes(index)).Visible =
                String.Equals(Convert.ToString(settings(displayNames(index)), CultureInfo.InvariantCulture),
                              "Show",
                              StringComparison.OrdinalIgnoreCase)
        Next
    End Sub

    ''' <summary>
    ''' Returns an empty string when there is no current row or the row is the grid's new-row
    ''' placeholder. Callers treat that as nothing selected.
    ''' </summary>
    Private Function SelectedItemCode() As String
        Dim row = ItemHeadTblDataGridView.CurrentRow
        If row Is Nothing OrElse row.IsNewRow Then Return String.Empty
        Return Convert.ToString(row.Cells("ItemCode").Value, CultureInfo.InvariantCulture)
    End Function

    Private Sub OpenTracking(sender As Object, e As EventArgs) Handles ItemHeadTblDataGridView.DoubleClick, Button9.Click
        If _isBusy Then Return
        Dim itemCode = SelectedItemCode()
        If String.IsNullOrWhiteSpace(itemCode) Then Return

        Try
            ' Tracking has its own permission check, separate from the report permission.
            If Not CanView(Form1.DTConText.Text,
                           MdiMainFrm.UserLBL.Text,
                           "Inventory Tracking") Then
                MessageBox.Show("User permission denied.", "Stock Report")
                Return
            End If

            TrackingFrm.MdiParent = MdiMainFrm
            TrackingFrm.Show()
            TrackingFrm.ItemCodSerchTxt.Text = itemCode
            ' The form is minimised only after the tracking form has opened and been given the
            ' item code.
            WindowState = FormWindowState.Minimized
        Catch ex As Exception
            ShowError("Unable to open inventory tracking", ex)
        End Try
    End Sub

    Private Sub ItemHeadTblDataGridView_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles ItemHeadTblDataGridView.CellMouseDown
        ' Header cells have index -1 and are ignored. Making the clicked cell current means
        ' SelectedItemCode reads the row under the mouse.
        If _isBusy OrElse e.Button <> MouseButtons.Right OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        ItemHeadTblDataGridView.CurrentCell = ItemHeadTblDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)
        ContextMenuStrip2.Show(MousePosition)
    End Sub

    Private Sub StockTransferRequestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockTransferRequestToolStripMenuItem.Click
        If _isBusy Then Return
        Dim itemCode = SelectedItemCode()
        If String.IsNullOrWhiteSpace(itemCode) Then Return

        Try
            StockTransferRequestForm.MdiParent = MdiMainFrm
            StockTransferRequestForm.Show()
            ' The search mode must be set before the search text and SelectItem so that the lookup
            ' runs by item code.
            StockTransferRequestForm.ItemSearchModeComboBox.Text = "Item Code Search"
            StockTransferRequestForm.SearchText2.Text = itemCode
            StockTransferRequestForm.SelectItem()
        Catch ex As Exception
            ShowError("Unable to open the stock transfer request", ex)
        End Try
    End Sub

    Private Sub ShowGrid()
        ItemHeadTblDataGridView.Visible = True
        ReportViewer1.Visible = False
        Panel11.Visible = True
        Panel10.Visible = False
        Panel12.Visible = True
    End Sub


    ''' <summary>
    ''' Close works in two steps: from the report viewer it returns to the grid, and only from the
    ''' grid does it close the form.
    ''' </summary>
    Private Sub CloseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBtn.Click
        If ReportViewer1.Visible Then
            ShowGrid()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub Button1_Click_2(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub ColumnBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnBtn.Click
        StockReportColumns.Height = Me.Height
        StockReportColumns.Left = Me.Left
        StockReportColumns.Top = Me.Top
        StockReportColumns.Width = TableLayoutPanel1.Width
        StockReportColumns.Show()
    End Sub

    Private Sub allbranchcheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles allbranchcheck.CheckedChanged
        BranchCmb.Visible = Not (allbranchcheck.Checked)
    End Sub

    Private Sub StkLocChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StkLocChk.CheckedChanged
        StkLocation.Visible = StkLocChk.Checked
    End Sub

    Private ReadOnly Property TemplateDirectory As String
        Get
            Return Path.Combine(My.Application.Info.DirectoryPath, "Templates", "Reports", "StockReport")
        End Get
    End Property

    ''' <summary>
    ''' Rejects names with path characters, ".", or "..", so the result always names a file directly
    ''' inside TemplateDirectory.
    ''' </summary>
    Private Function SelectedTemplatePath(extension As String) As String
        Dim templateName = TemplateCmb.Text.Trim()
        If String.IsNullOrEmpty(templateName) Then Throw New InvalidOperationException("Please select a template.")

        If templateName.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 OrElse
            templateName = "." OrElse templateName = ".." Then Throw New InvalidOperationException("The template name is invalid.")

        Return Path.Combine(TemplateDirectory, templateName & extension)
    End Function

    ''' <summary>
    ''' Lists templates by name without their extension. The case-insensitive set merges name.rdl
    ''' and name.rdlc into one entry. The current choice is kept if it is still listed; otherwise
    ''' the first line of the saved settings file is tried, and read errors are only written to
    ''' debug output.
    ''' </summary>
    Private Sub LoadTemplates()
        Dim previousTemplate = TemplateCmb.Text
        TemplateCmb.Items.Clear()

        If Directory.Exists(TemplateDirectory) Then
            Dim templateNames As New SortedSet(Of String)(StringComparer.OrdinalIgnoreCase)

            For Each templateFile In Directory.EnumerateFiles(TemplateDirectory)
                Dim extension = Path.GetExtension(templateFile)
                If String.Equals(extension, ".rdlc", StringComparison.OrdinalIgnoreCase) OrElse
                    String.Equals(extension, ".rdl", StringComparison.OrdinalIgnoreCase) Then templateNames.Add(Path.GetFileNameWithoutExtension(templateFile))
            Next

            For Each templateName In templateNames
                TemplateCmb.Items.Add(templateName)
            Next
        End If

        Dim settingsFile = Path.Combine(My.Application.Info.DirectoryPath, "StockReportTemplate.dll")
        If String.IsNullOrEmpty(previousTemplate) AndAlso File.Exists(settingsFile) Then
            Try
                Using reader As New StreamReader(settingsFile)
                    previousTemplate = reader.ReadLine()
                End Using
            Catch ex As IOException
                Debug.WriteLine(ex.Message)
            Catch ex As UnauthorizedAccessException
                Debug.WriteLine(ex.Message)
            End Try
        End If

        ' A remembered name that no longer matches a template file is ignored, and the combo is
        ' left with no selection.
        If previousTemplate IsNot Nothing AndAlso TemplateCmb.Items.Contains(previousTemplate) Then
            TemplateCmb.SelectedItem = previousTemplate
        End If
    End Sub

End Class
