Namespace Global.DordaFen
Partial Public Class InventoryValueReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The single-item plan as the item button reads it: Movements are row positions in Table, and
    ''' the plan carries the database and editor it is saved with.
    ''' </summary>
    Private NotInheritable Class InventoryFocItemPlan
        Implements IDisposable

        Public Plan As InventoryFocPlan
        Public ConnectionString As String
        Public Editor As String
        Public ReadOnly Movements As New List(Of Integer)()

        ''' <summary>
        ''' The recalculated values; each row's Original version holds the value as read.
        ''' </summary>
        Public ReadOnly Property Table As DataTable
            Get
                Return Plan.Values
            End Get
        End Property

        Public Function OriginalTotalCost(row As DataRow) As Decimal
            Return InventoryMovementValue(InventoryTrackingDecimal(Plan.Snapshot.Rows.Find(row("MID")), "MTotalCost"))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Plan.Dispose()
        End Sub
    End Class

    Private NotInheritable Class InventoryFocItemPreparation
        Public Plan As InventoryFocItemPlan
        Public ErrorMessage As String
    End Class

    ''' <summary>
    ''' Failures are returned as a message rather than thrown.
    ''' </summary>
    Private Shared Function loadInventoryFocPreparation(connectionString As String, itemCode As String, editor As String) As InventoryFocItemPreparation
        Dim preparation = TryPrepareInventoryFocPlan(connectionString, itemCode)
        If preparation.Plan Is Nothing Then Return New InventoryFocItemPreparation With {.ErrorMessage = preparation.ErrorMessage}
        Dim values = preparation.Plan.Values
        Dim item As New InventoryFocItemPlan With {.Plan = preparation.Plan, .ConnectionString = connectionString, .Editor = editor}
        item.Movements.AddRange(preparation.Plan.Movements.Select(Function(id) values.Rows.IndexOf(values.Rows.Find(id))))
        Return New InventoryFocItemPreparation With {.Plan = item}
    End Function

    ''' <summary>
    ''' Nothing means the save succeeded. Otherwise the exception message is returned.
    ''' </summary>
    Private Shared Function applyInventoryFoc(foc As InventoryFocItemPlan) As String
        Return TrySaveInventoryFocPlan(foc.ConnectionString, foc.Plan, foc.Editor)
    End Function

    Private Shared Function BuildInventoryAllFocPlan(connectionString As String, cancellationToken As Threading.CancellationToken, progress As IProgress(Of String)) As InventoryAllFocPreparation
        Return TryPrepareAllInventoryFocPlans(connectionString, cancellationToken, progress)
    End Function

    Private Shared Function SaveInventoryAllFocPlan(connectionString As String, editor As String, plan As InventoryAllFocPlan, cancellationToken As Threading.CancellationToken, progress As IProgress(Of String)) As InventoryAllFocResult
        Return TrySaveAllInventoryFocPlans(connectionString, plan, editor, cancellationToken, progress)
    End Function

    ''' <summary>
    ''' Rereads the tracked item with the database and item code it was tracked with.
    ''' </summary>
    Private Function LoadInventoryTrackingTable(context As InventoryPrintContext) As DataTable
        Return ReadInventoryTrackingSnapshot(inventoryTrackingConnectionString, inventoryTrackingItemCode, context)
    End Function

    ''' <summary>
    ''' Rereads the tracked item after an all-items save. The plan needs no reading: the tracked
    ''' item's rows come from the database as saved.
    ''' </summary>
    Private Function LoadUnderlyingInventoryTransactions(connectionString As String, plan As InventoryAllFocPlan, context As InventoryPrintContext) As DataTable
        Return ReadInventoryTrackingSnapshot(connectionString, inventoryTrackingItemCode, context)
    End Function

    ''' <summary>
    ''' Reloads the report's quantities and values for the selection it was last loaded with. Does
    ''' nothing before a report has been loaded. End dates are inclusive, so each window ends before
    ''' the next day.
    ''' </summary>
    Private Async Function RefreshInventoryReportAfterValueEditAsync(Optional connectionString As String = Nothing) As Task
        Dim context = loadedInventoryPrintContext
        If context Is Nothing Then Return
        Dim cancellation As New Threading.CancellationTokenSource()
        quantityCancellation = cancellation
        SetInventoryReportLoading(True)
        Try
            ApplyQuantities(Await ReadQuantitiesAsync(If(connectionString, Form1.DTConText.Text), context.Branch, context.AllBranches,
                                                      context.OpeningStart, context.OpeningEnd.AddDays(1),
                                                      context.PeriodStart, context.PeriodEnd.AddDays(1), cancellation.Token))
        Finally
            quantityCancellation = Nothing
            cancellation.Dispose()
            SetInventoryReportLoading(False)
        End Try
    End Function

    ''' <summary>
    ''' Takes no parameter, one, or an array, as the callers pass them.
    ''' </summary>
    Private Shared Function ReadInventoryCostTable(connection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction, sql As String, ParamArray parameters As SqlClient.SqlParameter()) As DataTable
        Return ReadInventoryCostTable(connection, transaction, sql, parameters.AsEnumerable())
    End Function
End Class
End Namespace
