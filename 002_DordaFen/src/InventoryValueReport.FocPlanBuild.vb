' Recomputes an item's moving average cost and saves corrected voucher costs inside a database
' transaction. PrepareInventoryFocPlan reads every movement of one item under a serializable
' transaction and passes the rows to BuildInventoryFocPlan. That method replays them in date order
' through one stock pool per branch, writing each movement's cost and average onto a copy of the
' rows. SaveInventoryTrackingCostInTransaction locks one voucher's header, movements and Inventory
' ledger lines and writes a planned correction back, optionally carrying in the plan's average
' values. The Try wrappers turn any exception into a message for the caller.
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Threading

Namespace Global.DordaFen
Partial Public Class InventoryValueReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the MID of every movement it corrected. Any exception leaves the work unfinished, so
    ''' the caller's transaction must not be committed in that case.
    ''' </summary>
    Private Shared Function SaveInventoryTrackingCostInTransaction(connection As SqlConnection, transaction As SqlTransaction, row As DataRow, cost As Decimal, editor As String, Optional focValues As DataTable = Nothing) As List(Of Integer)
        ' The cost is rounded once here, so every later step and the audit record use the same
        ' rounded figure.
        cost = InventoryCostMoney(InventoryMovementValue(cost))
        Dim voucherName = InventoryCostText(row, "MVoucherName")
        Dim voucherNumber = CInt(row("MInvNo"))
        Dim branch = InventoryCostText(row, "MBranch")
        Dim destinationBranch = InventoryCostText(row, "MDestinationBranch")
        Dim isTransfer = InventoryCostSameText(InventoryCostText(row, "MVoucherType"), "Stock Transfer")
        ' UPDLOCK with HOLDLOCK keeps the matched rows locked until the transaction ends, so they
        ' cannot change between this read and the updates below. For a stock transfer, the row may
        ' store the branches in either order, so both pairings are accepted.
        Using original = ReadInventoryCostTable(connection, transaction, "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSBranch, MSDate, MSDestinationBranch, MSTotalCost, MSProfitTotal, MSProfitPer, IsOpenVoucher FROM dbo.TransactionSingleTBL WITH (UPDLOCK, HOLDLOCK) WHERE MSVoucherName = @Name AND MSInvNo = @Number AND " & If(isTransfer, "((MSBranch = @Branch AND MSDestinationBranch = @Destination) OR (MSBranch = @Destination AND MSDestinationBranch = @Branch))", "MSBranch = @Branch"), InventoryCostKeyParameters(voucherName, voucherNumber, branch, destinationBranch))
            ' Zero or several matching headers both stop the save before anything is written.
            If original.Rows.Count <> 1 Then Throw New InvalidOperationException("The original voucher header could not be identified uniquely. No values have been changed.")
            Dim voucher = original.Rows(0)
            ' Branch and destination are taken from the stored header, so the movement and ledger
            ' queries below use the orientation the database actually holds rather than the one on
            ' the report row.
            branch = InventoryCostText(voucher, "MSBranch")
            destinationBranch = InventoryCostText(voucher, "MSDestinationBranch")
            ' The two average-cost columns are selected only when focValues is supplied, because
            ' only that path copies them in and writes them back.
            Using movements = ReadInventoryCostTable(connection, transaction, "SELECT MID, MVoucherName, MVoucherType, MInvNo, MBranch, MDate, MSlNo, MItemCode, MBarcode, MBatchCode, MUnit, MModeOfItem, MQty, MQtyIN, MQtyOUT, MTotalCost, MCostRate, MProfitPerQty, MProfitTotal, MProfitPer, MFreeQty, MFreePandL, MRate, MDiscAmtPerItem, MTaxClass, MDestinationBranch, MProcessStatus, MNetCosting, MCoxtPlusTax, MTaxPer, MSgstPer, MCgstPer, MIGstPer, MCessPer " & If(focValues Is Nothing, "", ", MAverageCost, MAverageCostTotal ") & "FROM dbo.TransactionsTBL WITH (UPDLOCK, HOLDLOCK) WHERE MVoucherName = @Name AND MInvNo = @Number AND " & If(isTransfer, "((MBranch = @Branch AND MDestinationBranch = @Destination) OR (MBranch = @Destination AND MDestinationBranch = @Branch))", "MBranch = @Branch"), InventoryCostKeyParameters(voucherName, voucherNumber, branch, destinationBranch))
                ' Matches Inventory ledger lines posted directly in the voucher's branch (no
                ' source or destination set). For a transfer, it also matches the line posted in
                ' the destination branch that records the source and destination branches.
                Using ledgers = ReadInventoryCostTable(connection, transaction, "SELECT LedID, LedVoucherName, LedVoucherType, LedVoucherNumber, LedBranch, LedDate, LedDr, LedCr FROM dbo.LedgerMainTBL WITH (UPDLOCK, HOLDLOCK) WHERE LedLedgerName = 'Inventory' AND LedVoucherName = @Name AND LedVoucherNumber = @Number AND ((LedBranch = @Branch AND ISNULL(SourceBranch, '') = '' AND ISNULL(DestinationBranch, '') = '')" & If(isTransfer, " OR (LedBranch = @Destination AND SourceBranch = @Branch AND DestinationBranch = @Destination)", "") & ")", InventoryCostKeyParameters(voucherName, voucherNumber, branch, destinationBranch))
                    Dim correction = PlanInventoryCostCorrection(voucher, movements, ledgers, row, cost)
                    If focValues IsNot Nothing Then
                        For Each item In correction.Items
                            ' Rows.Find needs a primary key on focValues;
                            ' ReadInventoryFocMovements sets MID as that key. A corrected movement
                            ' missing from the plan stops the whole save.
                            Dim focRow = focValues.Rows.Find(item("MID"))
                            If focRow Is Nothing Then Throw New InvalidOperationException("A linked movement is missing from the recalculation.")
                            For Each column In New String() {"MAverageCost", "MAverageCostTotal"}
                                item(column) = focRow(column)
                            Next
                        Next
                    End If
                    ' The Inventory statement lock is checked only when ledger amounts will
                    ' change. A voucher dated on or before the lock date is rejected while the
                    ' status reads Locked. If no lock date is set, the voucher is not blocked.
                    If correction.Ledgers.Count > 0 Then
                        Using lock = ReadInventoryCostTable(connection, transaction, "SELECT LedStatementLockStatus, LedStatementLockDate FROM dbo.LedgerHeadTbl WITH (UPDLOCK, HOLDLOCK) WHERE LedName = 'Inventory'")
                            If lock.Rows.Count <> 1 Then Throw New InvalidOperationException("The Inventory account could not be identified uniquely.")
                            If InventoryCostSameText(InventoryCostText(lock.Rows(0), "LedStatementLockStatus"), "Locked") AndAlso Not lock.Rows(0).IsNull("LedStatementLockDate") AndAlso CDate(voucher("MSDate")).Date <= CDate(lock.Rows(0)("LedStatementLockDate")).Date Then Throw New InvalidOperationException("The Inventory account is locked for this voucher date.")
                        End Using
                    End If
                    For Each item In correction.Items
                        ' The command's scalar result must be exactly 1. Any other result is
                        ' treated as the movement having changed since it was read, and the save
                        ' is aborted with a concurrency exception before the movement's columns
                        ' are updated.
                        Using command = CreateInventoryTrackingCostCommand(connection, item, cost, True)
                            command.Transaction = transaction
                            If CInt(command.ExecuteScalar()) <> 1 Then Throw New DBConcurrencyException("The transaction changed while its cost was being saved.")
                        End Using
                        ' Updates only the listed cost and profit columns of the movement, matched
                        ' by MID.
                        ExecuteInventoryCostUpdate(connection, transaction, "TransactionsTBL", "MID", item, "MCostRate", "MProfitPerQty", "MProfitTotal", "MProfitPer", "MFreePandL", "MNetCosting", "MCoxtPlusTax")
                        If focValues IsNot Nothing Then ExecuteInventoryCostUpdate(connection, transaction, "TransactionsTBL", "MID", item, "MAverageCost", "MAverageCostTotal")
                    Next
                    ' Header totals are written after all movements, from the values the
                    ' correction plan placed on the locked header row.
                    ExecuteInventoryCostUpdate(connection, transaction, "TransactionSingleTBL", "MSID", voucher, "MSTotalCost", "MSProfitTotal", "MSProfitPer")
                    For Each ledger In correction.Ledgers
                        ExecuteInventoryCostUpdate(connection, transaction, "LedgerMainTBL", "LedID", ledger, "LedDr", "LedCr")
                    Next
                    ' The audit entry is written in the same transaction, so it is kept only if
                    ' the cost changes are committed.
                    Using log As New SqlCommand("INSERT INTO dbo.ActivityMonitor2 (AMDate, AMDateTime, AMPCName, AMUser, AMAction, AMBranch, AMVCType, AMVCName, AMVCNo, AMNotes) VALUES (@Date, @Time, @PC, @User, 'Inventory cost correction', @Branch, @Type, @Name, @Number, @Notes)", connection, transaction)
                        log.Parameters.Add("@Date", SqlDbType.Date).Value = CDate(voucher("MSDate")).Date
                        ' The timestamp is stored as invariant-culture text, so its format does
                        ' not depend on the machine's regional settings.
                        log.Parameters.Add("@Time", SqlDbType.VarChar, 100).Value = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                        log.Parameters.Add("@PC", SqlDbType.VarChar, 150).Value = Environment.MachineName
                        log.Parameters.Add("@User", SqlDbType.VarChar, 100).Value = editor
                        log.Parameters.Add("@Branch", SqlDbType.VarChar, 50).Value = branch
                        log.Parameters.Add("@Type", SqlDbType.VarChar, 100).Value = voucher("MSVoucherType")
                        log.Parameters.Add("@Name", SqlDbType.VarChar, 100).Value = voucherName
                        log.Parameters.Add("@Number", SqlDbType.VarChar, 50).Value = voucherNumber.ToString(CultureInfo.InvariantCulture)
                        log.Parameters.Add("@Notes", SqlDbType.VarChar, -1).Value = correction.AuditNotes
                        log.ExecuteNonQuery()
                    End Using
                    Return correction.Items.Select(Function(r) CInt(r("MID"))).ToList()
                End Using
            End Using
        End Using
    End Function

    Private Shared Function ReadInventoryFocMovements(connection As SqlConnection, transaction As SqlTransaction, itemCode As String) As DataTable
        ' Reads every movement of the item in every branch, locking the rows for the rest of the
        ' transaction. The rows are ordered by date, then MID, which is the same order the plan
        ' replays them in.
        Dim table = ReadInventoryCostTable(connection, transaction, "SELECT MID, MVoucherName, MVoucherType, MInvNo, MBranch, MDate, MSlNo, MItemCode, MBarcode, MBatchCode, MUnit, MModeOfItem, MQty, MQtyIN, MQtyOUT, MTotalCost, MCostRate, MProfitPerQty, MProfitTotal, MProfitPer, MFreeQty, MFreePandL, MRate, MDiscAmtPerItem, MTaxClass, MDestinationBranch, MProcessStatus, MNetCosting, MCoxtPlusTax, MAverageCost, MAverageCostTotal, MTaxPer, MSgstPer, MCgstPer, MIGstPer, MCessPer FROM dbo.TransactionsTBL WITH (UPDLOCK, HOLDLOCK) WHERE MItemCode = @ItemCode ORDER BY MDate, MID", New SqlParameter("@ItemCode", SqlDbType.VarChar, 100) With {.Value = itemCode})
        ' MID is set as the primary key so callers can use Rows.Find on the returned table.
        table.PrimaryKey = {table.Columns("MID")}
        Return table
    End Function

    ''' <summary>
    ''' Returns the stock pool for the row's branch, creating an empty one the first time a branch
    ''' is seen.
    ''' </summary>
    Private Shared Function InventoryFocPoolFor(plan As InventoryFocPlan, row As DataRow) As InventoryFocPool
        Dim branch = InventoryCostText(row, "MBranch")
        If Not plan.Pools.ContainsKey(branch) Then plan.Pools.Add(branch, New InventoryFocPool())
        Return plan.Pools(branch)
    End Function

    ''' <summary>
    ''' Returns the weighted average across pools, e.g. 10 units worth 100 plus 5 units worth 80
    ''' gives 180 / 15 = 12. When total quantity is not positive, it falls back to the LastAverage
    ''' of the most recently touched pool (highest Sequence). With no pools, it returns 0.
    ''' </summary>
    Private Shared Function InventoryFocAverage(pools As IEnumerable(Of InventoryFocPool)) As Decimal
        Dim quantity = pools.Sum(Function(p) p.Quantity)
        Return If(quantity > 0D, pools.Sum(Function(p) p.Value) / quantity, pools.OrderByDescending(Function(p) p.Sequence).Select(Function(p) p.LastAverage).FirstOrDefault())
    End Function

    ''' <summary>
    ''' Writes the movement cost, then spreads the average over billed plus free quantity. For
    ''' example, average 12, MQtyIN 10, MQty 10 and MFreeQty 2 give an MAverageCost of 12 × 10 / 12
    ''' = 10 and an MAverageCostTotal of 120.
    ''' </summary>
    Private Shared Sub SetInventoryFocMovement(plan As InventoryFocPlan, row As DataRow, cost As Decimal, average As Decimal)
        CorrectInventoryItemCost(row, InventoryMovementValue(cost))
        ' The earlier validation guarantees this sum is above zero, so the division on the next
        ' line cannot fail.
        Dim quantity = InventoryTrackingDecimal(row, "MQty") + InventoryTrackingDecimal(row, "MFreeQty")
        ' Only one of MQtyIN and MQtyOUT is non-zero after validation, so this sum is the quantity
        ' moved.
        Dim sequenceQuantity = InventoryTrackingDecimal(row, "MQtyIN") + InventoryTrackingDecimal(row, "MQtyOUT")
        row("MAverageCost") = InventoryCostMoney(average * sequenceQuantity / quantity)
        row("MAverageCostTotal") = InventoryCostMoney(InventoryMovementValue(average * sequenceQuantity))
        plan.Movements.Add(CInt(row("MID")))
    End Sub

    ''' <summary>
    ''' Works on copies of the snapshot; Values receives the new figures. On any failure, the plan
    ''' is disposed and the exception is rethrown, so the caller never receives a partial plan.
    ''' </summary>
    Private Shared Function BuildInventoryFocPlan(snapshot As DataTable, itemCode As String) As InventoryFocPlan
        Dim plan As New InventoryFocPlan() With {.ItemCode = itemCode, .Snapshot = snapshot.Copy(), .Values = snapshot.Copy()}
        Try
            ' Delivery and receipt notes, and rows that move no stock, are excluded. Rows with no
            ' date sort first, but the validation below rejects them.
            Dim rows = plan.Values.Rows.Cast(Of DataRow)().Where(Function(r) Not {"DELIVERY NOTE", "RECEIPT NOTE"}.Contains(InventoryCostText(r, "MVoucherType").ToUpperInvariant()) AndAlso
                (InventoryTrackingDecimal(r, "MQtyIN") <> 0D OrElse InventoryTrackingDecimal(r, "MQtyOUT") <> 0D)).OrderBy(Function(r) If(r.IsNull("MDate"), Date.MinValue, CDate(r("MDate")))).ThenBy(Function(r) CInt(r("MID"))).ToList()
            ' Every row is validated before any costing, so one bad row stops the plan before any
            ' pool changes.
            For Each row In rows
                Dim received = InventoryTrackingDecimal(row, "MQtyIN")
                Dim issued = InventoryTrackingDecimal(row, "MQtyOUT")
                ' A row must have a date and a branch, non-negative quantities, stock going only
                ' one way, and a billed plus free quantity above zero.
                If row.IsNull("MDate") OrElse String.IsNullOrWhiteSpace(InventoryCostText(row, "MBranch")) OrElse received < 0D OrElse issued < 0D OrElse (received > 0D AndAlso issued > 0D) OrElse InventoryTrackingDecimal(row, "MQty") < 0D OrElse InventoryTrackingDecimal(row, "MFreeQty") < 0D OrElse Not (InventoryTrackingDecimal(row, "MQty") + InventoryTrackingDecimal(row, "MFreeQty") > 0D) Then Throw New InvalidOperationException("Invalid date, branch or quantity at transaction " & row("MID").ToString() & ". Correct the original voucher first.")
                Dim direction = InventoryCostDirection(InventoryCostText(row, "MVoucherType"))
                ' For non-transfer vouchers, the voucher type's direction must agree with the
                ' quantity column used: 1 needs a receipt and -1 needs an issue.
                If Not InventoryCostSameText(InventoryCostText(row, "MVoucherType"), "Stock Transfer") AndAlso ((direction = 1 AndAlso received = 0D) OrElse (direction = -1 AndAlso issued = 0D)) Then Throw New InvalidOperationException("Voucher direction is inconsistent at transaction " & row("MID").ToString())
            Next
            ' Collects every row already costed, including transfer destinations claimed by their
            ' source, so that no destination is used twice.
            Dim destinationIds As New HashSet(Of Integer)()
            For Each row In rows
                Dim id = CInt(row("MID"))
                Dim received = InventoryTrackingDecimal(row, "MQtyIN")
                Dim sourceQuantity = InventoryTrackingDecimal(row, "MQtyOUT")
                Dim isTransfer = InventoryCostSameText(InventoryCostText(row, "MVoucherType"), "Stock Transfer")
                ' Transfer receipts are skipped here; each one is costed when its source issue is
                ' reached below.
                If isTransfer AndAlso received > 0D Then Continue For
                Dim sourcePool = InventoryFocPoolFor(plan, row)
                Dim targetCost As Decimal
                If received > 0D Then
                    ' A receipt enters its branch pool at its own recorded total cost.
                    targetCost = InventoryMovementValue(InventoryTrackingDecimal(row, "MTotalCost"))
                    If targetCost < 0D Then Throw New InvalidOperationException("Negative receipt cost at transaction " & id.ToString() & ". Correct the original voucher first.")
                    sourcePool.Quantity += received
                    sourcePool.Value += targetCost
                    sourcePool.LastAverage = sourcePool.Value / sourcePool.Quantity
                    ' Sequence records the order in which pools were touched, which
                    ' InventoryFocAverage uses for its fallback.
                    sourcePool.Sequence = plan.Movements.Count + 1
                    SetInventoryFocMovement(plan, row, targetCost, sourcePool.LastAverage)
                Else
                    ' An issue may not take more than the branch holds at that point in date
                    ' order.
                    If sourceQuantity > sourcePool.Quantity OrElse sourcePool.Quantity <= 0D Then
                        Throw New InvalidOperationException("Insufficient earlier stock for item " & itemCode & " in " & InventoryCostText(row, "MBranch") & "." & Environment.NewLine &
                            "Voucher: " & InventoryCostText(row, "MVoucherName") & " " & row("MInvNo").ToString() & " on " & CDate(row("MDate")).ToString("dd MMM yyyy") & " (transaction " & id.ToString() & ")." & Environment.NewLine &
                            "Earlier stock: " & sourcePool.Quantity.ToString("0.####", CultureInfo.CurrentCulture) & "; required: " & sourceQuantity.ToString("0.####", CultureInfo.CurrentCulture) & "; shortage: " & (sourceQuantity - sourcePool.Quantity).ToString("0.####", CultureInfo.CurrentCulture) & "." & Environment.NewLine &
                            "No values were saved. Check opening stock and earlier transaction dates. Pending delivery/receipt notes are excluded.")
                    End If
                    Dim average = sourcePool.Value / sourcePool.Quantity
                    ' Taking the whole pool uses its exact remaining value, so no rounding residue
                    ' is left. For example, 3 units worth 10: issuing 1 costs 3.3333 rounded, and
                    ' issuing the remaining 2 then takes whatever value is left.
                    targetCost = If(sourceQuantity = sourcePool.Quantity, sourcePool.Value, InventoryMovementValue(average * sourceQuantity))
                    sourcePool.Quantity -= sourceQuantity
                    sourcePool.Value -= targetCost
                    ' When the pool empties, LastAverage keeps the average of the last issue.
                    sourcePool.LastAverage = If(sourcePool.Quantity > 0D, sourcePool.Value / sourcePool.Quantity, average)
                    sourcePool.Sequence = plan.Movements.Count + 1
                    SetInventoryFocMovement(plan, row, targetCost, average)
                    If isTransfer Then
                        ' The matching receipt is a transfer row on the same date with the same
                        ' voucher name and number, whose branch and destination are the source
                        ' row's branches swapped.
                        Dim movements = rows.Where(Function(r) CDate(r("MDate")) = CDate(row("MDate")) AndAlso InventoryCostText(r, "MVoucherType").Equals("Stock Transfer", StringComparison.OrdinalIgnoreCase) AndAlso InventoryTrackingDecimal(r, "MQtyIN") > 0D AndAlso InventoryCostText(r, "MVoucherName").Equals(InventoryCostText(row, "MVoucherName"), StringComparison.OrdinalIgnoreCase) AndAlso Integer.Parse(r("MInvNo").ToString(), CultureInfo.InvariantCulture) = Integer.Parse(row("MInvNo").ToString(), CultureInfo.InvariantCulture) AndAlso InventoryCostText(r, "MBranch").Equals(InventoryCostText(row, "MDestinationBranch"), StringComparison.OrdinalIgnoreCase) AndAlso InventoryCostText(r, "MDestinationBranch").Equals(InventoryCostText(row, "MBranch"), StringComparison.OrdinalIgnoreCase)).ToList()
                        ' Exactly one match is required, and it must not have been claimed by an
                        ' earlier source.
                        If movements.Count <> 1 OrElse destinationIds.Contains(CInt(movements(0)("MID"))) Then Throw New InvalidOperationException("A transfer has a missing or ambiguous destination movement.")
                        Dim destination = movements(0)
                        Dim destinationPool = InventoryFocPoolFor(plan, destination)
                        If destinationPool Is sourcePool Then Throw New InvalidOperationException("A transfer must have different source and destination branches.")
                        ' The destination branch receives the quantity at the same cost that left
                        ' the source, so the transfer moves value between branches without
                        ' changing the total.
                        destinationPool.Quantity += sourceQuantity
                        destinationPool.Value += targetCost
                        destinationPool.LastAverage = destinationPool.Value / destinationPool.Quantity
                        destinationPool.Sequence = plan.Movements.Count + 1
                        SetInventoryFocMovement(plan, destination, targetCost, destinationPool.LastAverage)
                        destinationIds.Add(CInt(destination("MID")))
                    End If
                End If
                ' Non-transfer rows and transfer sources are marked here; a skipped transfer
                ' receipt is marked only when its source claims it.
                destinationIds.Add(id)
            Next
            ' If any row is still unmarked, a transfer receipt had no matching issue.
            If destinationIds.Count <> rows.Count Then Throw New InvalidOperationException("A transfer destination has no matching source movement.")
            If plan.Movements.Count = 0 Then Throw New InvalidOperationException("This item has no cleared stock movements to recalculate.")
            Return plan
        Catch
            plan.Dispose()
            Throw
        End Try
    End Function

    ''' <summary>
    ''' The read and the build run in one serializable transaction, which is committed once the plan
    ''' is built. If building throws, the transaction is disposed without a commit and rolls back.
    ''' The snapshot table can be disposed afterwards because the plan holds its own copies.
    ''' </summary>
    Private Shared Function PrepareInventoryFocPlan(connectionString As String, itemCode As String) As InventoryFocPlan
        Using connection As New SqlConnection(connectionString)
            connection.Open()
            Using transaction = connection.BeginTransaction(IsolationLevel.Serializable)
                Using snapshot = ReadInventoryFocMovements(connection, transaction, itemCode)
                    Dim plan = BuildInventoryFocPlan(snapshot, itemCode)
                    transaction.Commit()
                    Return plan
                End Using
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Returns either a plan or the exception message, never both.
    ''' </summary>
    Private Shared Function TryPrepareInventoryFocPlan(connectionString As String, itemCode As String) As InventoryFocPreparation
        Try
            Return New InventoryFocPreparation() With {.Plan = PrepareInventoryFocPlan(connectionString, itemCode)}
        Catch ex As Exception
            Return New InventoryFocPreparation() With {.ErrorMessage = ex.Message}
        End Try
    End Function

    ''' <summary>
    ''' Returns Nothing on success or the exception message on failure. The save cannot be cancelled
    ''' because it is given CancellationToken.None.
    ''' </summary>
    Private Shared Function TrySaveInventoryFocPlan(connectionString As String, plan As InventoryFocPlan, editor As String) As String
        Try
            SaveInventoryFocPlan(connectionString, plan, editor, CancellationToken.None)
            Return Nothing
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
End Class
End Namespace
