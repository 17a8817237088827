' Drives the form's two stock-movement grids (cleared movements, and uncleared delivery and
' receipt notes) and the helpers for saving a corrected movement cost. InitializeInventoryTracking
' must run first: it formats the grids, points both binding sources at filtered, date-sorted views
' of TransactionsTBL and sets the flag that RefreshInventoryTrackingValues checks. Each refresh
' walks one grid in chronological order, writes In/Out value, FOC and running-balance cells, then
' fills that section's title and totals labels. The edit handlers open a value cell only under
' several conditions and seed it from MTotalCost. The cost helpers parse the edit, build a
' concurrency-checked UPDATE and recompute the row's derived cost and profit fields.
Imports System.Data.SqlClient
Imports System.Threading
Imports System.ComponentModel
Imports System.Globalization

Namespace Global.DordaFen
Partial Public Class InventoryValueReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends one row to a print table and advances rowOrder by reference, so successive calls for
    ''' a group number their rows 0, 1, 2. The prefix selects the source columns: with "Total" it
    ''' reads TotalInQty, TotalOutQty, TotalQty, TotalInValue, TotalOutValue and TotalValue.
    ''' </summary>
    Private Shared Sub AddInventoryPrintRow(
        table As DataTable,
        item As DataRowView,
        groupNumber As Integer,
        ByRef rowOrder As Integer,
        identity As String,
        prefix As String,
        label As String,
        pending As Boolean,
        grandTotal As Boolean)
        Dim row As DataRow = table.NewRow()
        row("GroupNumber") = groupNumber
        row("RowOrder") = rowOrder
        ' Only a group's first row (rowOrder 0) carries the identity text. Later rows repeat the
        ' item code, or show the continued grand-total caption.
        row("Identity") = If(rowOrder = 0,
                             identity,
                             If(grandTotal, "GRAND TOTAL (continued)", Convert.ToString(item("ItemCode"))))
        row("Period") = label
        row("IsGrandTotal") = grandTotal
        row("IsPending") = pending
        ' Every prefix beginning with "Total" marks a balance row, but only the exact prefix
        ' "Total" marks the cost row that also gets a unit cost.
        row("IsBalance") = prefix.StartsWith("Total", StringComparison.Ordinal)
        row("IsCostRow") = prefix = "Total"
        row("QtyIn") = item(prefix & "InQty")
        row("QtyOut") = item(prefix & "OutQty")
        row("QtyNet") = item(prefix & "Qty")
        row("ValueIn") = item(prefix & "InValue")
        row("ValueOut") = item(prefix & "OutValue")
        row("ValueNet") = item(prefix & "Value")
        row("UnitCost") = If(prefix = "Total", item(InventoryCostPerUnitColumn), DBNull.Value)
        table.Rows.Add(row)
        rowOrder += 1
    End Sub

    ''' <summary>
    ''' Releases the print table held by the form when the form is disposed.
    ''' </summary>
    Private Sub InventoryPrinting_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If inventoryPrintedTable IsNot Nothing Then inventoryPrintedTable.Dispose()
    End Sub

    ''' <summary>
    ''' Skipped in the designer, and runs once per form because of the initialized flag.
    ''' </summary>
    Private Sub InitializeInventoryTracking()
        If DesignMode OrElse LicenseManager.UsageMode = LicenseUsageMode.Designtime Then
            Exit Sub
        End If
        If inventoryTrackingInitialized Then
            Exit Sub
        End If

        Dim trackingGrids() As DataGridView = {TransactionsTBLDataGridView, UnclearedTransactionsDataGridView}
        Dim i As Integer = 0
        Do While i < trackingGrids.Length
            Dim grid As DataGridView = trackingGrids(i)
            For Each column As DataGridViewColumn In grid.Columns
                ' True when the column is bound to MQtyIN, MQtyOUT or MTotalCost, or is unbound.
                ' Those columns show three decimals, and an empty cell shows zero formatted in the
                ' current culture.
                If Not (column.DataPropertyName <> "MQtyIN" AndAlso column.DataPropertyName <> "MQtyOUT" AndAlso column.DataPropertyName <> "MTotalCost") OrElse
                   String.IsNullOrEmpty(column.DataPropertyName) Then
                    column.DefaultCellStyle.Format = "N3"
                    column.DefaultCellStyle.NullValue = 0D.ToString("N3", CultureInfo.CurrentCulture)
                End If
                ' Unbound columns hold values written by the refresh. They are typed Decimal and
                ' cannot be sorted, because their contents depend on the date-and-MID order the
                ' refresh computes.
                If String.IsNullOrEmpty(column.DataPropertyName) Then
                    column.ValueType = GetType(Decimal)
                    column.SortMode = DataGridViewColumnSortMode.NotSortable
                End If
            Next column
            i += 1
        Loop

        InValue.ToolTipText = "Check 'Enable editing and recalculation' to edit when In Qty is nonzero. Enter or leave the cell to save; Esc cancels. Values are rounded to three decimals before saving."
        OutValue.ToolTipText = "Check 'Enable editing and recalculation' to edit when Out Qty is nonzero. Enter or leave the cell to save; Esc cancels. Values are rounded to three decimals before saving."
        ComBalance.ToolTipText = "Running cleared In Value minus Out Value, ordered by date and transaction ID."
        UnclearedInValue.ToolTipText = InValue.ToolTipText
        UnclearedOutValue.ToolTipText = OutValue.ToolTipText
        UnclearedBalance.ToolTipText = "Running uncleared In Value minus Out Value, separate from cleared movements."

        ' The uncleared grid gets its own DataView over the same table, so its filter and sort
        ' stay independent of TransactionsTBLBindingSource.
        UnclearedTrackingBindingSource.DataMember = String.Empty
        UnclearedTrackingBindingSource.DataSource = New DataView(DordaFenDBDataSet.TransactionsTBL)
        ' Cleared movements are every voucher type except delivery and receipt notes. A null type
        ' is compared as an empty string after trimming, so it stays in the cleared list.
        TransactionsTBLBindingSource.Filter = "NOT (Trim(IsNull([MVoucherType], '')) IN ('Delivery Note', 'Receipt Note'))"
        UnclearedTrackingBindingSource.Filter = TrackingUnclearedFilter
        ' Plain column names: Mono's BindingSource finds no column written in brackets.
        TransactionsTBLBindingSource.Sort = "MDate ASC, MID ASC"
        UnclearedTrackingBindingSource.Sort = "MDate ASC, MID ASC"
        ' The flag must be set before refreshing, since the refresh exits while it is False.
        inventoryTrackingInitialized = True
        RefreshInventoryTrackingValues()
    End Sub

    ''' <summary>
    ''' A null field counts as zero, so missing quantities or costs add nothing to totals.
    ''' </summary>
    Private Shared Function InventoryTrackingDecimal(row As DataRow, fieldName As String) As Decimal
        If row.IsNull(fieldName) Then Return 0D
        Return CDec(row(fieldName))
    End Function

    ''' <summary>
    ''' Rounds to three decimals, halves away from zero: 1.2345 becomes 1.235 and -1.0005 becomes
    ''' -1.001.
    ''' </summary>
    Private Shared Function InventoryMovementValue(value As Decimal) As Decimal
        Return Math.Round(value, 3, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' Writing cell values can raise grid events that call back in here. The updating flag blocks
    ''' that re-entry and also makes CellBeginEdit cancel. Finally clears it even if a section
    ''' throws.
    ''' </summary>
    Private Sub RefreshInventoryTrackingValues()
        If Not inventoryTrackingInitialized OrElse inventoryTrackingValuesUpdating OrElse IsDisposed OrElse Disposing Then
            Exit Sub
        End If

        inventoryTrackingValuesUpdating = True
        Try
            RefreshInventoryTrackingSection(TransactionsTBLDataGridView, InValue, OutValue, ComBalance, FocInQty, FocOutQty, TrackingClearedTitle, TrackingClearedTotals, "Cleared movements")
            RefreshInventoryTrackingSection(UnclearedTransactionsDataGridView, UnclearedInValue, UnclearedOutValue, UnclearedBalance, UnclearedFocInQty, UnclearedFocOutQty, TrackingUnclearedTitle, TrackingUnclearedTotals, "Uncleared delivery / receipt notes")
        Finally
            inventoryTrackingValuesUpdating = False
        End Try
    End Sub

    Private Sub RefreshInventoryTrackingSection(grid As DataGridView, inColumn As DataGridViewColumn, outColumn As DataGridViewColumn, balanceColumn As DataGridViewColumn, focInColumn As DataGridViewColumn, focOutColumn As DataGridViewColumn, title As Label, totals As Label, caption As String)
        ' Skips the new-row placeholder and unbound rows, then orders by MDate (null dates first,
        ' as Date.MinValue) and then MID. The balance is therefore chronological whatever column
        ' the user sorted the grid by.
        Dim rows = grid.Rows.Cast(Of DataGridViewRow)().
            Select(Function(gridRow) New With {.GridRow = gridRow, .Source = TryCast(gridRow.DataBoundItem, DataRowView)}).
            Where(Function(entry) Not entry.GridRow.IsNewRow AndAlso entry.Source IsNot Nothing).
            OrderBy(Function(entry) If(entry.Source.Row.IsNull("MDate"), Date.MinValue, CDate(entry.Source("MDate")))).
            ThenBy(Function(entry) CInt(entry.Source("MID"))).
            ToList()

        Dim inQuantity As Decimal = 0D
        Dim outQuantity As Decimal = 0D
        Dim inFocQuantity As Decimal = 0D
        Dim outFocQuantity As Decimal = 0D
        Dim inValueTotal As Decimal = 0D
        Dim outValueTotal As Decimal = 0D
        For Each entry In rows
            Dim row = entry.Source.Row
            Dim movementInQuantity = InventoryTrackingDecimal(row, "MQtyIN")
            Dim movementOutQuantity = InventoryTrackingDecimal(row, "MQtyOUT")
            Dim movementBaseValue = InventoryMovementValue(InventoryTrackingDecimal(row, "MTotalCost"))
            Dim movementFocQuantity = InventoryTrackingDecimal(row, "MFreeQty")
            ' A movement's cost and free quantity go to the In side when MQtyIN is nonzero and to
            ' the Out side when MQtyOUT is nonzero. With MQtyIN 10, MQtyOUT 0 and MTotalCost
            ' 125.4567, In value is 125.457 and Out value is 0. If both quantities are nonzero,
            ' the cost is counted on both sides.
            Dim movementFocInQuantity = If(movementInQuantity <> 0D, movementFocQuantity, 0D)
            Dim movementFocOutQuantity = If(movementOutQuantity <> 0D, movementFocQuantity, 0D)
            Dim movementInValue = If(movementInQuantity <> 0D, movementBaseValue, 0D)
            Dim movementOutValue = If(movementOutQuantity <> 0D, movementBaseValue, 0D)
            inQuantity += movementInQuantity
            outQuantity += movementOutQuantity
            inFocQuantity += movementFocInQuantity
            outFocQuantity += movementFocOutQuantity
            inValueTotal += movementInValue
            outValueTotal += movementOutValue

            entry.GridRow.Cells(inColumn.Name).Value = movementInValue
            entry.GridRow.Cells(outColumn.Name).Value = movementOutValue
            entry.GridRow.Cells(focInColumn.Name).Value = movementFocInQuantity
            entry.GridRow.Cells(focOutColumn.Name).Value = movementFocOutQuantity
            ' Value cells accept edits only while recalculation is enabled and the matching
            ' quantity is nonzero.
            entry.GridRow.Cells(inColumn.Name).ReadOnly = (Not ShowRecalculationCheckBox.Checked) OrElse movementInQuantity = 0D
            entry.GridRow.Cells(outColumn.Name).ReadOnly = (Not ShowRecalculationCheckBox.Checked) OrElse movementOutQuantity = 0D
            ' Running balance after this row: with In values 100 then Out 40, the rows show 100
            ' and then 60.
            entry.GridRow.Cells(balanceColumn.Name).Value = inValueTotal - outValueTotal
            ' Rows dated on or before the context's opening end take the opening legend colour and
            ' later rows the current one. Without a context or a date, the row keeps its existing
            ' colours.
            If inventoryTrackingContext IsNot Nothing AndAlso
                Not row.IsNull("MDate") Then
                Dim isOpening = CDate(row("MDate")).Date <= inventoryTrackingContext.OpeningEnd
                entry.GridRow.DefaultCellStyle.BackColor = If(isOpening, TrackingOpeningLegend.BackColor, TrackingCurrentLegend.BackColor)
                entry.GridRow.DefaultCellStyle.ForeColor = Color.Black
            End If
        Next entry

        ' The count covers only the bound rows that were processed.
        title.Text = caption & "  (" & rows.Count.ToString("N0") & ")"
        totals.Text = $"In Qty: {inQuantity:N3}    Out Qty: {outQuantity:N3}    Net Qty: {inQuantity - outQuantity:N3}    FOC In Qty: {inFocQuantity:N3}    FOC Out Qty: {outFocQuantity:N3}" & Environment.NewLine &
            $"In Value: {inValueTotal:N3}    Out Value: {outValueTotal:N3}    Balance: {inValueTotal - outValueTotal:N3}"
    End Sub

    ''' <summary>
    ''' Rebinding rebuilds the grid rows, so the unbound value and balance cells must be rewritten.
    ''' </summary>
    Private Sub InventoryTracking_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles TransactionsTBLDataGridView.DataBindingComplete, UnclearedTransactionsDataGridView.DataBindingComplete
        RefreshInventoryTrackingValues()
    End Sub

    ''' <summary>
    ''' After a user sort the rows move, and each row's computed cells are written again. The
    ''' balance still follows date and MID order.
    ''' </summary>
    Private Sub InventoryTracking_Sorted(sender As Object, e As EventArgs) Handles TransactionsTBLDataGridView.Sorted, UnclearedTransactionsDataGridView.Sorted
        RefreshInventoryTrackingValues()
    End Sub

    ''' <summary>
    ''' Maps each editable value column, in either grid, to the quantity field that must be nonzero.
    ''' Every other column gives Nothing, which blocks editing.
    ''' </summary>
    Private Shared Function InventoryTrackingValueQuantityField(column As DataGridViewColumn) As String
        Select Case column.Name
            Case "InValue", "UnclearedInValue" : Return "MQtyIN"
            Case "OutValue", "UnclearedOutValue" : Return "MQtyOUT"
            Case Else : Return Nothing
        End Select
    End Function

    Private Sub InventoryTracking_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles TransactionsTBLDataGridView.CellBeginEdit, UnclearedTransactionsDataGridView.CellBeginEdit
        Dim grid = CType(sender, DataGridView)
        Dim quantityField = InventoryTrackingValueQuantityField(grid.Columns(e.ColumnIndex))
        Dim rowView = TryCast(grid.Rows(e.RowIndex).DataBoundItem, DataRowView)
        ' Cancels unless recalculation is enabled, the column is a value column, the row is bound,
        ' a tracking context exists and quantityCancellation is Nothing. It also cancels during a
        ' refresh.
        e.Cancel = Not (ShowRecalculationCheckBox.Checked AndAlso quantityField IsNot Nothing AndAlso rowView IsNot Nothing AndAlso inventoryTrackingContext IsNot Nothing AndAlso quantityCancellation Is Nothing) OrElse inventoryTrackingValuesUpdating
        If e.Cancel Then
            Exit Sub
        End If

        ' When RequireInventoryValueAdmin(False) returns False, the edit is cancelled.
        If Not RequireInventoryValueAdmin(False) Then
            e.Cancel = True
            Exit Sub
        End If

        ' Only rows of inventoryTrackingTable with a positive MID and a nonzero quantity in the
        ' matching field may be edited.
        e.Cancel = Not (rowView.Row.Table Is inventoryTrackingTable AndAlso
            Not rowView.Row.IsNull("MID") AndAlso
            CInt(rowView("MID")) > 0) OrElse
            InventoryTrackingDecimal(rowView.Row, quantityField) = 0D
    End Sub

    Private Sub InventoryTracking_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles TransactionsTBLDataGridView.EditingControlShowing, UnclearedTransactionsDataGridView.EditingControlShowing
        Dim grid = CType(sender, DataGridView)
        Dim editor = TryCast(e.Control, TextBox)
        If editor IsNot Nothing AndAlso grid.CurrentCell IsNot Nothing AndAlso InventoryTrackingValueQuantityField(grid.CurrentCell.OwningColumn) IsNot Nothing Then
            Dim rowView = TryCast(grid.CurrentRow.DataBoundItem, DataRowView)
            If rowView IsNot Nothing Then
                ' The editor starts from the stored MTotalCost rounded to three decimals, not from
                ' the displayed cell. The "0.000" pattern has no group separators, so 1234.5 shows
                ' as 1234.500 and parses back with the current culture.
                editor.Text = InventoryMovementValue(InventoryTrackingDecimal(rowView.Row, "MTotalCost")).ToString("0.000", CultureInfo.CurrentCulture)
                editor.SelectAll()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Accepts only a current-culture number inside the SQL Server money range with at most four
    ''' decimals. Such a value is then rounded to three: "12.3456" becomes 12.346, while "12.34567"
    ''' is rejected.
    ''' </summary>
    Private Shared Function TryParseInventoryTrackingCost(value As Object, ByRef cost As Decimal) As Boolean
        If Not (Decimal.TryParse(Convert.ToString(value, CultureInfo.CurrentCulture), NumberStyles.Number, CultureInfo.CurrentCulture, cost) AndAlso
            cost >= -922337203685477.5808D AndAlso
            cost <= 922337203685477.5807D) OrElse
            Decimal.Round(cost, 4) <> cost Then
            Return False
        End If
        cost = InventoryMovementValue(cost)
        ' Rounding can move a value at the range edge, so the range is checked again.
        Return cost >= -922337203685477.5808D AndAlso cost <= 922337203685477.5807D
    End Function

    ''' <summary>
    ''' Builds an UPDATE of MTotalCost for one MID that succeeds only if each listed column still
    ''' matches the row's values. originalVersion chooses whether those values come from the
    ''' Original or the Current row version.
    ''' </summary>
    Private Shared Function CreateInventoryTrackingCostCommand(connection As SqlConnection, row As DataRow, cost As Decimal, Optional originalVersion As Boolean = False) As SqlCommand
        Dim command As New SqlCommand With {.Connection = connection, .CommandTimeout = 30}
        command.Parameters.Add("@Cost", SqlDbType.Money).Value = cost
        command.Parameters.Add("@MID", SqlDbType.Int).Value = row("MID")
        Dim conditions As New List(Of String) From {"[MID] = @MID"}
        ' Each column gets a typed @Original_ parameter. The null-aware comparison lets a null
        ' stored value match a null parameter.
        For Each fieldName In {"MTotalCost", "MQtyIN", "MQtyOUT", "MDate",
                "MItemCode", "MBranch", "MVoucherName", "MVoucherType", "MInvNo",
                "MSlNo", "MProcessStatus", "MQty", "MFreeQty", "MModeOfItem",
                "MDestinationBranch"}
            Dim parameter As SqlParameter = Nothing
            Select Case fieldName
                Case "MTotalCost", "MQtyIN", "MQtyOUT", "MQty", "MFreeQty"
                    parameter = command.Parameters.Add("@Original_" & fieldName, SqlDbType.Money)
                Case "MDate"
                    parameter = command.Parameters.Add("@Original_" & fieldName, SqlDbType.DateTime)
                Case "MInvNo", "MSlNo"
                    parameter = command.Parameters.Add("@Original_" & fieldName, SqlDbType.Int)
                Case Else
                    ' MItemCode is compared as varchar(100) and the remaining text columns as
                    ' varchar(50).
                    parameter = command.Parameters.Add("@Original_" & fieldName, SqlDbType.VarChar, If(fieldName = "MItemCode", 100, 50))
            End Select
            parameter.Value = row(fieldName, If(originalVersion, DataRowVersion.Original, DataRowVersion.Current))
            conditions.Add("([" & fieldName & "] = " & parameter.ParameterName & " OR ([" & fieldName & "] IS NULL AND " & parameter.ParameterName & " IS NULL))")
        Next fieldName

        ' The OUTPUT clause records updated MIDs, and the final SELECT returns how many there
        ' were. Zero means no row matched, because the MID is gone or one of the compared columns
        ' changed.
        command.CommandText = "SET NOCOUNT ON; DECLARE @Updated TABLE (MID int); UPDATE dbo.TransactionsTBL SET MTotalCost = @Cost OUTPUT INSERTED.MID INTO @Updated WHERE " & String.Join(" AND ", conditions) & "; SELECT COUNT(*) FROM @Updated;"
        Return command
    End Function

    ''' <summary>
    ''' Converts the field to text and trims it, giving an empty string for DBNull.
    ''' </summary>
    Private Shared Function InventoryCostText(row As DataRow, field As String) As String
        Return Convert.ToString(row(field)).Trim()
    End Function

    ''' <summary>
    ''' Compares trimmed text, ignoring case.
    ''' </summary>
    Private Shared Function InventoryCostSameText(first As String, second As String) As Boolean
        Return String.Equals(first.Trim(), second.Trim(), StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Rounds to four decimals, halves away from zero, and throws when the result falls outside the
    ''' money range the database columns accept.
    ''' </summary>
    Private Shared Function InventoryCostMoney(value As Decimal) As Decimal
        Dim money = Math.Round(value, 4, MidpointRounding.AwayFromZero)
        If money < -922337203685477.5808D OrElse money > 922337203685477.5807D Then
            Throw New InvalidOperationException("The corrected cost or profit exceeds the supported amount range.")
        End If
        Return money
    End Function

    ''' <summary>
    ''' Returns +1 for stock-in voucher types and -1 for stock-out types, matched after trimming and
    ''' ignoring case. Any other type throws.
    ''' </summary>
    Private Shared Function InventoryCostDirection(voucherType As String) As Integer
        Select Case voucherType.Trim().ToUpperInvariant()
            Case "PURCHASE", "SALES RETURN", "STOCK ADJUSTMENT IN", "OPENING STOCK", "PHYSICAL STOCK", "RECEIPT NOTE"
                Return 1
            Case "SALES", "PURCHASE RETURN", "STOCK ADJUSTMENT OUT", "STOCK TRANSFER", "DELIVERY NOTE"
                Return -1
            Case Else
                Throw New InvalidOperationException("This voucher type does not have a supported inventory cost posting. Correct it through its original voucher.")
        End Select
    End Function

    ''' <summary>
    ''' Recomputes a row's cost and profit fields from a new total cost, spread over paid plus free
    ''' quantity. With cost 120, MQty 10, MFreeQty 2, MRate 15 and MDiscAmtPerItem 1, the cost rate
    ''' is 10 and profit per quantity is 4. The free P&amp;L is 20, the profit total is 4×10−20 = 20
    ''' and the profit percentage is 40.
    ''' </summary>
    Private Shared Sub CorrectInventoryItemCost(row As DataRow, cost As Decimal)
        Dim quantity = InventoryTrackingDecimal(row, "MQty")
        Dim freeQuantity = InventoryTrackingDecimal(row, "MFreeQty")
        Dim totalQuantity = quantity + freeQuantity
        If totalQuantity = 0D Then
            Throw New InvalidOperationException("A transaction with zero original quantity cannot have its unit cost recalculated.")
        End If

        Dim costRate = cost / totalQuantity
        Dim profitPerQuantity = InventoryTrackingDecimal(row, "MRate") - InventoryTrackingDecimal(row, "MDiscAmtPerItem") - costRate
        Dim freePnl = costRate * freeQuantity
        row("MTotalCost") = InventoryCostMoney(cost)
        row("MCostRate") = InventoryCostMoney(costRate)
        row("MProfitPerQty") = InventoryCostMoney(profitPerQuantity)
        row("MFreePandL") = InventoryCostMoney(freePnl)
        row("MProfitTotal") = InventoryCostMoney(profitPerQuantity * quantity - freePnl)
        ' A zero cost rate would divide by zero, so the profit percentage is set to 100 instead.
        row("MProfitPer") = InventoryCostMoney(If(costRate = 0D, 100D, profitPerQuantity / costRate * 100D))

        ' Tables with MNetCosting also receive net costing, which is cost divided by movement
        ' quantity, and cost plus tax.
        If row.Table.Columns.Contains("MNetCosting") Then
            Dim movementQuantity = InventoryTrackingDecimal(row, "MQtyIN") + InventoryTrackingDecimal(row, "MQtyOUT")
            If movementQuantity = 0D Then
                Throw New InvalidOperationException("The movement has no stock quantity.")
            End If

            row("MNetCosting") = InventoryCostMoney(cost / movementQuantity)
            ' The five tax percentages are added together, so 9 + 9 gives 18. A cost rate of 10
            ' then yields 11.8 for MCoxtPlusTax.
            Dim taxPercentage = {"MTaxPer", "MSgstPer", "MCgstPer", "MIGstPer", "MCessPer"}.Sum(Function(fieldName) InventoryTrackingDecimal(row, fieldName))
            row("MCoxtPlusTax") = InventoryCostMoney(costRate * (1D + taxPercentage / 100D))
        End If
    End Sub
End Class
End Namespace
