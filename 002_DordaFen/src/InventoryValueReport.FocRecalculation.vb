' Recalculates one tracked item's cost history, including free units, and then refreshes the
' report. The button handler rejects the request during other work or after a database change. It
' builds a recalculation plan off the UI thread and shows old and new out values for confirmation.
' It then applies the plan and reloads the tracking and report data. A cell edit in either
' tracking grid recomputes values, and it refreshes the report only when the shared saved flag is
' set.
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Net.Http
Imports System.Runtime.InteropServices
Imports System.Web.Script.Serialization
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports System.Printing

Namespace Global.DordaFen
Partial Public Class InventoryValueReport
    Inherits Form

    Private Async Sub RecalculateFocCostBtn_Click(sender As Object, e As EventArgs) Handles RecalculateFocCostBtn.Click
        ' Exits silently while a recalculation or quantity operation is running, or when the
        ' recalculation option is unchecked.
        If inventoryCostRecalculating OrElse quantityCancellation IsNot Nothing OrElse Not ShowRecalculationCheckBox.Checked Then
            Exit Sub
        End If
        If Not RequireInventoryValueAdmin(False) Then
            Exit Sub
        End If
        If inventoryTrackingContext Is Nothing OrElse inventoryTrackingTable Is Nothing Then
            MessageBox.Show(Me, "Track an item before recalculating its cost.", "Inventory Value Report", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' These values are captured before any await, so background work uses the loaded item and
        ' connection, not later field values.
        Dim connectionStr = inventoryTrackingConnectionString
        Dim itemCode = inventoryTrackingItemCode
        Dim hasInventoryCostEditor = InventoryCostEditor()

        ' The ordinal comparison with the main form's current connection text makes sure the
        ' tracked rows came from the database that will be written.
        If String.IsNullOrEmpty(connectionStr) OrElse Not String.Equals(connectionStr, Form1.DTConText.Text, StringComparison.Ordinal) Then
            MessageBox.Show(Me, "The database selection changed. Reload the item first.", "Inventory Value Report", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' This is set before the first await, so a second click fails the guard above; Finally
        ' always clears it and the loading state.
        inventoryCostRecalculating = True
        SetInventoryReportLoading(True)
        Try
            Dim focPreparation = Await Task.Run(Function() loadInventoryFocPreparation(connectionStr, itemCode, hasInventoryCostEditor))
            ' A missing plan means preparation produced nothing to apply, and its ErrorMessage is
            ' shown as information rather than as an error.
            If focPreparation.Plan Is Nothing Then
                MessageBox.Show(Me, focPreparation.ErrorMessage, "Inventory cost recalculation", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Try
            End If

            ' The plan is disposed on leaving this block, including through the early Exit Try
            ' paths.
            Using foc = focPreparation.Plan
                Dim batchMovements = foc.Movements.Select(Function(index) foc.Table.Rows(index)).ToList()
                ' Only outgoing rows are summed: old values come from the plan's original cost and
                ' new ones from MTotalCost. Example: two out rows that were 10 and 5 and are now
                ' 12 and 4 show 15.000 -> 16.000.
                Dim oldTotalOutValue = batchMovements.Where(Function(r) InventoryTrackingDecimal(r, "MQtyOUT") > 0D).Sum(Function(r) foc.OriginalTotalCost(r))
                Dim newTotalOutValue = batchMovements.Where(Function(r) InventoryTrackingDecimal(r, "MQtyOUT") > 0D).Sum(Function(r) InventoryTrackingDecimal(r, "MTotalCost"))
                ' A row counts as changed when it has an original version and any column differs
                ' from that version.
                Dim changedVoucherCount = batchMovements.Where(Function(r) r.HasVersion(DataRowVersion.Original) AndAlso foc.Table.Columns.Cast(Of DataColumn)().Any(Function(c) Not Object.Equals(r(c, DataRowVersion.Original), r(c)))).Count()
                Dim recalculationMessage = "Item: " & itemCode & Environment.NewLine &
                    "Recalculate this item's complete cleared history across ALL dates and branches, including linked transfers." & Environment.NewLine &
                    "Receipt totals stay the same, rounded to 3 decimals. Paid and free units share the item's average cost within each branch, across batch codes. Pending notes are excluded." & Environment.NewLine &
                    batchMovements.Count.ToString("N0") & " movements; " & changedVoucherCount.ToString("N0") & " with cost-field changes." & Environment.NewLine &
                    "Total Out Value (including transfers): " & oldTotalOutValue.ToString("N3") & " -> " & newTotalOutValue.ToString("N3") & Environment.NewLine &
                    "This also updates voucher totals, Inventory ledgers and item/batch unit costs. Save these changes?"
                ' The second button is the default, so pressing Enter declines and nothing is
                ' saved.
                If MessageBox.Show(Me, recalculationMessage, "Recalculate cost including FOC", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
                    Exit Try
                End If

                ' The database selection is checked again because it may change while the dialog
                ' is open. Throwing sends the message to the outer error box.
                If Not String.Equals(connectionStr, Form1.DTConText.Text, StringComparison.Ordinal) Then
                    Throw New InvalidOperationException("The database selection changed. Reload the item first.")
                End If
                If Not RequireInventoryValueAdmin(False) Then
                    Exit Try
                End If

                ' A non-null result is an error message, and Nothing means the changes were saved.
                Dim recalculationError = Await Task.Run(Function() applyInventoryFoc(foc))
                If recalculationError IsNot Nothing Then
                    MessageBox.Show(Me, recalculationError, "Inventory cost recalculation", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Try
                End If
            End Using

            Dim trackingContext = inventoryTrackingContext
            Try
                ' The reload runs only after a successful apply, using the context snapshot taken
                ' just before.
                Dim refreshedTrackingTable = Await Task.Run(Function() LoadInventoryTrackingTable(trackingContext))
                BindInventoryTracking(refreshedTrackingTable, itemCode, trackingContext)
                Await RefreshInventoryReportAfterValueEditAsync()
            Catch reloadEx As Exception
                ' Clears the context and hides both grids with a filter that matches no rows, so
                ' stale costs are not shown after a save whose reload failed.
                inventoryTrackingContext = Nothing
                loadedInventoryPrintContext = Nothing
                TransactionsTBLBindingSource.Filter = "1 = 0"
                UnclearedTrackingBindingSource.Filter = "1 = 0"
                Throw New InvalidOperationException("Costs were saved, but the display could not reload. Track the item and reload the report again. " & reloadEx.Message, reloadEx)
            End Try
            MessageBox.Show(Me, "FOC cost recalculation saved. Reload any open financial reports to see the updated Inventory entries.", "Inventory Value Report", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Inventory cost recalculation", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            inventoryCostRecalculating = False
            SetInventoryReportLoading(False)
        End Try
    End Sub

    Private Async Sub InventoryTracking_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellEndEdit, UnclearedTransactionsDataGridView.CellEndEdit
        RefreshInventoryTrackingValues()
        ' The flag is cleared before the await, so the refresh for this save runs only once.
        If inventoryTrackingValueSaved Then
            inventoryTrackingValueSaved = False
            Await RefreshInventoryReportAfterValueEditAsync()
        End If
    End Sub

End Class
End Namespace
