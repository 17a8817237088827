' Loads one item's stock movements from SQL Server into a DataTable snapshot and shows them in two
' grids. One grid shows settled movements and the other shows the open pool of delivery and
' receipt notes. A grid double-click, the Track button and the toolbar item-code box all go
' through ShowInventoryTracking. That method checks the branch and date selection, builds an
' InventoryPrintContext, reads the snapshot and hands it to BindInventoryTracking, which takes
' ownership of the table. Changing the branch or any date afterwards blanks both grids until Track
' is pressed again. The nested types carry the totals, plans and results used by free-of-charge
' cost recalculation.
Imports System.Collections.Generic
Imports System.Threading
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Web.Script.Serialization
Imports System.Windows.Forms
Namespace Global.DordaFen
Partial Public Class InventoryValueReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Trim(IsNull(...)) makes Null and padded values compare as empty strings. A Receipt Note
    ''' whose status is Null or 'Non Imported' passes, while one with any other status is hidden.
    ''' </summary>
    Private Const TrackingUnclearedFilter As String =
        "Trim(IsNull([MVoucherType], '')) IN ('Delivery Note', 'Receipt Note') AND " _
        & "Trim(IsNull([MProcessStatus], '')) IN ('Non Imported', '')"

    ''' <summary>
    ''' The form owns the table passed in. The old table is disposed only after both binding sources
    ''' have moved to the new one, so no grid is ever left pointing at a disposed table.
    ''' </summary>
    Private Sub BindInventoryTracking(table As DataTable, itemCode As String, context As InventoryPrintContext)
        InitializeInventoryTracking()
        ' The old table is held here because it cannot be disposed until the rebinding below has
        ' finished.
        Dim previousTable As DataTable = inventoryTrackingTable
        ' The flag is raised while the binding sources and labels are swapped and is lowered in
        ' Finally, so it cannot stay set if binding throws.
        inventoryTrackingValuesUpdating = True
        Try
            inventoryTrackingTable = table
            inventoryTrackingItemCode = itemCode
            inventoryTrackingContext = context

            ' Sort and filter are cleared before DataSource changes, so the old expressions are
            ' not applied to the incoming table while it is swapped in.
            TransactionsTBLBindingSource.RemoveSort()
            TransactionsTBLBindingSource.RemoveFilter()
            TransactionsTBLBindingSource.DataMember = String.Empty
            TransactionsTBLBindingSource.DataSource = table
            ' Delivery and Receipt Notes are kept out of the main grid; they appear only in the
            ' uncleared grid below.
            TransactionsTBLBindingSource.Filter =
                "NOT (Trim(IsNull([MVoucherType], '')) IN ('Delivery Note', 'Receipt Note'))"
            ' MID breaks ties between movements on the same date, so the row order is stable.
            ' Plain column names: Mono's BindingSource finds no column written in brackets.
            TransactionsTBLBindingSource.Sort = "MDate ASC, MID ASC"

            ' The focused grid exposes the operational uncleared pool. Non-imported notes
            ' may remain, while imported notes are already settled and therefore hidden.
            UnclearedTrackingBindingSource.RemoveSort()
            UnclearedTrackingBindingSource.RemoveFilter()
            UnclearedTrackingBindingSource.DataMember = String.Empty
            ' A separate DataView gives this binding source its own filter and sort over the same
            ' table, independent of the main grid's view.
            UnclearedTrackingBindingSource.DataSource = New DataView(table)
            UnclearedTrackingBindingSource.Filter = TrackingUnclearedFilter
            UnclearedTrackingBindingSource.Sort = "MDate ASC, MID ASC"

            ' The label shows either "All branches" or the chosen branch name, followed by the end
            ' of the current period.
            TrackingScopeLabel.Text =
                "Item: " & itemCode & "   |   " &
                If(context.AllBranches, "All branches", "Branch: " & context.Branch) &
                "   |   Through " & context.PeriodEnd.ToString("dd MMM yyyy")

            TrackingOpeningLegend.Text =
                "Opening: " & context.OpeningStart.ToString("dd MMM yyyy") & " - " &
                context.OpeningEnd.ToString("dd MMM yyyy")
            TrackingCurrentLegend.Text =
                "Current: " & context.PeriodStart.ToString("dd MMM yyyy") & " - " &
                context.PeriodEnd.ToString("dd MMM yyyy")
        Finally
            inventoryTrackingValuesUpdating = False
        End Try

        ' Runs only after the flag has been lowered, so the values are computed against the new
        ' table and context.
        RefreshInventoryTrackingValues()
        ' The recalculation button stays disabled while a cost recalculation is running or a
        ' quantity cancellation exists.
        RecalculateFocCostBtn.Enabled = Not inventoryCostRecalculating AndAlso quantityCancellation Is Nothing
        ' Binding the same table again must not dispose it, so only a different earlier table is
        ' released.
        If previousTable IsNot Nothing AndAlso Not ReferenceEquals(previousTable, table) Then
            previousTable.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Every entry point lands here. The method quietly does nothing while a recalculation or
    ''' cancellation is running, and it shows a message for each invalid selection before touching
    ''' the database.
    ''' </summary>
    Private Sub ShowInventoryTracking(itemCode As String)
        If inventoryCostRecalculating OrElse quantityCancellation IsNot Nothing Then
            Return
        End If

        If String.IsNullOrWhiteSpace(itemCode) Then
            MessageBox.Show(Me, "Please select an item with an item code before tracking.",
                            "Inventory Tracking", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        If Not allbranchcheck.Checked AndAlso String.IsNullOrWhiteSpace(BranchCmb.Text) Then
            MessageBox.Show(Me, "Please select a branch or All branches.",
                            "Inventory Tracking", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        ' OrElse stops at the first failing check. Each date range must not run backwards; equal
        ' start and end dates pass.
        If Not UpdateOpeningDateFromCurrentPeriod() OrElse
           VeryOldDatePicker.Value.Date > OpeningDatePicker.Value.Date OrElse
           CurrentPeriodFromPic.Value.Date > CurrentPeriodToPic.Value.Date Then
            MessageBox.Show(Me, "Please select valid opening and current period dates.",
                            "Inventory Tracking", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        ' The .Date values drop the time of day, so the context holds whole days only.
        Dim context As New InventoryPrintContext() With {
            .AllBranches = allbranchcheck.Checked,
            .Branch = BranchCmb.Text,
            .OpeningStart = VeryOldDatePicker.Value.Date,
            .OpeningEnd = OpeningDatePicker.Value.Date,
            .PeriodStart = CurrentPeriodFromPic.Value.Date,
            .PeriodEnd = CurrentPeriodToPic.Value.Date
        }

        ' This placeholder is disposed at once, but it keeps snapshot non-null so the Catch block
        ' can always compare and dispose it.
        Dim snapshot As New DataTable("InventoryTracking")
        Try
            Dim connectionString As String = Form1.DTConText.Text
            snapshot.Dispose()
            snapshot = ReadInventoryTrackingSnapshot(connectionString, itemCode, context)
            ' The connection string is stored only after the read has succeeded.
            inventoryTrackingConnectionString = connectionString
            BindInventoryTracking(snapshot, itemCode, context)
            TabControl1.SelectedTab = TabPage3
        Catch ex As Exception
            ' If binding failed after the form had taken the snapshot as inventoryTrackingTable,
            ' the form now owns it and it must not be disposed here.
            If Not ReferenceEquals(snapshot, inventoryTrackingTable) Then
                snapshot.Dispose()
            End If
            MessageBox.Show(Me, "Unable to load the item's transactions." & Environment.NewLine & ex.Message,
                            "Inventory Tracking", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns either a fully filled table or throws; on failure the partly filled table is
    ''' disposed before the exception is rethrown. The adapter opens and closes the connection
    ''' around Fill by itself.
    ''' </summary>
    Private Shared Function ReadInventoryTrackingSnapshot(
        connectionString As String, itemCode As String, context As InventoryPrintContext) As DataTable

        Dim snapshot As New DataTable("InventoryTracking")
        Try
            Using connection As New SqlConnection(connectionString)
                Using command As SqlCommand = CreateInventoryTrackingCommand(connection, itemCode, context)
                    Using adapter As New SqlDataAdapter(command)
                        adapter.Fill(snapshot)
                    End Using
                End Using
            End Using

            Return snapshot
        Catch
            snapshot.Dispose()
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Any change to the branch, the all-branches box or any period date invalidates the loaded
    ''' view, because its totals belong to the old scope.
    ''' </summary>
    Private Sub InventoryTracking_SelectionChanged(
        sender As Object, e As EventArgs) Handles _
        BranchCmb.TextChanged,
        allbranchcheck.CheckedChanged,
        VeryOldDatePicker.ValueChanged,
        OpeningDatePicker.ValueChanged,
        CurrentPeriodFromPic.ValueChanged,
        CurrentPeriodToPic.ValueChanged

        ' Nothing happens before initialization, when no view is loaded, in the designer or during
        ' disposal. Clearing the context below also makes later changes return here until the next
        ' load.
        If Not inventoryTrackingInitialized OrElse inventoryTrackingContext Is Nothing OrElse
           DesignMode OrElse IsDisposed OrElse Disposing Then
            Return
        End If

        ' Invalidate the loaded view immediately; the next explicit Track reload captures one coherent scope.
        inventoryTrackingContext = Nothing
        RecalculateFocCostBtn.Enabled = False
        ' The "1 = 0" filter matches no row, so both grids empty out while the table stays bound
        ' for the next load.
        TransactionsTBLBindingSource.Filter = "1 = 0"
        UnclearedTrackingBindingSource.Filter = "1 = 0"
        TrackingScopeLabel.Text = "Selection changed. Click Track to reload item " & inventoryTrackingItemCode & "."
        TrackingOpeningLegend.Text = "Opening period"
        TrackingCurrentLegend.Text = "Current period"
        RefreshInventoryTrackingValues()
    End Sub

    ''' <summary>
    ''' Releases the snapshot the form still owns when the form is disposed.
    ''' </summary>
    Private Sub InventoryTracking_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If inventoryTrackingTable IsNot Nothing Then inventoryTrackingTable.Dispose()
    End Sub

    Private Sub InventoryGrid_CellDoubleClick(
        sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellDoubleClick

        ' Clicks on header cells report negative indices and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        Dim row As DataGridViewRow = ItemHeadTblDataGridView.Rows(e.RowIndex)
        Dim sourceRow As DataRowView = TryCast(row.DataBoundItem, DataRowView)
        If sourceRow Is Nothing Then Return
        ' The column is checked first because not every bound table has the totals-row marker. A
        ' totals row has no item to track.
        If sourceRow.Row.Table.Columns.Contains(InventoryTotalRowColumn) AndAlso
           CBool(sourceRow(InventoryTotalRowColumn)) Then Return

        ShowInventoryTracking(Convert.ToString(sourceRow("ItemCode")))
    End Sub

    ''' <summary>
    ''' Unlike a double-click, which ignores the totals row silently, this button explains that a
    ''' real item row is needed.
    ''' </summary>
    Private Sub TrackBtn_Click(sender As Object, e As EventArgs) Handles TrackBtn.Click
        Dim row As DataGridViewRow = ItemHeadTblDataGridView.CurrentRow
        Dim sourceRow As DataRowView = If(row Is Nothing, Nothing, TryCast(row.DataBoundItem, DataRowView))
        If sourceRow Is Nothing OrElse
           (sourceRow.Row.Table.Columns.Contains(InventoryTotalRowColumn) AndAlso
            CBool(sourceRow(InventoryTotalRowColumn))) Then
            MessageBox.Show(Me, "Please select an item row before tracking.",
                            "Inventory Tracking", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        ShowInventoryTracking(Convert.ToString(sourceRow("ItemCode")))
    End Sub

    Private Sub FillByMItemCodeToolStripButton_Click(sender As Object, e As EventArgs) _
        Handles FillByMItemCodeToolStripButton.Click

        ' The text is passed as typed; a blank code is rejected inside ShowInventoryTracking.
        ShowInventoryTracking(MItemCodeToolStripTextBox.Text)
    End Sub

    ''' <summary>
    ''' Immutable set of sixteen totals, split four ways: quantity or value, opening or current
    ''' period, and settled or pending, each with an in and an out side. Fields are set only through
    ''' the constructor, whose parameters follow field order, so a swapped argument silently swaps
    ''' two totals.
    ''' </summary>
    Private Structure QuantityTotals
        Public ReadOnly InQty As Decimal
        Public ReadOnly OutQty As Decimal
        Public ReadOnly PendingInQty As Decimal
        Public ReadOnly PendingOutQty As Decimal
        Public ReadOnly CurrentPeriodInQty As Decimal
        Public ReadOnly CurrentPeriodOutQty As Decimal
        Public ReadOnly CurrentPeriodPendingInQty As Decimal
        Public ReadOnly CurrentPeriodPendingOutQty As Decimal
        Public ReadOnly OpeningInValue As Decimal
        Public ReadOnly OpeningOutValue As Decimal
        Public ReadOnly OpeningPendingInValue As Decimal
        Public ReadOnly OpeningPendingOutValue As Decimal
        Public ReadOnly CurrentPeriodInValue As Decimal
        Public ReadOnly CurrentPeriodOutValue As Decimal
        Public ReadOnly CurrentPeriodPendingInValue As Decimal
        Public ReadOnly CurrentPeriodPendingOutValue As Decimal

        Public Sub New(newInQty As Decimal, newOutQty As Decimal, newPendingInQty As Decimal, newPendingOutQty As Decimal,
                       newCurrentPeriodInQty As Decimal, newCurrentPeriodOutQty As Decimal,
                       newCurrentPeriodPendingInQty As Decimal, newCurrentPeriodPendingOutQty As Decimal,
                       newOpeningInValue As Decimal, newOpeningOutValue As Decimal,
                       newOpeningPendingInValue As Decimal, newOpeningPendingOutValue As Decimal,
                       newCurrentPeriodInValue As Decimal, newCurrentPeriodOutValue As Decimal,
                       newCurrentPeriodPendingInValue As Decimal, newCurrentPeriodPendingOutValue As Decimal)
            Me.InQty = newInQty
            Me.OutQty = newOutQty
            Me.PendingInQty = newPendingInQty
            Me.PendingOutQty = newPendingOutQty
            Me.CurrentPeriodInQty = newCurrentPeriodInQty
            Me.CurrentPeriodOutQty = newCurrentPeriodOutQty
            Me.CurrentPeriodPendingInQty = newCurrentPeriodPendingInQty
            Me.CurrentPeriodPendingOutQty = newCurrentPeriodPendingOutQty
            Me.OpeningInValue = newOpeningInValue
            Me.OpeningOutValue = newOpeningOutValue
            Me.OpeningPendingInValue = newOpeningPendingInValue
            Me.OpeningPendingOutValue = newOpeningPendingOutValue
            Me.CurrentPeriodInValue = newCurrentPeriodInValue
            Me.CurrentPeriodOutValue = newCurrentPeriodOutValue
            Me.CurrentPeriodPendingInValue = newCurrentPeriodPendingInValue
            Me.CurrentPeriodPendingOutValue = newCurrentPeriodPendingOutValue
        End Sub
    End Structure

    ''' <summary>
    ''' Pairs a display caption with the value it stands for.
    ''' </summary>
    Private NotInheritable Class InventoryAttributeFilterOption
        Public ReadOnly Property Caption As String
        Public ReadOnly Property Value As String

        Public Sub New(optionCaption As String, optionValue As String)
            Me.Caption = optionCaption
            Me.Value = optionValue
        End Sub
    End Class

    ''' <summary>
    ''' Captures the scope of one load. The tracking code fills only the branch and date fields; the
    ''' company fields and Logo are not set here.
    ''' </summary>
    Private NotInheritable Class InventoryPrintContext
        Public AllBranches As Boolean
        Public Branch As String
        Public OpeningStart As Date
        Public OpeningEnd As Date
        Public PeriodStart As Date
        Public PeriodEnd As Date
        Public CompanyName As String
        Public CompanyTax As String
        Public CompanyAddress As String
        Public Logo As Byte()
    End Class

    ''' <summary>
    ''' Groups one header row with its item and ledger rows and a free-text note.
    ''' </summary>
    Private NotInheritable Class InventoryCostCorrection
        Public Header As DataRow
        Public ReadOnly Items As New List(Of DataRow)()
        Public ReadOnly Ledgers As New List(Of DataRow)()
        Public AuditNotes As String
    End Class

    ''' <summary>
    ''' Running quantity, value and last average for one pool, plus an integer sequence.
    ''' </summary>
    Private NotInheritable Class InventoryFocPool
        Public Quantity As Decimal
        Public Value As Decimal
        Public LastAverage As Decimal
        Public Sequence As Integer
    End Class

    ''' <summary>
    ''' Carries either a prepared plan or an error message.
    ''' </summary>
    Private NotInheritable Class InventoryFocPreparation
        Public Plan As InventoryFocPlan
        Public ErrorMessage As String
    End Class

    ''' <summary>
    ''' Owns the Snapshot and Values tables and releases both on Dispose. Null tables are skipped.
    ''' </summary>
    Private NotInheritable Class InventoryFocPlan
        Implements IDisposable

        Public ItemCode As String
        Public Snapshot As DataTable
        Public Values As DataTable
        Public ReadOnly Movements As New List(Of Integer)()
        ''' <summary>
        ''' Pool keys are compared ignoring case, so keys differing only in case share one pool.
        ''' </summary>
        Public ReadOnly Pools As New Dictionary(Of String, InventoryFocPool)(StringComparer.OrdinalIgnoreCase)

        Public Sub Dispose() Implements IDisposable.Dispose
            If Snapshot IsNot Nothing Then Snapshot.Dispose()
            If Values IsNot Nothing Then Values.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' Dispose releases every item plan and then empties Items; ItemCodes and Problems are left as
    ''' they are.
    ''' </summary>
    Private NotInheritable Class InventoryAllFocPlan
        Implements IDisposable

        Public ReadOnly ItemCodes As New List(Of String)()
        Public ReadOnly Items As New List(Of InventoryFocPlan)()
        Public ReadOnly Problems As New List(Of String)()

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each item As InventoryFocPlan In Items
                item.Dispose()
            Next
            Items.Clear()
        End Sub
    End Class

    Private NotInheritable Class InventoryAllFocPreparation
        Public Plan As InventoryAllFocPlan
        Public ErrorMessage As String
    End Class

    ''' <summary>
    ''' Records which items were saved, the problems met, how many items remained, and whether and
    ''' why the run stopped early.
    ''' </summary>
    Private NotInheritable Class InventoryAllFocResult
        Public ReadOnly SavedItems As New List(Of String)()
        Public ReadOnly Problems As New List(Of String)()
        Public RemainingCount As Integer
        Public Cancelled As Boolean
        Public StopReason As String
    End Class
End Class
End Namespace
