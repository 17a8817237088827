' Prepares, previews and saves weighted-average cost recalculations that include free-of-charge
' quantities, for every item with cleared stock movements, and handles direct cost edits in the
' Inventory Tracking grids. TryPrepareAllInventoryFocPlans builds one plan per item code,
' InventoryAllFocPreview summarises them for confirmation, and TrySaveAllInventoryFocPlans
' rechecks the code list before saving each item through SaveInventoryFocPlan. Each item save runs
' in its own serializable transaction: it compares the database rows with the plan's snapshot,
' then writes movement costs, item and batch master costs and an activity log row. The grid
' handlers share the form's inventoryTracking fields, and a flag set while rows are rewritten
' keeps validation from re-entering.
Imports System.Threading

Namespace Global.DordaFen
Partial Public Class InventoryValueReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves one item's plan in a single serializable transaction. Nothing is committed unless
    ''' every step succeeds and no cancellation has been requested.
    ''' </summary>
    Private Shared Sub SaveInventoryFocPlan(connectionString As String, plan As InventoryFocPlan, editor As String, Optional cancellationToken As CancellationToken = Nothing)
        Using connection As New SqlClient.SqlConnection(connectionString)
            connection.Open()
            Using transaction = connection.BeginTransaction(IsolationLevel.Serializable)
                Try
                    SaveInventoryFocPlanInTransaction(connection, transaction, plan, editor, cancellationToken)
                    ' Cancellation is checked again after all writes, so a cancel that arrives
                    ' during the last write still rolls back the whole item.
                    cancellationToken.ThrowIfCancellationRequested()
                    transaction.Commit()
                Catch
                    ' A failed rollback is swallowed so that the bare Throw below rethrows the
                    ' original error, not the rollback error.
                    Try
                        transaction.Rollback()
                    Catch
                    End Try
                    Throw
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Expects plan.Snapshot and plan.Values to have MID as their primary key, because
    ''' DataRowCollection.Find needs one. The concurrency check runs first, so no row is written
    ''' when the history differs from the preview.
    ''' </summary>
    Private Shared Sub SaveInventoryFocPlanInTransaction(connection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction, plan As InventoryFocPlan, editor As String, cancellationToken As CancellationToken)
        cancellationToken.ThrowIfCancellationRequested()
        Using dbRows = ReadInventoryFocMovements(connection, transaction, plan.ItemCode)
            ' A differing row count means movements were added or removed since the preview. The
            ' comparison below only works on rows both sets share, so this check is needed as
            ' well.
            If dbRows.Rows.Count <> plan.Snapshot.Rows.Count Then Throw New DBConcurrencyException("The item history changed after the preview. Recalculate again.")
            For Each row As DataRow In dbRows.Rows
                Dim snapshotRow = plan.Snapshot.Rows.Find(row("MID"))
                ' Every column read now must equal the snapshot value. Boxed values compare by
                ' value, and DBNull matches DBNull, so any single edited field aborts the save.
                If snapshotRow Is Nothing OrElse dbRows.Columns.Cast(Of DataColumn)().Any(Function(column) Not Object.Equals(row(column.ColumnName), snapshotRow(column.ColumnName))) Then Throw New DBConcurrencyException("The item history changed after the preview. Recalculate again.")
            Next

            ' One SaveInventoryTrackingCostInTransaction call can return several movement IDs.
            ' Movements already covered by an earlier call are skipped, so they are not written
            ' twice in the same transaction.
            Dim updatedTrackingIds As New HashSet(Of Integer)
            For Each movementId In plan.Movements
                cancellationToken.ThrowIfCancellationRequested()
                If updatedTrackingIds.Contains(movementId) Then Continue For
                ' Passes the freshly read database row together with the cost the plan calculated
                ' for that movement, read from plan.Values.
                For Each updatedId In SaveInventoryTrackingCostInTransaction(connection, transaction, dbRows.Rows.Find(movementId), InventoryTrackingDecimal(plan.Values.Rows.Find(movementId), "MTotalCost"), editor, plan.Values)
                    updatedTrackingIds.Add(updatedId)
                Next
            Next

            cancellationToken.ThrowIfCancellationRequested()
            Dim updatedMasters As New List(Of String)
            ' UPDLOCK and HOLDLOCK keep the item master row locked until commit, so no other
            ' writer can change the cost between this read and the update.
            Using itemHead = ReadInventoryCostTable(connection, transaction,
                    "SELECT ItemID, ItemCostRate, ItemAverageCost FROM dbo.ItemHeadTbl WITH (UPDLOCK, HOLDLOCK) WHERE ItemCode=@ItemCode",
                    New SqlClient.SqlParameter("@ItemCode", SqlDbType.VarChar, 100) With {.Value = plan.ItemCode})
                ' Exactly one master row is required. A missing or duplicated item code stops the
                ' save and rolls back the movement updates above.
                If itemHead.Rows.Count <> 1 Then Throw New InvalidOperationException("The item cost master is missing or duplicated.")
                Dim itemRow = itemHead.Rows(0)
                Dim unitCost = InventoryCostMoney(InventoryFocAverage(plan.Pools.Values))
                ' Old and new costs are recorded in invariant culture for the log notes, before
                ' the row values are overwritten.
                updatedMasters.Add("Item cost " & Convert.ToString(itemRow("ItemCostRate"), Globalization.CultureInfo.InvariantCulture) & " -> " & unitCost.ToString(Globalization.CultureInfo.InvariantCulture))
                ' ItemCostRate and ItemAverageCost both receive the same averaged unit cost.
                itemRow("ItemCostRate") = unitCost
                itemRow("ItemAverageCost") = unitCost
                ExecuteInventoryCostUpdate(connection, transaction, "ItemHeadTbl", "ItemID", itemRow, {"ItemCostRate", "ItemAverageCost"})
            End Using

            ' Every batch of the item receives the same unit cost. An item with no batches simply
            ' skips this loop without error.
            Using batchHead = ReadInventoryCostTable(connection, transaction,
                    "SELECT BatchID, BatchCode, BatchCost FROM dbo.BatchHead WITH (UPDLOCK, HOLDLOCK) WHERE BatchItemCode=@ItemCode",
                    New SqlClient.SqlParameter("@ItemCode", SqlDbType.VarChar, 100) With {.Value = plan.ItemCode})
                ' Recomputed from the same pools, so it equals the item cost written above.
                Dim unitCost = InventoryCostMoney(InventoryFocAverage(plan.Pools.Values))
                For Each batchRow As DataRow In batchHead.Rows
                    updatedMasters.Add("Batch " & InventoryCostText(batchRow, "BatchCode") & " cost " & Convert.ToString(batchRow("BatchCost"), Globalization.CultureInfo.InvariantCulture) & " -> " & unitCost.ToString(Globalization.CultureInfo.InvariantCulture))
                    batchRow("BatchCost") = unitCost
                    ExecuteInventoryCostUpdate(connection, transaction, "BatchHead", "BatchID", batchRow, {"BatchCost"})
                Next
            End Using

            ' The audit row is inserted inside the same transaction, so a rollback also removes
            ' it.
            Using logCommand As New SqlClient.SqlCommand(
                    "INSERT dbo.ActivityMonitor2 (AMDate,AMDateTime,AMPCName,AMUser,AMAction,AMBranch,AMVCType,AMVCName,AMVCNo,AMNotes) " &
                    "VALUES (@Date,@Time,@PC,@User,'FOC cost recalculation','All branches','Inventory','InventoryValueReport','',@Notes)",
                    connection, transaction)
                logCommand.Parameters.Add("@Date", SqlDbType.Date).Value = Date.Today
                logCommand.Parameters.Add("@Time", SqlDbType.VarChar, 100).Value = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
                logCommand.Parameters.Add("@PC", SqlDbType.VarChar, 150).Value = Environment.MachineName
                logCommand.Parameters.Add("@User", SqlDbType.VarChar, 100).Value = editor
                ' A size of -1 maps to varchar(max), so a long list of changed masters fits in the
                ' notes.
                logCommand.Parameters.Add("@Notes", SqlDbType.VarChar, -1).Value = "Item " & plan.ItemCode & "; weighted-average cost including FOC; all dates/branches; " & String.Join("; ", updatedMasters)
                logCommand.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Lists the distinct item codes that have a non-zero in or out quantity, excluding Delivery
    ''' Note and Receipt Note vouchers. ORDER BY makes the list stable, so the ordinal SequenceEqual
    ''' check in TrySaveAllInventoryFocPlans can compare two reads exactly.
    ''' </summary>
    Private Shared Function ReadInventoryFocItemCodes(connection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction) As List(Of String)
        Using table = ReadInventoryCostTable(connection, transaction,
                "SELECT MItemCode FROM dbo.TransactionsTBL WITH (UPDLOCK,HOLDLOCK) " &
                "WHERE (ISNULL(MQtyIN,0)<>0 OR ISNULL(MQtyOUT,0)<>0) " &
                "AND LTRIM(RTRIM(ISNULL(MVoucherType,''))) NOT IN ('Delivery Note','Receipt Note') GROUP BY MItemCode ORDER BY MItemCode")
            Dim codes As New List(Of String)
            For Each row As DataRow In table.Rows
                ' A NULL item code becomes an empty string, which the preparation loop reports as
                ' a problem instead of building a plan for it.
                codes.Add(If(row.IsNull("MItemCode"), "", CStr(row("MItemCode"))))
            Next
            Return codes
        End Using
    End Function

    ''' <summary>
    ''' Reads the code list in a short transaction that commits at once, so its locks are released
    ''' before preparation starts. Each item is then prepared separately through
    ''' TryPrepareInventoryFocPlan, and an item that fails to prepare is recorded as a problem
    ''' rather than stopping the run. On cancellation or any other error, the partly built plan is
    ''' disposed and only an error message is returned.
    ''' </summary>
    Private Shared Function TryPrepareAllInventoryFocPlans(connectionString As String, cancellationToken As CancellationToken, progress As IProgress(Of String)) As InventoryAllFocPreparation
        Dim allPlan As New InventoryAllFocPlan()
        Try
            Dim codes As List(Of String)
            Using connection As New SqlClient.SqlConnection(connectionString)
                connection.Open()
                Using transaction = connection.BeginTransaction(IsolationLevel.Serializable)
                    cancellationToken.ThrowIfCancellationRequested()
                    codes = ReadInventoryFocItemCodes(connection, transaction)
                    transaction.Commit()
                End Using
                allPlan.ItemCodes.AddRange(codes)
            End Using
            ' An empty list is treated as an error rather than as an empty plan, so there is never
            ' anything to confirm or save in that case.
            If allPlan.ItemCodes.Count = 0 Then Throw New InvalidOperationException("There are no items with cleared stock movements to recalculate.")

            For index = 0 To allPlan.ItemCodes.Count - 1
                cancellationToken.ThrowIfCancellationRequested()
                Dim itemCode = allPlan.ItemCodes(index)
                progress?.Report("Preparing " & (index + 1).ToString("N0") & " / " & allPlan.ItemCodes.Count.ToString("N0") & ": " & itemCode)
                cancellationToken.ThrowIfCancellationRequested()
                If String.IsNullOrWhiteSpace(itemCode) Then
                    allPlan.Problems.Add("A cleared stock movement has no item code. Correct its voucher and run again.")
                    Continue For
                End If
                ' The code list's transaction is already closed, so each item's preparation works
                ' on its own terms, and the save step later re-verifies both the list and each
                ' snapshot.
                Dim preparation = TryPrepareInventoryFocPlan(connectionString, itemCode)
                If preparation.Plan Is Nothing Then
                    allPlan.Problems.Add("Item " & itemCode & ": " & preparation.ErrorMessage)
                Else
                    allPlan.Items.Add(preparation.Plan)
                End If
            Next
            cancellationToken.ThrowIfCancellationRequested()
            ' Cancellation is checked one last time here, so a cancel after the final item still
            ' discards the whole preparation.
            Return New InventoryAllFocPreparation With {.Plan = allPlan}
        Catch oce As OperationCanceledException
            allPlan.Dispose()
            Return New InventoryAllFocPreparation With {.ErrorMessage = "Recalculation cancelled. No changes were saved."}
        Catch ex As Exception
            allPlan.Dispose()
            Return New InventoryAllFocPreparation With {.ErrorMessage = ex.Message}
        End Try
    End Function

    ''' <summary>
    ''' Saves the items one at a time. Items saved earlier stay committed if a later item fails or
    ''' the run is cancelled.
    ''' </summary>
    Private Shared Function TrySaveAllInventoryFocPlans(connectionString As String, plan As InventoryAllFocPlan, editor As String, cancellationToken As CancellationToken, progress As IProgress(Of String)) As InventoryAllFocResult
        ' RemainingCount starts at the item count and goes down after each attempt, whether it
        ' succeeds or fails. For example, cancelling during item 4 of 10 leaves it at 7, because
        ' the rethrow skips the decrement and item 4 is rolled back.
        Dim result As New InventoryAllFocResult With {.RemainingCount = plan.Items.Count}
        ' Preparation problems are carried over, so the final results list every item that was not
        ' saved.
        result.Problems.AddRange(plan.Problems)
        Try
            cancellationToken.ThrowIfCancellationRequested()
            Using connection As New SqlClient.SqlConnection(connectionString)
                connection.Open()
                Using transaction = connection.BeginTransaction(IsolationLevel.Serializable)
                    Dim currentCodes = ReadInventoryFocItemCodes(connection, transaction)
                    ' The codes must match the preview's list exactly, in order and with
                    ' case-sensitive comparison. On a mismatch, the exception is caught below as
                    ' StopReason before any item is saved.
                    If Not currentCodes.SequenceEqual(plan.ItemCodes, StringComparer.Ordinal) Then Throw New DBConcurrencyException("The stock item list changed after the preview. Recalculate all items again.")
                    transaction.Commit()
                End Using
            End Using

            For index = 0 To plan.Items.Count - 1
                cancellationToken.ThrowIfCancellationRequested()
                Dim itemPlan = plan.Items(index)
                progress?.Report("Saving " & (index + 1).ToString("N0") & " / " & plan.Items.Count.ToString("N0") & ": " & itemPlan.ItemCode)
                cancellationToken.ThrowIfCancellationRequested()
                Try
                    ' Each call opens its own connection and transaction, so a failure here leaves
                    ' only this item unchanged.
                    SaveInventoryFocPlan(connectionString, itemPlan, editor, cancellationToken)
                    result.SavedItems.Add(itemPlan.ItemCode)
                Catch oce As OperationCanceledException
                    ' Cancellation is rethrown so the outer handler marks the whole run as
                    ' cancelled, instead of recording it as one item's problem.
                    Throw
                Catch ex As Exception
                    result.Problems.Add("Item " & itemPlan.ItemCode & ": " & ex.Message)
                End Try
                result.RemainingCount -= 1
            Next
        Catch oce As OperationCanceledException
            result.Cancelled = True
        Catch ex As Exception
            result.StopReason = ex.Message
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Builds the confirmation text by comparing each plan's recalculated values with its snapshot.
    ''' The Out totals use only movements whose recalculated row has a positive MQtyOUT.
    ''' </summary>
    Private Shared Function InventoryAllFocPreview(plan As InventoryAllFocPlan) As String
        Dim movementCount As Integer
        Dim changedMovementCount As Integer
        Dim currentOutValue As Decimal
        Dim projectedOutValue As Decimal
        Dim vouchers As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each item In plan.Items
            For Each movementId In item.Movements
                Dim valueRow = item.Values.Rows.Find(movementId)
                Dim baseRow = item.Snapshot.Rows.Find(movementId)
                movementCount += 1
                ' Counts a movement once when any of the FocCostFields differs, however many
                ' fields changed.
                If FocCostFields.Any(Function(field) Not Object.Equals(valueRow(field), baseRow(field))) Then changedMovementCount += 1
                If InventoryTrackingDecimal(valueRow, "MQtyOUT") > 0 Then
                    currentOutValue += InventoryMovementValue(InventoryTrackingDecimal(baseRow, "MTotalCost"))
                    projectedOutValue += InventoryTrackingDecimal(valueRow, "MTotalCost")
                End If
                ' The receiving side of a stock transfer (MQtyIN > 0) is counted under the
                ' destination branch, and every other movement under its own branch.
                Dim accountCode = If(InventoryCostSameText(InventoryCostText(valueRow, "MVoucherType"), "Stock Transfer") AndAlso InventoryTrackingDecimal(valueRow, "MQtyIN") > 0, InventoryCostText(valueRow, "MDestinationBranch"), InventoryCostText(valueRow, "MBranch"))
                Dim voucherNumber = InventoryCostText(valueRow, "MVoucherName")
                ' Length prefixes keep the parts distinct. For example, branch "AB" with voucher
                ' "C" gives "2:AB1:C", while "A" with "BC" gives "1:A2:BC". Without them, both
                ' would join to "ABC". The set ignores case, so vouchers that differ only in
                ' letter case count once.
                vouchers.Add(accountCode.Length.ToString(Globalization.CultureInfo.InvariantCulture) & ":" & accountCode & voucherNumber.Length.ToString(Globalization.CultureInfo.InvariantCulture) & ":" & voucherNumber & ":" & valueRow("MInvNo").ToString())
            Next
        Next
        Return "Recalculate ALL items with cleared stock movements across ALL dates and branches in the selected database." & Environment.NewLine &
            "Current report filters do not limit this operation. Pending notes are excluded." & Environment.NewLine &
            plan.Items.Count.ToString("N0") & " items; " & vouchers.Count.ToString("N0") & " vouchers; " & movementCount.ToString("N0") & " movements." & Environment.NewLine &
            changedMovementCount.ToString("N0") & " movements have cost-field changes." & Environment.NewLine &
            "Total Out Value (including transfers): " & currentOutValue.ToString("N3") & " -> " & projectedOutValue.ToString("N3") & Environment.NewLine &
            "The same FOC calculation updates movement/unit costs, voucher totals, Inventory entries and item/batch costs." & Environment.NewLine &
            plan.Problems.Count.ToString("N0") & " item(s) need attention and will not be saved; their reasons appear in the final results." & Environment.NewLine &
            "Each item saves separately, just like the individual button. Failed items are left unchanged and processing continues." & Environment.NewLine &
            "Cancel stops the remaining items; items already saved stay saved. Save these changes?"
    End Function

    ''' <summary>
    ''' Builds the one-line summary. For example, a cancelled run with 5 saved, 2 problems and 3
    ''' remaining gives "Cancelled. 5 items saved; 2 need attention; 3 not processed."
    ''' </summary>
    Private Shared Function InventoryAllFocResultSummary(result As InventoryAllFocResult) As String
        Return (If(result.Cancelled, "Cancelled. ", "")) &
            result.SavedItems.Count.ToString("N0") & " items saved; " &
            result.Problems.Count.ToString("N0") & " need attention; " &
            result.RemainingCount.ToString("N0") & " not processed."
    End Function

    ''' <summary>
    ''' Lists the summary first, then guidance lines chosen by which counts are non-zero, then the
    ''' saved item codes and the problem texts. A reload error, when passed, adds a line asking for
    ''' the report to be reloaded.
    ''' </summary>
    Private Shared Function InventoryAllFocResultText(result As InventoryAllFocResult, reloadError As String) As String
        Dim lines As New List(Of String) From {InventoryAllFocResultSummary(result), ""}
        If result.SavedItems.Count > 0 Then
            lines.Add("Saved items and their related vouchers, Inventory entries and cost masters remain saved. Reload any open financial reports.")
        Else
            lines.Add("No changes were saved.")
        End If
        If result.Problems.Count > 0 Then lines.Add("Items needing attention were left unchanged. Correct the reasons below and run again; saved items can be recalculated again safely.")
        If result.RemainingCount > 0 Then lines.Add("Items not processed were left unchanged. Run again to finish them.")
        If result.StopReason IsNot Nothing Then lines.Add("Stopped: " & result.StopReason)
        If reloadError IsNot Nothing Then lines.Add("Reload the report before using its totals. " & reloadError)
        If result.SavedItems.Count > 0 Then
            lines.Add(Environment.NewLine & "SAVED ITEMS")
            lines.AddRange(result.SavedItems)
        End If
        If result.Problems.Count > 0 Then
            lines.Add(Environment.NewLine & "ITEMS NEEDING ATTENTION (not saved)")
            ' Each problem gets an extra trailing newline, so problems are separated by a blank
            ' line in the text box.
            lines.AddRange(result.Problems.Select(Function(problem) problem & Environment.NewLine))
        End If
        Return String.Join(Environment.NewLine, lines)
    End Function

    ''' <summary>
    ''' Returns the dialog without showing or disposing it. The caller owns it, as
    ''' ShowInventoryAllFocResult does with Using.
    ''' </summary>
    Private Shared Function CreateInventoryAllFocResultDialog(result As InventoryAllFocResult, reloadError As String) As Form
        Dim dialog As New Form With {
            .Text = "Recalculate all items - results",
            .StartPosition = FormStartPosition.CenterParent,
            .Size = New Size(760, 480),
            .MinimumSize = New Size(520, 300),
            .MinimizeBox = False,
            .MaximizeBox = False,
            .ShowInTaskbar = False,
            .Padding = New Padding(10),
            .Font = New Font("Segoe UI", 9)
        }
        Dim resultText As New TextBox With {
            .Name = "FocResultsText",
            .Dock = DockStyle.Fill,
            .Multiline = True,
            .ReadOnly = True,
            .ScrollBars = ScrollBars.Vertical,
            .WordWrap = True,
            .BackColor = Color.White,
            .Text = InventoryAllFocResultText(result, reloadError)
        }
        Dim closeButton As New Button With {
            .Text = "Close",
            .Dock = DockStyle.Bottom,
            .Height = 34,
            .DialogResult = DialogResult.OK
        }
        ' The Fill text box is added before the Bottom button. Docking lays out the control added
        ' last first, so the button takes its strip and the text fills the rest.
        dialog.Controls.Add(resultText)
        dialog.Controls.Add(closeButton)
        ' The button is both the Accept and Cancel button, so Enter and Esc each close the dialog.
        dialog.AcceptButton = closeButton
        dialog.CancelButton = closeButton
        dialog.ActiveControl = closeButton
        Return dialog
    End Function

    Private Sub ShowInventoryAllFocResult(result As InventoryAllFocResult, reloadError As String)
        Using dialog = CreateInventoryAllFocResultDialog(result, reloadError)
            dialog.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Blocks closing the form while a recalculation is running.
    ''' </summary>
    Private Sub InventoryCostRecalculation_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If inventoryCostRecalculating Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' Uses the text of the MDI parent's UserLBL only when exactly one such control is found and it
    ''' is not blank. Otherwise it falls back to the Windows account name.
    ''' </summary>
    Private Function InventoryCostEditor() As String
        If MdiParent IsNot Nothing Then
            Dim found = MdiParent.Controls.Find("UserLBL", True)
            If found.Length = 1 AndAlso Not String.IsNullOrWhiteSpace(found(0).Text) Then Return found(0).Text
        End If
        Return Environment.UserName & " (Windows)"
    End Function

    Private Sub InventoryTracking_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles TransactionsTBLDataGridView.CellValidating, UnclearedTransactionsDataGridView.CellValidating
        Dim grid = DirectCast(sender, DataGridView)
        ' Skips validation while the handler itself is rewriting rows, when the cell has no
        ' pending edit, and for header indices.
        If inventoryTrackingValuesUpdating OrElse Not grid.IsCurrentCellDirty OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        ' Only columns that InventoryTrackingValueQuantityField maps to a quantity field are
        ' handled; every other column validates normally.
        Dim field = InventoryTrackingValueQuantityField(grid.Columns(e.ColumnIndex))
        If field Is Nothing Then Return
        ' When focus has moved to the recalculation checkbox, the edit is discarded rather than
        ' validated.
        If ShowRecalculationCheckBox.Focused Then
            grid.CancelEdit()
            Return
        End If
        If Not ShowRecalculationCheckBox.Checked Then
            ' Setting e.Cancel keeps the user in the cell, so the edit can be corrected or escaped
            ' but not committed.
            e.Cancel = True
            Return
        End If
        If Not RequireInventoryValueAdmin(False) Then
            e.Cancel = True
            Return
        End If
        Dim view = TryCast(grid.Rows(e.RowIndex).DataBoundItem, DataRowView)
        Dim enteredCost As Decimal
        If Not TryParseInventoryTrackingCost(e.FormattedValue, enteredCost) Then
            e.Cancel = True
            MessageBox.Show(Me, "Enter a valid amount with no more than four decimal places, within the database money range. Values are rounded to three decimals before saving.", "Inventory Tracking", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Dim updatedIds As List(Of Integer)
        Try
            ' The row must belong to the currently loaded tracking table, have a positive MID, and
            ' have a non-zero quantity in the edited column. No quantity operation may be in
            ' progress. Otherwise the grid is stale for editing.
            If view Is Nothing OrElse view.Row.Table IsNot inventoryTrackingTable OrElse inventoryTrackingContext Is Nothing OrElse quantityCancellation IsNot Nothing OrElse view.Row.IsNull("MID") OrElse CInt(view("MID")) <= 0 OrElse InventoryTrackingDecimal(view.Row, field) = 0D Then
                Throw New InvalidOperationException("Reload the item's transactions before editing this value.")
            End If
            ' An unchanged cost returns early without saving and without touching any rows.
            If enteredCost = InventoryTrackingDecimal(view.Row, "MTotalCost") Then Return
            ' The save uses the connection string the rows were loaded from. It must still match
            ' the database selected on Form1.
            If String.IsNullOrEmpty(inventoryTrackingConnectionString) OrElse Not String.Equals(inventoryTrackingConnectionString, Form1.DTConText.Text, StringComparison.Ordinal) Then
                Throw New InvalidOperationException("The database selection changed. Reload the item's transactions before editing.")
            End If
            updatedIds = SaveInventoryTrackingCost(inventoryTrackingConnectionString, view.Row, enteredCost, InventoryCostEditor())
        Catch ex As Exception
            e.Cancel = True
            MessageBox.Show(Me, "The value could not be saved. The displayed transaction has not been changed." & Environment.NewLine & ex.Message, "Inventory Tracking", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        ' The save has committed at this point. The loop below only mirrors it in the bound table.
        inventoryTrackingValueSaved = True
        ' Turning on the updating flag makes the guard at the top of this handler return at once
        ' while rows are rewritten.
        inventoryTrackingValuesUpdating = True
        Try
            For Each row As DataRow In inventoryTrackingTable.Rows
                ' Every row the save reported, not just the edited one, gets the entered cost.
                If updatedIds.Contains(CInt(row("MID"))) Then
                    row("MTotalCost") = enteredCost
                    ' AcceptChanges makes the new cost the row's original value, so the row is not
                    ' treated as a pending change.
                    row.AcceptChanges()
                End If
            Next
        Finally
            inventoryTrackingValuesUpdating = False
        End Try
    End Sub

    ''' <summary>
    ''' Shows MQtyIN, MQtyOUT and MTotalCost as the decimals returned by InventoryTrackingDecimal. A
    ''' movement with no in or out quantity shows a cost of 0. For example, a stored cost of 12.5
    ''' with both quantities 0 displays as 0.
    ''' </summary>
    Private Sub InventoryTracking_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles TransactionsTBLDataGridView.CellFormatting, UnclearedTransactionsDataGridView.CellFormatting
        If Not inventoryTrackingInitialized OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        Dim grid = DirectCast(sender, DataGridView)
        Dim field = grid.Columns(e.ColumnIndex).DataPropertyName
        If field <> "MQtyIN" AndAlso field <> "MQtyOUT" AndAlso field <> "MTotalCost" Then Return
        Dim view = TryCast(grid.Rows(e.RowIndex).DataBoundItem, DataRowView)
        If view Is Nothing Then Return
        Dim value = InventoryTrackingDecimal(view.Row, field)
        If field = "MTotalCost" AndAlso InventoryTrackingDecimal(view.Row, "MQtyIN") = 0D AndAlso InventoryTrackingDecimal(view.Row, "MQtyOUT") = 0D Then value = 0D
        e.Value = value
        ' FormattingApplied stays False, so the grid still applies the column's format to the
        ' replaced value.
        e.FormattingApplied = False
    End Sub

    ''' <summary>
    ''' Selects the item's movements in two date ranges, the opening range and the period range,
    ''' ordered by date and then MID. The branch filter is added only when the context is not set to
    ''' all branches. The caller owns and disposes the returned command.
    ''' </summary>
    Private Shared Function CreateInventoryTrackingCommand(connection As SqlClient.SqlConnection, itemCode As String, context As InventoryPrintContext) As SqlClient.SqlCommand
        Dim command As New SqlClient.SqlCommand("SELECT MID, MDate, MVoucherName, MVoucherType, MInvNo, MBranch, MSlNo, MItemName, MItemCode, MQtyIN, MQtyOUT, MFreeQty, MTotalCost, MProcessStatus, MQty, MModeOfItem, MDestinationBranch FROM TransactionsTBL WHERE MItemCode = @ItemCode " & If(context.AllBranches, String.Empty, "AND MBranch = @Branch ") & "AND ((MDate >= @OpeningStart AND MDate < @OpeningEnd) OR (MDate >= @PeriodStart AND MDate < @PeriodEnd)) ORDER BY MDate, MID", connection)
        command.Parameters.Add("@ItemCode", SqlDbType.VarChar, 100).Value = itemCode
        If Not context.AllBranches Then command.Parameters.Add("@Branch", SqlDbType.VarChar, 50).Value = context.Branch
        command.Parameters.Add("@OpeningStart", SqlDbType.Date).Value = context.OpeningStart
        ' Each range end is moved forward one day and compared with <. This keeps the whole end
        ' date: an end of day D matches all rows dated before D + 1.
        command.Parameters.Add("@OpeningEnd", SqlDbType.Date).Value = context.OpeningEnd.AddDays(1)
        command.Parameters.Add("@PeriodStart", SqlDbType.Date).Value = context.PeriodStart
        command.Parameters.Add("@PeriodEnd", SqlDbType.Date).Value = context.PeriodEnd.AddDays(1)
        Return command
    End Function

End Class
End Namespace
