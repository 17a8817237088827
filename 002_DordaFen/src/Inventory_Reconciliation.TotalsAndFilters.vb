' Runs the inventory reconciliation form: it sets up computed transaction value columns, the
' totals event wiring and the grid splitter layout before the data calls at load. It then keeps
' the ledger and transaction totals, and their difference, current as rows or filters change. The
' splitter keeps a proportional share of the height, stored in ledgerPanelShare and guarded by
' gridLayoutReady and isAdjustingGridLayout. Each grid's filter is built from a captured base
' filter plus an inventory voucher-type limit and an optional issues-only restriction. Totals are
' rebuilt from several events, and the flags checked in UpdateTotals keep that rebuild from
' re-entering itself.
Imports System.Data
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Drawing2D
Imports System.Reflection
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ProgressBar
Imports System.Globalization
Imports System.Security.Permissions
Namespace Global.DordaFen
Partial Public Class Inventory_Reconciliation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validate commits the value in the focused cell editor, EndEdit pushes it into the current
    ''' row, and only then does UpdateAll send the dataset's pending changes.
    ''' </summary>
    Private Sub LedgerMainTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerMainTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.LedgerMainTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub Inventory_Reconciliation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The designer host also raises Load, so data setup is skipped there.
        If Me.DesignMode OrElse System.ComponentModel.LicenseManager.UsageMode = System.ComponentModel.LicenseUsageMode.Designtime Then
            Exit Sub
        End If

        ' These run before LoadBranches and RefreshInventory so the computed columns and totals
        ' handlers already exist when data arrives.
        ConfigureTransactionValues()
        ConfigureTotals()
        ConfigureGridLayout()

        LoadBranches()
        RefreshInventory()
    End Sub

    Private Sub ConfigureGridLayout()
        ' Runs once, so the share is taken from the splitter distance set in the designer and not
        ' from later resizes.
        If gridLayoutReady Then
            Exit Sub
        End If

        Dim availableHeight As Integer = Me.GridsSplitContainer.ClientSize.Height - Me.GridsSplitContainer.SplitterWidth
        If availableHeight > 0 Then
            ' Example: client height 410 minus splitter width 10 gives 400; a distance of 240
            ' gives a share of 0.6.
            ledgerPanelShare = CDbl(Me.GridsSplitContainer.SplitterDistance) / availableHeight
        End If

        ' The form is shrunk to fit the MDI parent's client area, or the screen's working area
        ' when it has no MDI parent; it is never enlarged.
        Dim workingArea As Size = If(Me.MdiParent Is Nothing,
            Windows.Forms.Screen.FromControl(Me).WorkingArea.Size,
            Me.MdiParent.ClientSize)
        Me.Size = New Size(Math.Min(Me.Width, workingArea.Width), Math.Min(Me.Height, workingArea.Height))

        ' Set before FitGridPanels, which returns at once while this flag is False.
        gridLayoutReady = True
        FitGridPanels()
    End Sub

    Private Sub GridsSplitContainer_SizeChanged(sender As Object, e As EventArgs) Handles GridsSplitContainer.SizeChanged
        FitGridPanels()
    End Sub

    Private Sub GridsSplitContainer_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles GridsSplitContainer.SplitterMoved
        ' Moves caused by FitGridPanels's own assignment are ignored, so clamping or rounding
        ' cannot overwrite the share; only other moves update it.
        If Not gridLayoutReady OrElse isAdjustingGridLayout Then
            Exit Sub
        End If

        Dim availableHeight As Integer = Me.GridsSplitContainer.ClientSize.Height - Me.GridsSplitContainer.SplitterWidth
        If availableHeight > 0 Then
            ledgerPanelShare = CDbl(Me.GridsSplitContainer.SplitterDistance) / availableHeight
        End If
    End Sub

    Private Sub FitGridPanels()
        If Not gridLayoutReady OrElse isAdjustingGridLayout Then
            Exit Sub
        End If

        Dim availableHeight As Integer = Me.GridsSplitContainer.ClientSize.Height - Me.GridsSplitContainer.SplitterWidth
        ' When the container cannot hold both panel minimums, the splitter is left as it is rather
        ' than given a distance outside its valid range.
        If availableHeight < Me.GridsSplitContainer.Panel1MinSize + Me.GridsSplitContainer.Panel2MinSize Then
            Exit Sub
        End If

        ' Raised so the SplitterMoved event from the assignment below does not recompute the
        ' share; Finally clears it even if the assignment throws.
        isAdjustingGridLayout = True
        Try
            Dim splitDistance As Integer = CInt(availableHeight * ledgerPanelShare)
            ' Example: 400 available with share 0.6 gives 240; with both minimums at 25, any
            ' result is clamped to 25..375, so share 0.95 (380) becomes 375.
            splitDistance = Math.Max(Me.GridsSplitContainer.Panel1MinSize, Math.Min(splitDistance, availableHeight - Me.GridsSplitContainer.Panel2MinSize))
            Me.GridsSplitContainer.SplitterDistance = splitDistance
        Finally
            isAdjustingGridLayout = False
        End Try
    End Sub

    Private Sub ConfigureTransactionValues()
        Dim transactionTable = Me.DordaFenDBDataSet.TransactionsTBL

        If Not transactionTable.Columns.Contains("ReconciliationValueIn") Then
            ' The expression column holds MTotalCost only when the movement quantity is non-null
            ' and nonzero, else 0; the Contains check keeps repeated calls from adding a duplicate
            ' column.
            transactionTable.Columns.Add("ReconciliationValueIn", GetType(Decimal), "IIF(ISNULL(MQtyIN, 0) <> 0, MTotalCost, 0)")
        End If

        If Not transactionTable.Columns.Contains("ReconciliationValueOut") Then
            transactionTable.Columns.Add("ReconciliationValueOut", GetType(Decimal), "IIF(ISNULL(MQtyOUT, 0) <> 0, MTotalCost, 0)")
        End If

        InValue.DataPropertyName = "ReconciliationValueIn"
        OutValue.DataPropertyName = "ReconciliationValueOut"
        ' Mono's grid maps its columns to the list's fields only when it is bound, so it is bound
        ' again for the two columns to show the computed values.
        Me.TransactionsTBLDataGridView.DataSource = Nothing
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
    End Sub

    Private Sub ConfigureTotals()
        ' Runs once so the table handlers are not subscribed twice, which would rerun the totals
        ' for each duplicate.
        If totalsInitialized Then
            Exit Sub
        End If

        If VoucherViewCmb.SelectedIndex < 0 Then
            ' Index 0 is the full view and index 1 the issues-only view; this change also raises
            ' SelectedIndexChanged, but UpdateTotals returns because totalsInitialized is still
            ' False.
            VoucherViewCmb.SelectedIndex = 0
        End If

        ' Table events catch edits to rows that the filtered binding sources may not show, while
        ' ListChanged below covers changes to the filtered views.
        AddHandler Me.DordaFenDBDataSet.LedgerMainTBL.RowChanged, AddressOf ReconciliationRows_Changed
        AddHandler Me.DordaFenDBDataSet.LedgerMainTBL.RowDeleted, AddressOf ReconciliationRows_Changed
        AddHandler Me.DordaFenDBDataSet.TransactionsTBL.RowChanged, AddressOf ReconciliationRows_Changed
        AddHandler Me.DordaFenDBDataSet.TransactionsTBL.RowDeleted, AddressOf ReconciliationRows_Changed
        AddHandler Me.DordaFenDBDataSet.LedgerMainTBL.TableCleared, AddressOf ReconciliationTable_Cleared
        AddHandler Me.DordaFenDBDataSet.TransactionsTBL.TableCleared, AddressOf ReconciliationTable_Cleared
        totalsInitialized = True
    End Sub

    Private Sub GridData_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles LedgerMainTBLBindingSource.ListChanged, TransactionsTBLBindingSource.ListChanged
        UpdateTotals()
    End Sub

    Private Sub UpdateTotals()
        ' isUpdatingComparison blocks re-entry, so ListChanged or row events raised during the
        ' update below return here instead of recursing.
        If Not totalsInitialized OrElse isInitializing OrElse isRefreshing OrElse isUpdatingComparison Then
            Exit Sub
        End If

        isUpdatingComparison = True
        Try
            UpdateVoucherComparison()
            UpdateDisplayedTotals()
        Finally
            isUpdatingComparison = False
        End Try
    End Sub

    Private Sub UpdateDisplayedTotals()
        ' Sums cover only rows visible through each binding source's filter; ledger sums are read
        ' with .Value, while transaction sums may come back empty.
        Dim ledgerDebit As Decimal = SumVisibleValues(Me.LedgerMainTBLBindingSource, "LedDr", False).Value
        Dim ledgerCredit As Decimal = SumVisibleValues(Me.LedgerMainTBLBindingSource, "LedCr", False).Value
        Dim transactionIn As Decimal? = SumVisibleValues(Me.TransactionsTBLBindingSource, "ReconciliationValueIn", True)
        Dim transactionOut As Decimal? = SumVisibleValues(Me.TransactionsTBLBindingSource, "ReconciliationValueOut", True)
        ' Example: debit 1500 and credit 400 give ledger net 1100; in 900 and out 200 give
        ' transaction net 700, so the difference shown is 400.000.
        Dim ledgerNet As Decimal = ledgerDebit - ledgerCredit
        Dim transactionNet As Decimal? = Nothing

        ' The transaction net exists only when both sums have a value; otherwise the difference is
        ' reported as unavailable.
        If transactionIn.HasValue AndAlso transactionOut.HasValue Then
            transactionNet = transactionIn.Value - transactionOut.Value
        End If

        SetTotalValue(TotalDebitValueLabel, ledgerDebit, "Total Debit for the filtered ledger rows.")
        SetTotalValue(TotalCreditValueLabel, ledgerCredit, "Total Credit for the filtered ledger rows.")
        SetTotalValue(LedgerNetValueLabel, ledgerNet, "Ledger net = Total Debit - Total Credit.")
        SetTotalValue(TotalValueInLabel, transactionIn, "Total Value In for the filtered transaction rows.")
        SetTotalValue(TotalValueOutLabel, transactionOut, "Total Value Out for the filtered transaction rows.")
        SetTotalValue(TransactionNetValueLabel, transactionNet, "Transaction net = Total Value In - Total Value Out.")

        If transactionNet.HasValue Then
            Dim difference As Decimal = ledgerNet - transactionNet.Value
            DifferenceLabel.Text = "Difference (ledger net - transaction net): " & difference.ToString("N3")
            DifferenceLabel.ForeColor = Color.FromArgb(39, 57, 78)
        Else
            DifferenceLabel.Text = "Difference unavailable: a transaction movement is missing Total Cost."
            DifferenceLabel.ForeColor = Color.FromArgb(180, 40, 40)
        End If

        ' The tooltip repeats the label text so the full message can be read when the label is too
        ' narrow.
        totalsToolTip.SetToolTip(DifferenceLabel, DifferenceLabel.Text)
    End Sub

    Private Sub ReconciliationRows_Changed(sender As Object, e As DataRowChangeEventArgs)
        UpdateTotals()
    End Sub

    Private Sub ReconciliationTable_Cleared(sender As Object, e As DataTableClearEventArgs)
        UpdateTotals()
    End Sub

    Private Sub VoucherViewCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VoucherViewCmb.SelectedIndexChanged
        UpdateTotals()
    End Sub

    Private ReadOnly Property ShowIssuesOnly As Boolean
        Get
            Return VoucherViewCmb.SelectedIndex = 1
        End Get
    End Property

    Private Sub CaptureBaseFilters()
        ' Convert.ToString turns a Nothing filter into an empty string so the comparisons below
        ' work.
        Dim currentLedgerFilter As String = Convert.ToString(Me.LedgerMainTBLBindingSource.Filter)
        Dim currentTransactionFilter As String = Convert.ToString(Me.TransactionsTBLBindingSource.Filter)

        ' A filter that differs from the one ApplyVoucherView last assigned was set elsewhere and
        ' becomes the new base; the form's own composed filter is never captured, so it is not
        ' wrapped again.
        If currentLedgerFilter <> appliedLedgerFilter Then
            ledgerBaseFilter = currentLedgerFilter
        End If
        If currentTransactionFilter <> appliedTransactionFilter Then
            transactionBaseFilter = currentTransactionFilter
        End If
    End Sub

    Private Shared Function InventoryTransactionFilter(baseFilter As String) As String
        If String.IsNullOrWhiteSpace(baseFilter) Then
            Return InventoryVoucherTypeFilter
        End If

        ' The base filter is parenthesised and ANDed with the voucher-type list; TRIM and ISNULL
        ' let null or padded voucher types still compare.
        Return "(" & baseFilter & ") AND (TRIM(ISNULL([MVoucherType], '')) IN (" &
               "'Sales', 'Sales Return', 'Purchase', 'Purchase Return', 'Stock Transfer', " &
               "'Opening Stock', 'Stock Adjustment IN', 'Stock Adjustment OUT', " &
               "'Physical Stock'))"
    End Function

    Private Function VoucherViewFilter(table As DataTable, idColumn As String, baseFilter As String) As String
        If Not ShowIssuesOnly Then
            Return baseFilter
        End If

        Dim issueIds As New List(Of String)()
        For Each comparison In voucherRows
            ' Only comparison entries whose row belongs to the given table and whose status is not
            ' Matched are collected.
            If comparison.Key.Table Is table AndAlso comparison.Value.Status <> VoucherStatus.Matched Then
                ' Invariant culture keeps the ID free of culture-specific separators inside the
                ' filter expression.
                issueIds.Add(Convert.ToString(comparison.Key(idColumn), CultureInfo.InvariantCulture))
            End If
        Next

        ' "1 = 0" matches no row, so the issues view is empty when there are no issues; IDs 4 and
        ' 9 give "[LedID] IN (4,9)".
        Dim issueFilter As String = If(issueIds.Count = 0, "1 = 0", "[" & idColumn & "] IN (" & String.Join(",", issueIds) & ")")

        If String.IsNullOrWhiteSpace(baseFilter) Then
            Return issueFilter
        End If

        Return "(" & baseFilter & ") AND (" & issueFilter & ")"
    End Function

    Private Sub ApplyVoucherView()
        appliedLedgerFilter = VoucherViewFilter(Me.DordaFenDBDataSet.LedgerMainTBL, "LedID", ledgerBaseFilter)
        ' The transaction filter always carries the voucher-type limit; the issues restriction is
        ' added on top of it.
        appliedTransactionFilter = VoucherViewFilter(Me.DordaFenDBDataSet.TransactionsTBL, "MID", InventoryTransactionFilter(transactionBaseFilter))

        ' Only assign when something actually changed.
        If Convert.ToString(Me.LedgerMainTBLBindingSource.Filter) <> appliedLedgerFilter Then
            ' Assigning Filter rebuilds the view and raises ListChanged, which reruns
            ' UpdateTotals, so identical filters are not reassigned.
            Me.LedgerMainTBLBindingSource.Filter = appliedLedgerFilter
        End If
        If Convert.ToString(Me.TransactionsTBLBindingSource.Filter) <> appliedTransactionFilter Then
            Me.TransactionsTBLBindingSource.Filter = appliedTransactionFilter
        End If
    End Sub

    Private Shared Function RoundVoucherAmount(value As Decimal) As Decimal
        ' Rounds to three places with midpoints away from zero: 2.0005 becomes 2.001 and -2.0005
        ' becomes -2.001, where banker's rounding would give 2.000 and -2.000.
        Return Decimal.Round(value, 3, MidpointRounding.AwayFromZero)
    End Function
End Class
End Namespace
