' Re-values one inventory transaction to a new total cost and, for a stock transfer, its paired
' line on the other branch. It then rebuilds the voucher header totals and the Inventory ledger
' amounts from the corrected rows. PlanInventoryCostCorrection works only on DataRows already in
' memory: it checks the selected row against its load-time snapshot and the voucher header,
' rejects cases it cannot value, and edits the header, item and ledger rows in place. It gathers
' the changed rows and audit text into an InventoryCostCorrection. The remaining helpers read and
' write inside one SqlTransaction, and SaveInventoryTrackingCost opens that transaction at
' Serializable isolation and commits or rolls back as a unit.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Globalization

Namespace Global.DordaFen
Partial Public Class InventoryValueReport
    Inherits Form

    ''' <summary>
    ''' Takes the voucher header, all its item rows, its Inventory ledger rows, a copy of the
    ''' selected item as it was when loaded, and the new total cost. Every check on the selected row
    ''' runs before any row is edited; later checks on the counterpart and the ledgers run after
    ''' earlier rows have already been changed in place.
    ''' </summary>
    Private Shared Function PlanInventoryCostCorrection(header As DataRow,
                                                        items As DataTable,
                                                        ledgers As DataTable,
                                                        snapshot As DataRow,
                                                        cost As Decimal) As InventoryCostCorrection
        Dim plan As New InventoryCostCorrection With {.Header = header}
        ' The selected row is found again by MID; zero matches means it has left the voucher, and
        ' more than one makes the target ambiguous, so both cases stop the correction.
        Dim inventoryItems = items.Rows.Cast(Of DataRow).Where(Function(r) r("MID") = snapshot("MID")).ToList()
        If inventoryItems.Count <> 1 Then Throw New DBConcurrencyException("The transaction no longer belongs to this voucher. Press Esc and reload the item.")
        Dim inventoryItem = inventoryItems(0)
        ' Object.Equals needs the same boxed type and value, and DBNull only equals DBNull, so any
        ' edit to these columns since loading counts as a conflict.
        For Each field In {"MTotalCost", "MQtyIN", "MQtyOUT", "MDate", "MItemCode", "MBranch",
                           "MVoucherName", "MVoucherType", "MInvNo", "MSlNo", "MProcessStatus", "MQty", "MFreeQty", "MModeOfItem", "MDestinationBranch"}
            If Not Object.Equals(inventoryItem(field), snapshot(field)) Then Throw New DBConcurrencyException("This transaction changed after it was loaded. Press Esc, then Track to reload it before editing again.")
        Next
        If InventoryCostSameText(InventoryCostText(header, "IsOpenVoucher"), "Open") Then Throw New InvalidOperationException("This voucher is open for editing. Close the voucher before correcting its inventory value.")
        Dim voucherTypeValue = InventoryCostText(header, "MSVoucherType")
        ' A direction of 1 is treated below as inbound (MQtyIN posted), and any other value as
        ' outbound.
        Dim headerDirection = InventoryCostDirection(voucherTypeValue)
        Dim isTransfer = InventoryCostSameText(voucherTypeValue, "Stock Transfer")
        ' Delivery and receipt notes move stock without ledger postings, so they later expect zero
        ' Inventory ledger rows.
        Dim isNonPosting = InventoryCostSameText(voucherTypeValue, "Delivery Note") OrElse InventoryCostSameText(voucherTypeValue, "Receipt Note")
        Dim sourceBranch = InventoryCostText(header, "MSBranch")
        Dim destinationBranch = InventoryCostText(header, "MSDestinationBranch")
        For Each row As DataRow In items.Rows
            ' When either date is null the negated group is already true, so OrElse throws before
            ' CDate can fail on DBNull.
            If Not (InventoryCostSameText(InventoryCostText(row, "MVoucherType"), voucherTypeValue) AndAlso Not row.IsNull("MDate") AndAlso Not header.IsNull("MSDate")) OrElse CDate(row("MDate")).Date <> CDate(header("MSDate")).Date Then
                Throw New InvalidOperationException("The voucher contains inconsistent transaction dates or types. Reconcile it before correcting its cost.")
            End If
        Next

        Dim modeOfItem = InventoryCostText(inventoryItem, "MModeOfItem")
        If InventoryCostSameText(modeOfItem, "SERVICES") OrElse InventoryCostSameText(modeOfItem, "LEDGER") Then Throw New InvalidOperationException("Only stock items can be corrected through this inventory report.")
        If InventoryCostText(inventoryItem, "MTaxClass").StartsWith("PROFIT MARGIN", StringComparison.OrdinalIgnoreCase) Then Throw New InvalidOperationException("This item uses profit-margin VAT. Correct it through the original voucher so its tax postings are recalculated together.")

        ' The selected row must carry the header's voucher type, name, number and date.
        If Not (InventoryCostSameText(InventoryCostText(inventoryItem, "MVoucherType"), voucherTypeValue) AndAlso InventoryCostSameText(InventoryCostText(inventoryItem, "MVoucherName"), InventoryCostText(header, "MSVoucherName")) AndAlso CInt(inventoryItem("MInvNo")) = CInt(header("MSInvNo")) AndAlso Not inventoryItem.IsNull("MDate") AndAlso Not header.IsNull("MSDate")) OrElse CDate(inventoryItem("MDate")).Date <> CDate(header("MSDate")).Date Then Throw New InvalidOperationException("The transaction and voucher header do not match. Reload or reconcile the original voucher first.")
        Dim selectedIsSource = InventoryCostSameText(InventoryCostText(inventoryItem, "MBranch"), sourceBranch)
        ' A row on the source branch is always accepted; a row on another branch is accepted only
        ' for a transfer whose destination branch it matches.
        If Not selectedIsSource AndAlso (Not isTransfer OrElse Not InventoryCostSameText(InventoryCostText(inventoryItem, "MBranch"), destinationBranch)) Then
            Throw New InvalidOperationException("The transaction branch does not match its voucher.")
        End If

        ' On a transfer the destination-side row is always inbound. For example, selecting the
        ' receiving line gives rowDirection 1, so MQtyIN must be non-zero and MQtyOUT zero; any
        ' other row follows the header's direction.
        Dim rowDirection = If(isTransfer AndAlso Not selectedIsSource, 1, headerDirection)
        Dim movementField = If(rowDirection = 1, "MQtyIN", "MQtyOUT")
        Dim reverseField = If(rowDirection = 1, "MQtyOUT", "MQtyIN")
        If InventoryTrackingDecimal(inventoryItem, movementField) = Decimal.Zero OrElse InventoryTrackingDecimal(inventoryItem, reverseField) <> Decimal.Zero Then
            Throw New InvalidOperationException("The movement direction does not match the voucher's inventory posting.")
        End If

        plan.Items.Add(inventoryItem)
        If isTransfer Then
            ' Empty branch names, or equal ones (compared without regard to case), leave no clear
            ' counterpart to find.
            If sourceBranch.Length = 0 OrElse destinationBranch.Length = 0 OrElse InventoryCostSameText(sourceBranch, destinationBranch) Then
                Throw New InvalidOperationException("The transfer needs distinct source and destination branches before its value can be corrected.")
            End If
            Dim counterpartBranch = If(selectedIsSource, destinationBranch, sourceBranch)
            ' The counterpart is a reported row whose MSrc points back at the selected MID, with
            ' source type ITEMSTOCK, the same transfer voucher name, number and date, and a branch
            ' on the other side. A null MInvNo is read as -1 so it fails the number test instead
            ' of throwing.
            Dim matchingCounterparts = items.Rows.Cast(Of DataRow).Where(Function(r) {"Value", "Backtracking", "Tracking"}.Contains(r("MReportType")?.ToString(), StringComparer.Ordinal) AndAlso
                InventoryCostSameText(r("MSrcType")?.ToString(), "ITEMSTOCK") AndAlso CInt(r("MSrc")) = CInt(snapshot("MID")) AndAlso
                InventoryCostSameText(InventoryCostText(r, "MVoucherType"), "Stock Transfer") AndAlso InventoryCostSameText(InventoryCostText(r, "MVoucherName"), InventoryCostText(header, "MSVoucherName")) AndAlso
                CInt(If(r.IsNull("MInvNo"), -1, r("MInvNo"))) = CInt(header("MSInvNo")) AndAlso Not r.IsNull("MDate") AndAlso Not header.IsNull("MSDate") AndAlso CDate(r("MDate")).Date = CDate(header("MSDate")).Date AndAlso InventoryCostSameText(InventoryCostText(r, "MBranch"), counterpartBranch)).ToList()
            If matchingCounterparts.Count <> 1 Then Throw New InvalidOperationException("The matching transfer line could not be identified uniquely. No values have been changed.")
            ' Both halves must point at each other: the selected row's destination is the
            ' counterpart's branch, and the counterpart's destination is the selected row's
            ' branch.
            If Not InventoryCostSameText(InventoryCostText(inventoryItem, "MDestinationBranch"), counterpartBranch) OrElse Not InventoryCostSameText(InventoryCostText(matchingCounterparts(0), "MDestinationBranch"), InventoryCostText(inventoryItem, "MBranch")) Then
                Throw New InvalidOperationException("The transfer's branch links do not match. Reconcile the transfer before correcting its cost.")
            End If
            plan.Items.Add(matchingCounterparts(0))
        End If

        Dim notes As New List(Of String)
        ' Each note records MTotalCost before the change and MCostRate before and after
        ' CorrectInventoryItemCost, so the audit trail shows how the new total was spread per
        ' unit.
        For Each itemToCorrect In plan.Items
            notes.Add("MID " & CInt(itemToCorrect("MID")).ToString(Globalization.CultureInfo.InvariantCulture) & ": " & InventoryTrackingDecimal(itemToCorrect, "MTotalCost").ToString("0.0000", Globalization.CultureInfo.InvariantCulture) & " -> " & cost.ToString("0.0000", Globalization.CultureInfo.InvariantCulture))
            Dim previousUnit = InventoryTrackingDecimal(itemToCorrect, "MCostRate")
            CorrectInventoryItemCost(itemToCorrect, cost)
            notes.Add("Unit cost " & previousUnit.ToString("0.0000", Globalization.CultureInfo.InvariantCulture) & " -> " & InventoryTrackingDecimal(itemToCorrect, "MCostRate").ToString("0.0000", Globalization.CultureInfo.InvariantCulture) & "; FOC quantity " & InventoryTrackingDecimal(itemToCorrect, "MFreeQty").ToString("0.####", Globalization.CultureInfo.InvariantCulture))
        Next

        ' Header totals are built only from reported rows with a non-zero MQtyIN. For example,
        ' inbound totals of 200 cost and 30 profit give MSProfitPer 15, and a zero cost total sets
        ' the percentage to 100 instead of dividing by zero.
        Dim positiveItems = items.Rows.Cast(Of DataRow).Where(Function(r) {"Value", "Backtracking", "Tracking"}.Contains(r("MReportType")?.ToString(), StringComparer.Ordinal) AndAlso CDec(r("MQtyIN")) <> 0D).ToList()
        Dim itemTotal = InventoryCostMoney(positiveItems.Sum(Function(r) InventoryMovementValue(InventoryTrackingDecimal(r, "MTotalCost"))))
        Dim profitTotal = InventoryCostMoney(positiveItems.Sum(Function(r) InventoryTrackingDecimal(r, "MProfitTotal")))
        header("MSTotalCost") = itemTotal
        header("MSProfitTotal") = profitTotal
        header("MSProfitPer") = InventoryCostMoney(If(itemTotal = 0D, 100D, profitTotal / itemTotal * 100D))

        ' Counts are 0 for delivery and receipt notes, 2 for a transfer (one ledger row per
        ' branch) and 1 otherwise. Any other count stops the correction.
        Dim expectedLedgers = If(isNonPosting, 0, If(isTransfer, 2, 1))
        If ledgers.Rows.Count <> expectedLedgers Then Throw New InvalidOperationException("The voucher's Inventory ledger entries are missing or duplicated. Reconcile the original voucher before correcting its cost.")
        ' For a transfer this inbound non-service total is the figure that each branch's ledger
        ' sum must equal.
        Dim inventoryCost = InventoryCostMoney(positiveItems.Where(Function(r) Not InventoryCostSameText(InventoryCostText(r, "MModeOfItem"), "SERVICES")).Sum(Function(r) InventoryMovementValue(InventoryTrackingDecimal(r, "MTotalCost"))))
        ' The set compares without regard to case, so two ledger rows on one branch, even spelled
        ' with different case, are rejected.
        Dim seenBranches As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each ledger As DataRow In ledgers.Rows
            Dim ledgerBranch = InventoryCostText(ledger, "LedBranch")
            Dim ordinaryLedgerBranch = InventoryCostSameText(ledgerBranch, sourceBranch)
            If Not seenBranches.Add(ledgerBranch) OrElse Not (ordinaryLedgerBranch OrElse isTransfer AndAlso InventoryCostSameText(ledgerBranch, destinationBranch)) OrElse ledger.IsNull("LedDate") OrElse CDate(ledger("LedDate")).Date <> CDate(header("MSDate")).Date OrElse Not InventoryCostSameText(InventoryCostText(ledger, "LedVoucherType"), voucherTypeValue) Then
                Throw New InvalidOperationException("The voucher's Inventory ledger links are inconsistent. No values have been changed.")
            End If
            ' On the source branch the ledger is a debit only for inbound vouchers; a transfer's
            ' destination ledger is always a debit. The opposite column must already be zero.
            Dim debitDirection = If(ordinaryLedgerBranch, headerDirection = 1, True)
            If InventoryTrackingDecimal(ledger, If(debitDirection, "LedCr", "LedDr")) <> Decimal.Zero Then
                Throw New InvalidOperationException("The Inventory ledger has an unexpected debit/credit direction. Reconcile the original voucher first.")
            End If
            ' Sums every reported non-service row on this branch, inbound and outbound alike, so a transfer's
            ' source ledger is valued from the outbound line and the destination ledger from the
            ' inbound line.
            Dim ledgerCost = InventoryCostMoney(items.Rows.Cast(Of DataRow).Where(Function(r) {"Value", "Backtracking", "Tracking"}.Contains(r("MReportType")?.ToString(), StringComparer.Ordinal) AndAlso Not InventoryCostSameText(InventoryCostText(r, "MModeOfItem"), "SERVICES") AndAlso CStr(If(r.IsNull("MBranch"), "", r("MBranch"))) = ledgerBranch).Sum(Function(r) InventoryMovementValue(InventoryTrackingDecimal(r, "MTotalCost"))))
            ' For example, a transfer with a 500 outbound source line and a 500 inbound
            ' destination line passes, but a mismatch on either branch throws.
            If isTransfer AndAlso ledgerCost <> inventoryCost Then Throw New InvalidOperationException("Source and destination transfer costs differ. Reconcile the transfer before correcting its cost.")
            notes.Add("Inventory " & ledgerBranch & ": Dr " & InventoryTrackingDecimal(ledger, "LedDr").ToString("0.0000", Globalization.CultureInfo.InvariantCulture) & " / Cr " & InventoryTrackingDecimal(ledger, "LedCr").ToString("0.0000", Globalization.CultureInfo.InvariantCulture) & " -> " & If(debitDirection, "Dr ", "Cr ") & ledgerCost.ToString("0.0000", Globalization.CultureInfo.InvariantCulture))
            ' Each ledger row ends up one-sided: the recomputed cost on its direction's column and
            ' zero on the other.
            ledger("LedDr") = If(debitDirection, ledgerCost, 0D)
            ledger("LedCr") = If(debitDirection, 0D, ledgerCost)
            plan.Ledgers.Add(ledger)
        Next
        ' The notes follow the order the rows were handled: items first, then each ledger.
        plan.AuditNotes = "InventoryValueReport cost correction. " & String.Join("; ", notes)
        Return plan
    End Function

    ''' <summary>
    ''' Fills a new DataTable through the caller's connection and transaction. If the fill fails,
    ''' the table is disposed before rethrowing, so callers never get a partly filled table.
    ''' </summary>
    Private Shared Function ReadInventoryCostTable(connection As SqlConnection, transaction As SqlTransaction, sql As String, parameters As IEnumerable(Of SqlParameter)) As DataTable
        Dim table As New DataTable()
        Try
            Using command As New SqlCommand(sql, connection, transaction)
                Using adapter As New SqlDataAdapter(command)
                    ' The adapter uses this same command object, so adding parameters after
                    ' creating it still affects the query. A SqlParameter can belong to only one
                    ' collection, so each call needs freshly built parameters.
                    command.Parameters.AddRange(parameters.ToArray())
                    adapter.Fill(table)
                End Using
            End Using
        Catch
            table.Dispose()
            Throw
        End Try
        Return table
    End Function

    ''' <summary>
    ''' Builds a new set of key parameters on every call, so each command gets its own objects. The
    ''' optional destination defaults to an empty string rather than DBNull.
    ''' </summary>
    Private Shared Function InventoryCostKeyParameters(name As String, number As Integer, branch As String, Optional destination As String = "") As SqlParameter()
        Return New SqlParameter() {
            New SqlParameter("@Name", SqlDbType.VarChar, 50) With {.Value = name},
            New SqlParameter("@Number", SqlDbType.Int) With {.Value = number},
            New SqlParameter("@Branch", SqlDbType.VarChar, 50) With {.Value = branch},
            New SqlParameter("@Destination", SqlDbType.VarChar, 50) With {.Value = destination}
        }
    End Function

    ''' <summary>
    ''' Writes the listed Money columns of one row back to its table, matching on the given integer
    ''' ID column.
    ''' </summary>
    Private Shared Sub ExecuteInventoryCostUpdate(connection As SqlConnection, transaction As SqlTransaction, tableName As String, idField As String, row As DataRow, ParamArray fields As String())
        Using updateCommand As New SqlCommand With {.Connection = connection, .Transaction = transaction}
            updateCommand.Parameters.Add("@ID", SqlDbType.Int).Value = row(idField)
            For Each field In fields
                updateCommand.Parameters.Add("@" & field, SqlDbType.Money).Value = row(field)
            Next
            ' Values travel as parameters while table and column names are placed in brackets in
            ' the text. SET NOCOUNT ON and OUTPUT INTO a table variable let the final SELECT
            ' report how many rows the UPDATE actually touched.
            updateCommand.CommandText = "SET NOCOUNT ON; DECLARE @Changed TABLE (ID int); UPDATE dbo.[" & tableName & "] SET " & String.Join(", ", fields.Select(Function(field) "[" & field & "] = @" & field)) & " OUTPUT INSERTED.[" & idField & "] INTO @Changed WHERE [" & idField & "] = @ID; SELECT COUNT(*) FROM @Changed;"
            ' Zero rows (the record is gone) or more than one (the ID is not unique) both throw,
            ' which makes the surrounding transaction roll back.
            If CInt(updateCommand.ExecuteScalar()) <> 1 Then Throw New DBConcurrencyException("A related cost record could not be updated. The correction has been cancelled.")
        End Using
    End Sub

    ''' <summary>
    ''' Runs the whole in-transaction save on its own connection at Serializable isolation and
    ''' returns the changed IDs only after the commit succeeds.
    ''' </summary>
    Private Shared Function SaveInventoryTrackingCost(connectionString As String, row As DataRow, cost As Decimal, editor As String) As List(Of Integer)
        Using connection As New SqlConnection(connectionString)
            connection.Open()
            Using transaction = connection.BeginTransaction(IsolationLevel.Serializable)
                Try
                    Dim changedIds = SaveInventoryTrackingCostInTransaction(connection, transaction, row, cost, editor, Nothing)
                    transaction.Commit()
                    Return changedIds
                Catch
                    ' An error during rollback is swallowed so that the exception rethrown is the
                    ' one that caused the failure.
                    Try
                        transaction.Rollback()
                    Catch
                    End Try
                    Throw
                End Try
            End Using
        End Using
    End Function

End Class
End Namespace
