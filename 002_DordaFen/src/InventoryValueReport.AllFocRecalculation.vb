' Reads per-item stock movement totals for two date windows from SQL Server, and runs a
' user-started recalculation of all item costs including FOC for the inventory value form.
' ReadQuantitiesAsync returns one QuantityTotals per item and splits quantities and costs between
' regular vouchers and pending Delivery Note or Receipt Note vouchers. The click handler is also
' the cancel button, through the shared inventoryAllCostCancellation field. It builds a plan on a
' worker thread, asks for confirmation, saves the plan on a worker thread, then reloads the
' tracking view and the report. The busy flag and the cancellation field stay set for the whole
' run and are cleared in the outer Finally block.
Imports System.Data.SqlClient
Imports System.Threading
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Namespace Global.DordaFen
Partial Public Class InventoryValueReport
    Inherits Form

    ''' <summary>
    ''' Runs one query that left-joins every ItemHeadTbl row to two grouped aggregates of
    ''' TransactionsTBL. Aggregate q covers fromDate up to but not including toDateExclusive, and c
    ''' covers currentFromDate up to but not including currentToDateExclusive. Items with no
    ''' movements therefore still come back, with every total zero through COALESCE. Quantities are
    ''' cast to decimal(28,4) before summing, and each row's MTotalCost is rounded to three decimals
    ''' before it is added.
    ''' </summary>
    Private Shared Async Function ReadQuantitiesAsync(
        connectionString As String,
        branch As String,
        allBranches As Boolean,
        fromDate As Date,
        toDateExclusive As Date,
        currentFromDate As Date,
        currentToDateExclusive As Date,
        cancellationToken As CancellationToken
    ) As Task(Of Dictionary(Of Integer, QuantityTotals))

        ' When allBranches is True the filter is empty and both subqueries cover every branch.
        ' Otherwise the same @Branch predicate, ending in AND, is placed in front of the MDate
        ' condition in both WHERE clauses.
        Dim branchFilter = If(allBranches, String.Empty, "MBranch = @Branch AND ")
        ' Delivery Note and Receipt Note rows count only in the Pending columns, and all other
        ' rows only in the regular columns, so for one item InQty plus PendingInQty equals the
        ' window's total MQtyIN. A cost goes to an In column when MQtyIN is nonzero and to an Out
        ' column when MQtyOUT is nonzero. Example: a Receipt Note with MQtyIN 5 and MTotalCost
        ' 12.34567 adds 5 to PendingInQty and 12.346 to PendingInValue.
        Dim sql =
            "SELECT i.ItemID, " &
            "COALESCE(q.OpeningInQty, 0) AS OpeningInQty, " &
            "COALESCE(q.OpeningOutQty, 0) AS OpeningOutQty, " &
            "COALESCE(q.OpeningPendingInQty, 0) AS OpeningPendingInQty, " &
            "COALESCE(q.OpeningPendingOutQty, 0) AS OpeningPendingOutQty, " &
            "COALESCE(c.CurrentPeriodInQty, 0) AS CurrentPeriodInQty, " &
            "COALESCE(c.CurrentPeriodOutQty, 0) AS CurrentPeriodOutQty, " &
            "COALESCE(c.CurrentPeriodPendingInQty, 0) AS CurrentPeriodPendingInQty, " &
            "COALESCE(c.CurrentPeriodPendingOutQty, 0) AS CurrentPeriodPendingOutQty, " &
            "COALESCE(q.OpeningInValue, 0) AS OpeningInValue, " &
            "COALESCE(q.OpeningOutValue, 0) AS OpeningOutValue, " &
            "COALESCE(q.OpeningPendingInValue, 0) AS OpeningPendingInValue, " &
            "COALESCE(q.OpeningPendingOutValue, 0) AS OpeningPendingOutValue, " &
            "COALESCE(c.CurrentPeriodInValue, 0) AS CurrentPeriodInValue, " &
            "COALESCE(c.CurrentPeriodOutValue, 0) AS CurrentPeriodOutValue, " &
            "COALESCE(c.CurrentPeriodPendingInValue, 0) AS CurrentPeriodPendingInValue, " &
            "COALESCE(c.CurrentPeriodPendingOutValue, 0) AS CurrentPeriodPendingOutValue " &
            "FROM dbo.ItemHeadTbl AS i " &
            "LEFT JOIN (" &
            "    SELECT MItemCode, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') THEN 0 ELSE CAST(MQtyIN AS decimal(28,4)) END) AS OpeningInQty, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') THEN 0 ELSE CAST(MQtyOUT AS decimal(28,4)) END) AS OpeningOutQty, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') THEN CAST(MQtyIN AS decimal(28,4)) ELSE 0 END) AS OpeningPendingInQty, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') THEN CAST(MQtyOUT AS decimal(28,4)) ELSE 0 END) AS OpeningPendingOutQty, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') THEN 0 " &
            "                 WHEN MQtyIN <> 0 THEN ROUND(CAST(MTotalCost AS decimal(28,4)), 3) ELSE 0 END) AS OpeningInValue, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') THEN 0 " &
            "                 WHEN MQtyOUT <> 0 THEN ROUND(CAST(MTotalCost AS decimal(28,4)), 3) ELSE 0 END) AS OpeningOutValue, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') AND MQtyIN <> 0 " &
            "                 THEN ROUND(CAST(MTotalCost AS decimal(28,4)), 3) ELSE 0 END) AS OpeningPendingInValue, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') AND MQtyOUT <> 0 " &
            "                 THEN ROUND(CAST(MTotalCost AS decimal(28,4)), 3) ELSE 0 END) AS OpeningPendingOutValue " &
            "    FROM dbo.TransactionsTBL " &
            "    WHERE " & branchFilter & "MDate >= @FromDate AND MDate < @ToDateExclusive " &
            "    GROUP BY MItemCode) AS q ON q.MItemCode = i.ItemCode " &
            "LEFT JOIN (" &
            "    SELECT MItemCode, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') THEN 0 ELSE CAST(MQtyIN AS decimal(28,4)) END) AS CurrentPeriodInQty, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') THEN 0 ELSE CAST(MQtyOUT AS decimal(28,4)) END) AS CurrentPeriodOutQty, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') THEN CAST(MQtyIN AS decimal(28,4)) ELSE 0 END) AS CurrentPeriodPendingInQty, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') THEN CAST(MQtyOUT AS decimal(28,4)) ELSE 0 END) AS CurrentPeriodPendingOutQty, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') THEN 0 " &
            "                 WHEN MQtyIN <> 0 THEN ROUND(CAST(MTotalCost AS decimal(28,4)), 3) ELSE 0 END) AS CurrentPeriodInValue, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') THEN 0 " &
            "                 WHEN MQtyOUT <> 0 THEN ROUND(CAST(MTotalCost AS decimal(28,4)), 3) ELSE 0 END) AS CurrentPeriodOutValue, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') AND MQtyIN <> 0 " &
            "                 THEN ROUND(CAST(MTotalCost AS decimal(28,4)), 3) ELSE 0 END) AS CurrentPeriodPendingInValue, " &
            "        SUM(CASE WHEN MVoucherType IN ('Delivery Note', 'Receipt Note') AND MQtyOUT <> 0 " &
            "                 THEN ROUND(CAST(MTotalCost AS decimal(28,4)), 3) ELSE 0 END) AS CurrentPeriodPendingOutValue " &
            "    FROM dbo.TransactionsTBL " &
            "    WHERE " & branchFilter & "MDate >= @CurrentFromDate AND MDate < @CurrentToDateExclusive " &
            "    GROUP BY MItemCode) AS c ON c.MItemCode = i.ItemCode;"

        ' Each ItemHeadTbl row yields one result row because both subqueries are grouped by
        ' MItemCode. Dictionary.Add would throw if an ItemID appeared twice.
        Dim quantitiesByItem As New Dictionary(Of Integer, QuantityTotals)()
        Using connection As New SqlConnection(connectionString)
            Using command As New SqlCommand(sql, connection)
                ' Allows 180 seconds, because the query aggregates the transaction table twice.
                command.CommandTimeout = 180
                ' The @Branch parameter is added only when the SQL text contains the branch
                ' predicate.
                If Not allBranches Then command.Parameters.Add("@Branch", SqlDbType.VarChar, 50).Value = branch
                ' SqlDbType.Date drops any time part, so each exclusive upper bound is midnight at
                ' the start of the given day.
                command.Parameters.Add("@FromDate", SqlDbType.Date).Value = fromDate
                command.Parameters.Add("@ToDateExclusive", SqlDbType.Date).Value = toDateExclusive
                command.Parameters.Add("@CurrentFromDate", SqlDbType.Date).Value = currentFromDate
                command.Parameters.Add("@CurrentToDateExclusive", SqlDbType.Date).Value = currentToDateExclusive
                ' ConfigureAwait(False) lets the continuations run on a pool thread, since nothing
                ' here touches the form. The token can cancel the open, the execute and each read.
                Await connection.OpenAsync(cancellationToken).ConfigureAwait(False)

                Using reader = Await command.ExecuteReaderAsync(cancellationToken).ConfigureAwait(False)
                    While Await reader.ReadAsync(cancellationToken).ConfigureAwait(False)
                        ' Ordinals 1 to 16 must follow the SELECT order and the QuantityTotals
                        ' constructor order: opening quantities, current quantities, opening
                        ' values, current values, each as In, Out, PendingIn, PendingOut.
                        quantitiesByItem.Add(
                            reader.GetInt32(0),
                            New QuantityTotals(
                                reader.GetDecimal(1),
                                reader.GetDecimal(2),
                                reader.GetDecimal(3),
                                reader.GetDecimal(4),
                                reader.GetDecimal(5),
                                reader.GetDecimal(6),
                                reader.GetDecimal(7),
                                reader.GetDecimal(8),
                                reader.GetDecimal(9),
                                reader.GetDecimal(10),
                                reader.GetDecimal(11),
                                reader.GetDecimal(12),
                                reader.GetDecimal(13),
                                reader.GetDecimal(14),
                                reader.GetDecimal(15),
                                reader.GetDecimal(16)))
                    End While
                End Using
            End Using
        End Using
        Return quantitiesByItem
    End Function

    ''' <summary>
    ''' Runs on the UI thread and works as both start and cancel. While inventoryAllCostCancellation
    ''' is set, a click only signals the token and disables the button until the running work
    ''' notices it.
    ''' </summary>
    Private Async Sub RecalculateAllFocCostBtn_Click(sender As Object, e As EventArgs) Handles RecalculateAllFocCostBtn.Click
        If inventoryAllCostCancellation IsNot Nothing Then
            inventoryAllCostCancellation.Cancel()
            RecalculateAllFocCostBtn.Enabled = False
            FocAllStatusLabel.Text = "Cancelling; waiting for the current operation..."
            Return
        End If
        ' Returns silently when a cost recalculation or a quantity load is already in progress, or
        ' when the recalculation checkbox is unchecked.
        If inventoryCostRecalculating OrElse quantityCancellation IsNot Nothing OrElse Not ShowRecalculationCheckBox.Checked Then Return
        If Not RequireInventoryValueAdmin(False) Then Return

        ' The connection text is captured once and compared again before saving and before
        ' refreshing. This keeps a plan from being saved to, or the display reloaded from, a
        ' database other than the one the plan was built from.
        Dim activeDatabase = Form1.DTConText.Text
        Dim reason = InventoryCostEditor()
        If String.IsNullOrWhiteSpace(activeDatabase) Then
            MessageBox.Show(Me, "Select a database before recalculating all items.", "Inventory Value Report", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Dim cancellation As New CancellationTokenSource()
        inventoryAllCostCancellation = cancellation
        inventoryCostRecalculating = True
        RecalculateAllFocCostBtn.Text = "Cancel recalculation"
        FocAllStatusLabel.Text = "Preparing all items..."
        SetInventoryReportLoading(True)
        ' Because this Progress is created on the UI thread, it posts each message back to that
        ' thread, so worker code can safely update the status label.
        Dim progress As New Progress(Of String)(Sub(message) FocAllStatusLabel.Text = message)
        ' Every Return and exception inside this block passes through the Finally block. Finally
        ' clears the cancellation field and busy flag, disposes the token source and ends the
        ' loading state.
        Try
            Try
                ' The plan is built off the UI thread. A Nothing plan means preparation produced
                ' an ErrorMessage instead.
                Dim preparation = Await Task.Run(
                    Function() BuildInventoryAllFocPlan(activeDatabase, cancellation.Token, progress))

                If preparation.Plan Is Nothing Then
                    FocAllStatusLabel.Text = "No changes saved."
                    MessageBox.Show(Me, preparation.ErrorMessage, "Recalculate all items", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return
                End If

                ' Using disposes the plan on every exit from this block, including the early
                ' Returns and thrown exceptions.
                Using plan = preparation.Plan
                    ' A cancel click made during preparation takes effect here, before anything is
                    ' shown or saved.
                    If cancellation.IsCancellationRequested Then
                        FocAllStatusLabel.Text = "Cancelled. No changes saved."
                        Return
                    End If

                    ' The confirmation defaults to No. With zero items there is no prompt, and the
                    ' run goes on only to report the plan's problems.
                    If plan.Items.Count > 0 AndAlso MessageBox.Show(Me, InventoryAllFocPreview(plan), "Recalculate all items incl. FOC", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
                        FocAllStatusLabel.Text = "Cancelled. No changes saved."
                        Return
                    End If

                    ' The throw lands in the outer Catch, which shows the message and saves
                    ' nothing.
                    If Not String.Equals(activeDatabase, Form1.DTConText.Text, StringComparison.Ordinal) Then
                        Throw New InvalidOperationException("The database selection changed. Run the recalculation again.")
                    End If

                    ' Checked again after the confirmation dialog, so rights lost while it was
                    ' open stop the save.
                    If Not RequireInventoryValueAdmin(False) Then Return
                    Dim result As InventoryAllFocResult
                    ' With nothing to save, the result carries only the plan's problems and
                    ' SavedItems stays empty, so the refresh below is skipped.
                    If plan.Items.Count = 0 Then
                        result = New InventoryAllFocResult()
                        result.Problems.AddRange(plan.Problems)
                    Else
                        result = Await Task.Run(
                            Function() SaveInventoryAllFocPlan(activeDatabase, reason, plan, cancellation.Token, progress))
                    End If
                    ' Once saving has returned, the cancellation field is cleared and the button
                    ' disabled, so a click during the refresh cannot signal a cancel.
                    inventoryAllCostCancellation = Nothing
                    RecalculateAllFocCostBtn.Enabled = False
                    RecalculateAllFocCostBtn.Text = "Refreshing report..."
                    FocAllStatusLabel.Text = result.SavedItems.Count.ToString("N0") & " items saved. Refreshing..."

                    Dim refreshWarning As String = Nothing
                    If result.SavedItems.Count > 0 Then
                        Try
                            If Not String.Equals(activeDatabase, Form1.DTConText.Text, StringComparison.Ordinal) Then
                                Throw New InvalidOperationException("The database selection changed during the save.")
                            End If
                            ' The tracking view is reloaded only when one is open. Its context and
                            ' item code are copied to locals before the await, so the worker and
                            ' the later bind use the same values.
                            If inventoryTrackingContext IsNot Nothing Then
                                Dim trackingContext = inventoryTrackingContext
                                Dim trackingItemCode = inventoryTrackingItemCode
                                Dim updatedTrackingData = Await Task.Run(
                                    Function() LoadUnderlyingInventoryTransactions(activeDatabase, plan, trackingContext))
                                inventoryTrackingConnectionString = activeDatabase
                                BindInventoryTracking(updatedTrackingData, trackingItemCode, trackingContext)
                            End If
                            Await RefreshInventoryReportAfterValueEditAsync(activeDatabase)
                        Catch refreshFailure As Exception
                            ' If the refresh fails, the tracking and print contexts are dropped
                            ' and both binding sources are filtered to no rows, so pre-save
                            ' figures do not stay on screen. The saved data is left as it is.
                            inventoryTrackingContext = Nothing
                            loadedInventoryPrintContext = Nothing
                            TransactionsTBLBindingSource.Filter = "1 = 0"
                            UnclearedTrackingBindingSource.Filter = "1 = 0"
                            refreshWarning = "Display could not reload. " & refreshFailure.Message
                        End Try
                    End If
                    FocAllStatusLabel.Text = InventoryAllFocResultSummary(result)
                    ' A report that was never loaded, or was cleared above, gets a prompt to
                    ' reload, unless a refresh warning is already set.
                    If loadedInventoryPrintContext Is Nothing AndAlso result.SavedItems.Count > 0 AndAlso refreshWarning Is Nothing Then
                        refreshWarning = "Click Load Report to display the updated totals."
                    End If
                    ShowInventoryAllFocResult(result, refreshWarning)
                End Using
            Catch ex As Exception
                ' Ends here for any exception from preparation, saving or the database checks,
                ' including a cancellation raised through the token.
                FocAllStatusLabel.Text = "Recalculation stopped."
                MessageBox.Show(Me, ex.Message, "Recalculate all items", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Finally
            ' Cleared before Dispose, so the next click starts a new run instead of trying to
            ' cancel a disposed source.
            inventoryAllCostCancellation = Nothing
            cancellation.Dispose()
            inventoryCostRecalculating = False
            RecalculateAllFocCostBtn.Text = "Recalculate all items incl. FOC"
            SetInventoryReportLoading(False)
        End Try
    End Sub

End Class
End Namespace
