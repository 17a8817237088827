' Reconciles inventory ledger entries against inventory transaction rows for the selected branch
' and date range, and highlights the vouchers that disagree in both grids. RefreshInventory fills
' the two tables, sets their binding-source filters and then runs UpdateTotals.
' UpdateVoucherComparison groups the rows of both filtered views by branch, voucher type and
' voucher number into VoucherComparison objects, records each row's group in voucherRows, and
' fills the summary labels. The grid formatting and tooltip handlers read voucherRows, so a row is
' coloured only after a comparison pass has mapped it. The isInitializing and branchesLoaded flags
' gate refreshes, and statusIsError keeps an error message from being replaced by ordinary status
' text.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data
Imports System.Globalization
Imports System.Text
Imports Microsoft.Reporting.WinForms

Namespace Global.DordaFen
Partial Public Class Inventory_Reconciliation
    Inherits System.Windows.Forms.Form

    Partial Private Class VoucherComparison
        ''' <summary>
        ''' Built from the first row seen for the voucher, keeping that row's original spelling, and
        ''' shown in the tooltip.
        ''' </summary>
        Public Caption As String
        ''' <summary>
        ''' Trimmed branch as first seen, which may be empty. It is the key into the per-branch
        ''' counts that UpdateVoucherCounts returns.
        ''' </summary>
        Public Branch As String
        ''' <summary>
        ''' False when the row lacked a branch, voucher type or number. Such a row gets its own
        ''' comparison and is never grouped with another.
        ''' </summary>
        Public KeyComplete As Boolean
        ''' <summary>
        ''' Row tallies for each side. Zero on one side marks a voucher as absent from that grid.
        ''' </summary>
        Public LedgerRows As Integer
        Public TransactionRows As Integer
        ''' <summary>
        ''' Sums of LedDr and LedCr over the ledger rows. Null cells add nothing.
        ''' </summary>
        Public Debit As Decimal
        Public Credit As Decimal
        ''' <summary>
        ''' Sums of ReconciliationValueIn and ValueOut over the transaction rows. Null cells are
        ''' skipped here but clear the matching Complete flag.
        ''' </summary>
        Public ValueIn As Decimal
        Public ValueOut As Decimal
        ''' <summary>
        ''' Start True and are set False for good once any transaction row has a null value on that
        ''' side.
        ''' </summary>
        Public InComplete As Boolean = True
        Public OutComplete As Boolean = True
        ''' <summary>
        ''' Filled by UpdateVoucherComparison only for the vouchers that are displayed.
        ''' </summary>
        Public ToolTipText As String

        ''' <summary>
        ''' True only when both grids have rows and Value In is complete. The comparison uses
        ''' RoundVoucherAmount on both sides, so differences below its rounding step are ignored.
        ''' </summary>
        Public ReadOnly Property DebitDifferent As Boolean
            Get
                Return LedgerRows > 0 _
                    AndAlso TransactionRows > 0 _
                    AndAlso InComplete _
                    AndAlso RoundVoucherAmount(Debit) <> RoundVoucherAmount(ValueIn)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Rebuilds the row-to-voucher map and all the voucher summaries from the current filtered
    ''' tables. Callers should run it after the data or filters change, before the grids repaint.
    ''' </summary>
    Private Sub UpdateVoucherComparison()
        CaptureBaseFilters()

        ' Cleared first so that rows from an earlier load cannot keep pointing at stale vouchers.
        voucherRows.Clear()
        Dim groupedVouchers As New Dictionary(Of Tuple(Of String, String, Integer), VoucherComparison)
        Dim comparisons As New List(Of VoucherComparison)
        ' Both views use the same filters the grids show, so the comparison covers exactly the
        ' visible selection.
        Using ledgerView As New DataView(Me.DordaFenDBDataSet.LedgerMainTBL, ledgerBaseFilter, "", DataViewRowState.CurrentRows),
            transactionView As New DataView(Me.DordaFenDBDataSet.TransactionsTBL, InventoryTransactionFilter(transactionBaseFilter), "", DataViewRowState.CurrentRows)
            ' Ledger rows go first and transaction rows second into the same dictionary, so a
            ' transaction row with a matching key joins the ledger's voucher instead of starting a
            ' new one.
            AddVoucherRows(ledgerView, True, groupedVouchers, comparisons)
            AddVoucherRows(transactionView, False, groupedVouchers, comparisons)
        End Using

        ApplyVoucherView()
        Dim displayedComparisons As New List(Of VoucherComparison)
        ' Dim x(3) gives four slots, indexed by the integer value of each VoucherStatus. These
        ' counts cover every voucher, before the issues-only view is applied.
        Dim founding(3) As Integer
        For Each voucher In comparisons
            founding(CInt(voucher.Status)) += 1
            ' In issues-only mode, matched vouchers are dropped from the display lists but still
            ' counted above.
            If Not ShowIssuesOnly OrElse voucher.Status <> VoucherStatus.Matched Then
                displayedComparisons.Add(voucher)
            End If
        Next
        ' The branch counts come from the displayed vouchers only. Each displayed voucher was
        ' included, so its Branch is always a key in the returned dictionary.
        Dim branchCounts = UpdateVoucherCounts(displayedComparisons)
        Dim displayedCounts(3) As Integer
        For Each voucher In displayedComparisons
            displayedCounts(CInt(voucher.Status)) += 1
            ' A complete key means this voucher is one unique voucher per grid, so the count is 1
            ' or 0. An incomplete key cannot be counted and shows "unknown".
            voucher.ToolTipText = DescribeVoucher(voucher) _
                & Environment.NewLine _
                & "Counted vouchers: ledger " & If(voucher.KeyComplete, If(voucher.LedgerRows > 0, "1", "0"), "unknown") _
                & ", transactions " & If(voucher.KeyComplete, If(voucher.TransactionRows > 0, "1", "0"), "unknown") _
                & ". Repeated item lines count once." _
                & Environment.NewLine & DescribeCounts(branchCounts(voucher.Branch), "Branch voucher counts")
        Next

        ' Label counts reflect the displayed vouchers. With issues only on, the matched count is
        ' therefore always 0 here.
        VoucherComparisonLabel.Text = "Voucher checks: " _
            & displayedCounts(CInt(VoucherStatus.Matched)).ToString("N0") & " matched | " _
            & displayedCounts(CInt(VoucherStatus.Different)).ToString("N0") & " different | " _
            & displayedCounts(CInt(VoucherStatus.Missing)).ToString("N0") & " missing | " _
            & displayedCounts(CInt(VoucherStatus.Incomplete)).ToString("N0") & " incomplete" _
            & Environment.NewLine _
            & "Amber: amount difference | Red: missing voucher | Purple: incomplete data. Hover for details."
        totalsToolTip.SetToolTip(VoucherComparisonLabel, VoucherComparisonLabel.Text _
            & Environment.NewLine _
            & "Compared within the current filters by Branch + Voucher Type + Voucher No. Names ignore case and surrounding spaces. Totals are compared at three decimals." _
            & Environment.NewLine _
            & "Rows with an incomplete voucher key are flagged separately, never matched together.")
        ' The notice gets the counts from before filtering, so it still reports matches when
        ' issues only hides them.
        UpdateReconciliationNotice(founding, comparisons.Count)
        ' A standing error message is left in place. Otherwise the status reports an empty
        ' selection, an empty issues view, or the row counts.
        If Not statusIsError Then
            If comparisons.Count = 0 Then
                SetStatus("No ledger entries or transaction rows found for the selected filters.")
            ElseIf ShowIssuesOnly AndAlso displayedComparisons.Count = 0 Then
                SetStatus("No mismatched, missing or incomplete vouchers. Choose All vouchers to show matching rows.")
            Else
                SetStatus("Ledger entries: " & LedgerMainTBLBindingSource.Count.ToString("N0") _
                          & " | Transaction rows: " & TransactionsTBLBindingSource.Count.ToString("N0") _
                          & " | " & BranchCmb.Text & If(ShowIssuesOnly, " | Issues only", ""))
            End If
        End If
        ' Forces CellFormatting to run again, so the row colours follow the new voucherRows map.
        LedgerMainTBLDataGridView.Invalidate()
        TransactionsTBLDataGridView.Invalidate()
    End Sub

    ''' <summary>
    ''' Colours the notice by severity: missing (red) beats different (amber), which beats
    ''' incomplete (purple). For example, 2 different, 0 missing and 5 incomplete gives amber.
    ''' </summary>
    Private Sub UpdateReconciliationNotice(counts() As Integer,
                                           total As Integer)
        ' The notice also carries error text set by SetStatus, so it is left alone while an error
        ' is shown.
        If statusIsError Then
            Return
        End If

        Dim different = counts(CInt(VoucherStatus.Different))
        Dim missing = counts(CInt(VoucherStatus.Missing))
        Dim incomplete = counts(CInt(VoucherStatus.Incomplete))
        If total = 0 Then
            ReconciliationNoticeLabel.Text = "No vouchers in the current selection."
            ReconciliationNoticeLabel.BackColor = Color.FromArgb(235, 239, 244)
            ReconciliationNoticeLabel.ForeColor = Color.FromArgb(85, 99, 116)
        ElseIf different + missing + incomplete = 0 Then
            ReconciliationNoticeLabel.Text = "All " & total.ToString("N0") & " vouchers match." & If(ShowIssuesOnly, " No issues to show.", "")
            ReconciliationNoticeLabel.BackColor = Color.FromArgb(230, 243, 235)
            ReconciliationNoticeLabel.ForeColor = Color.FromArgb(30, 100, 60)
        Else
            ReconciliationNoticeLabel.Text = "Needs review: " _
                & different.ToString("N0") & " different | " _
                & missing.ToString("N0") & " missing | " _
                & incomplete.ToString("N0") & " incomplete"
            If missing > 0 Then
                ReconciliationNoticeLabel.BackColor = Color.FromArgb(255, 225, 225)
                ReconciliationNoticeLabel.ForeColor = Color.FromArgb(130, 30, 30)
            ElseIf different > 0 Then
                ReconciliationNoticeLabel.BackColor = Color.FromArgb(255, 235, 180)
                ReconciliationNoticeLabel.ForeColor = Color.FromArgb(110, 75, 10)
            Else
                ReconciliationNoticeLabel.BackColor = Color.FromArgb(239, 228, 250)
                ReconciliationNoticeLabel.ForeColor = Color.FromArgb(90, 45, 125)
            End If
        End If
        totalsToolTip.SetToolTip(ReconciliationNoticeLabel,
                                 ReconciliationNoticeLabel.Text & Environment.NewLine _
                                 & "Status covers all vouchers in the date/branch selection before the issues view is applied. Totals and counts below the grids cover displayed rows.")
    End Sub

    ''' <summary>
    ''' Totals the displayed vouchers overall and per branch through VoucherCounts.Include, fills
    ''' the count labels and tooltips, and returns the per-branch counts so that each voucher
    ''' tooltip can quote its branch.
    ''' </summary>
    Private Function UpdateVoucherCounts(comparisons As List(Of VoucherComparison)) _
        As SortedDictionary(Of String, VoucherCounts)
        Dim totals As New VoucherCounts
        ' Branches that differ only in case share one entry, and they are listed in
        ' case-insensitive order in the tooltip.
        Dim branches As New SortedDictionary(Of String, VoucherCounts)(StringComparer.OrdinalIgnoreCase)
        For Each voucher In comparisons
            totals.Include(voucher)
            Dim branchCounts As VoucherCounts = Nothing
            If Not branches.TryGetValue(voucher.Branch, branchCounts) Then
                branchCounts = New VoucherCounts
                branches.Add(voucher.Branch, branchCounts)
            End If
            branchCounts.Include(voucher)
        Next

        Dim branchDifferences = 0
        Dim tooltipText As New StringBuilder
        tooltipText.AppendLine("Count each Branch + Voucher Type + Voucher No. once in each filtered grid.")
        tooltipText.AppendLine("Multiple item or ledger lines for the same voucher do not increase the count.")
        tooltipText.AppendLine(DescribeCounts(totals, "All displayed branches"))
        For Each branch In branches
            ' A branch counts as differing when its ledger and transaction voucher counts are
            ' unequal.
            If branch.Value.Difference <> 0 Then
                branchDifferences += 1
            End If
            ' An empty branch key comes from rows whose branch was blank, so it is given a
            ' readable caption.
            tooltipText.AppendLine(DescribeCounts(branch.Value, If(branch.Key.Length = 0, "(Missing branch)", branch.Key)))
        Next
        tooltipText.Append("Rows missing a branch, voucher type or voucher number are uncounted; their unique count is unknown.")

        ' Any uncounted row makes the totals a lower bound, so the caption says "Known"
        ' difference.
        Dim hasIncompleteCounts = totals.UncountedLedgerRows > 0 OrElse totals.UncountedTransactionRows > 0
        VoucherCountDifferenceLabel.Text = (If(hasIncompleteCounts, "Known voucher count difference", "Voucher count difference")) _
            & " (ledger - transactions): " & totals.Difference.ToString("N0") _
            & " | Branch differences: " & branchDifferences.ToString("N0")
        Dim backgroundColor = Color.FromArgb(230, 243, 235)
        Dim textColor = Color.FromArgb(30, 100, 60)
        ' Colour precedence is: a branch count difference (red), then incomplete keys (purple),
        ' then vouchers lacking a counterpart (pale amber). Otherwise the label stays green.
        If branchDifferences > 0 Then
            backgroundColor = Color.FromArgb(255, 225, 225)
            textColor = Color.FromArgb(130, 30, 30)
        ElseIf hasIncompleteCounts Then
            backgroundColor = Color.FromArgb(239, 228, 250)
            textColor = Color.FromArgb(90, 45, 125)
        ElseIf totals.MissingVouchers > 0 Then
            backgroundColor = Color.FromArgb(255, 247, 218)
            textColor = Color.FromArgb(110, 75, 10)
            VoucherCountDifferenceLabel.Text &= " | Voucher IDs differ"
        End If
        ' Added whatever colour was chosen, so incomplete keys are mentioned even when a branch
        ' difference takes the red colour.
        If hasIncompleteCounts Then
            VoucherCountDifferenceLabel.Text &= " | Incomplete keys"
        End If
        VoucherCountDifferenceLabel.BackColor = backgroundColor
        VoucherCountDifferenceLabel.ForeColor = textColor
        LedgerVoucherCountValueLabel.Text = totals.Ledger.ToString("N0") _
            & If(totals.UncountedLedgerRows > 0, " (incomplete)", "")
        TransactionVoucherCountValueLabel.Text = totals.Transactions.ToString("N0") _
            & If(totals.UncountedTransactionRows > 0, " (incomplete)", "")
        LedgerVoucherCountValueLabel.BackColor = backgroundColor
        LedgerVoucherCountValueLabel.ForeColor = textColor
        TransactionVoucherCountValueLabel.BackColor = backgroundColor
        TransactionVoucherCountValueLabel.ForeColor = textColor
        totalsToolTip.SetToolTip(VoucherCountDifferenceLabel,
                                 VoucherCountDifferenceLabel.Text & Environment.NewLine & tooltipText.ToString())
        totalsToolTip.SetToolTip(LedgerVoucherCountValueLabel, tooltipText.ToString())
        totalsToolTip.SetToolTip(TransactionVoucherCountValueLabel, tooltipText.ToString())
        Return branches
    End Function

    ''' <summary>
    ''' Formats one VoucherCounts line. The uncounted part is added only when either side has
    ''' uncounted rows.
    ''' </summary>
    Private Shared Function DescribeCounts(counts As VoucherCounts, caption As String) As String
        Dim description = caption _
            & ": ledger " & counts.Ledger.ToString("N0") _
            & " | transactions " & counts.Transactions.ToString("N0") _
            & " | difference " & counts.Difference.ToString("N0") _
            & " | missing counterparts " & counts.MissingVouchers.ToString("N0")
        If counts.UncountedLedgerRows > 0 OrElse counts.UncountedTransactionRows > 0 Then
            description &= " | uncounted rows: ledger " & counts.UncountedLedgerRows.ToString("N0") _
                          & ", transactions " & counts.UncountedTransactionRows.ToString("N0")
        End If
        Return description
    End Function

    ''' <summary>
    ''' Adds the rows of one view to the shared grouping. It updates the running sums and row
    ''' tallies and records each DataRow's voucher in voucherRows for the grid handlers.
    ''' </summary>
    Private Sub AddVoucherRows(source As IEnumerable,
                               isLedger As Boolean,
                               grouped As Dictionary(Of Tuple(Of String, String, Integer), VoucherComparison),
                               comparisons As List(Of VoucherComparison))
        ' The two tables name the same roles differently, so the key columns are picked by source.
        Dim branchColumn = If(isLedger, "LedBranch", "MBranch")
        Dim typeColumn = If(isLedger, "LedVoucherName", "MVoucherName")
        Dim numberColumn = If(isLedger, "LedVoucherNumber", "MInvNo")
        For Each item As DataRowView In source
            Dim row = item.Row
            ' Convert.ToString turns DBNull into an empty string, so a null branch or type becomes
            ' "" and makes the key incomplete.
            Dim branch = Convert.ToString(row(branchColumn)).Trim()
            Dim voucherType = Convert.ToString(row(typeColumn)).Trim()
            Dim keyComplete = branch.Length > 0 AndAlso voucherType.Length > 0 AndAlso Not row.IsNull(numberColumn)
            Dim voucher As VoucherComparison = Nothing
            Dim key As Tuple(Of String, String, Integer) = Nothing
            If keyComplete Then
                ' Branch and type are upper-cased so that " Main " and "main" group together. The
                ' number is converted with CInt, so every number value must convert to an Integer.
                key = Tuple.Create(branch.ToUpperInvariant(), voucherType.ToUpperInvariant(), CInt(row(numberColumn)))
                grouped.TryGetValue(key, voucher)
            End If
            ' Either the key was incomplete, or this is the first row seen for it. An incomplete
            ' row always gets a new, ungrouped comparison.
            If voucher Is Nothing Then
                voucher = New VoucherComparison With {
                    .KeyComplete = keyComplete,
                    .Branch = branch,
                    .Caption = "Branch: " _
                        & If(branch.Length > 0, branch, "(missing)") _
                        & " | Voucher Type: " _
                        & If(voucherType.Length > 0, voucherType, "(missing)") _
                        & " | Voucher No.: " _
                        & If(row.IsNull(numberColumn), "(missing)", Convert.ToString(row(numberColumn)))
                }
                comparisons.Add(voucher)
                If keyComplete Then grouped.Add(key, voucher)
            End If
            ' Add throws on a repeated row. voucherRows is cleared before each pass and each row
            ' is enumerated once.
            voucherRows.Add(row, voucher)
            If isLedger Then
                voucher.LedgerRows += 1
                If Not row.IsNull("LedDr") Then voucher.Debit += CDec(row("LedDr"))
                If Not row.IsNull("LedCr") Then voucher.Credit += CDec(row("LedCr"))
            Else
                voucher.TransactionRows += 1
                ' One null Value In anywhere in a voucher marks that side incomplete. For example,
                ' values 10.5, null and 4 leave ValueIn at 14.5 with InComplete False.
                If row.IsNull("ReconciliationValueIn") Then
                    voucher.InComplete = False
                Else
                    voucher.ValueIn += CDec(row("ReconciliationValueIn"))
                End If
                If row.IsNull("ReconciliationValueOut") Then
                    voucher.OutComplete = False
                Else
                    voucher.ValueOut += CDec(row("ReconciliationValueOut"))
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds the multi-line hover text: a status summary, the key caption, and the rounded totals
    ''' for each side with their differences.
    ''' </summary>
    Private Shared Function DescribeVoucher(voucher As VoucherComparison) As String
        Dim summary As String
        Select Case voucher.Status
            Case VoucherStatus.Matched
                summary = "Matched at three decimals."
            Case VoucherStatus.Different
                summary = "Voucher totals differ."
            Case VoucherStatus.Missing
                ' For a Missing voucher, the side with zero rows is the side named.
                summary = If(voucher.LedgerRows = 0,
                             "Missing from the ledger grid",
                             "Missing from the transaction grid") &
                          " within the current filters."
            Case Else
                ' Any status other than the three above is treated as incomplete. The key flag
                ' decides which cause is shown.
                summary = If(voucher.KeyComplete,
                             "Incomplete: a movement is missing Total Cost.",
                             "Incomplete key: branch, voucher type or voucher number is missing; this row cannot be matched.")
        End Select

        ' Amounts are rounded with RoundVoucherAmount before formatting to three decimals, the
        ' same rounding DebitDifferent uses.
        Dim ledgerDebit = If(voucher.LedgerRows = 0, "Missing voucher", RoundVoucherAmount(voucher.Debit).ToString("N3"))
        Dim ledgerCredit = If(voucher.LedgerRows = 0, "Missing voucher", RoundVoucherAmount(voucher.Credit).ToString("N3"))
        Dim transactionIn = If(voucher.TransactionRows = 0, "Missing voucher",
                               If(voucher.InComplete, RoundVoucherAmount(voucher.ValueIn).ToString("N3"), "Incomplete"))
        Dim transactionOut = If(voucher.TransactionRows = 0, "Missing voucher",
                                If(voucher.OutComplete, RoundVoucherAmount(voucher.ValueOut).ToString("N3"), "Incomplete"))
        ' A difference is shown only when both sides exist under a complete key and the relevant
        ' side is complete. For example, a rounded Debit of 250 and a rounded Value In of 245.5
        ' give "4.500".
        Dim canCompare = voucher.KeyComplete AndAlso voucher.LedgerRows > 0 AndAlso voucher.TransactionRows > 0
        Dim debitDifference = If(canCompare AndAlso voucher.InComplete, (RoundVoucherAmount(voucher.Debit) - RoundVoucherAmount(voucher.ValueIn)).ToString("N3"), "Unavailable")
        Dim creditDifference = If(canCompare AndAlso voucher.OutComplete, (RoundVoucherAmount(voucher.Credit) - RoundVoucherAmount(voucher.ValueOut)).ToString("N3"), "Unavailable")
        Return summary & Environment.NewLine & voucher.Caption &
            Environment.NewLine & "Voucher totals (3 decimals; " &
            voucher.LedgerRows.ToString("N0") & " ledger rows, " &
            voucher.TransactionRows.ToString("N0") & " transaction rows):" &
            Environment.NewLine & "Debit: " & ledgerDebit &
            " | Value In: " & transactionIn &
            " | Debit - Value In: " & debitDifference &
            Environment.NewLine & "Credit: " & ledgerCredit &
            " | Value Out: " & transactionOut &
            " | Credit - Value Out: " & creditDifference
    End Function

    ''' <summary>
    ''' Maps a grid row back to its voucher. It returns Nothing for out-of-range indices such as
    ''' header rows, for rows not backed by a DataRowView, and for rows not in voucherRows.
    ''' </summary>
    Private Function GetRowVoucher(grid As DataGridView,
                                   rowIndex As Integer) As VoucherComparison
        If rowIndex < 0 OrElse rowIndex >= grid.Rows.Count Then Return Nothing
        Dim item = TryCast(grid.Rows(rowIndex).DataBoundItem, DataRowView)
        Dim voucher As VoucherComparison = Nothing
        If item IsNot Nothing Then voucherRows.TryGetValue(item.Row, voucher)
        Return voucher
    End Function

    ''' <summary>
    ''' Shared by both grids. The column's DataPropertyName tells the handler whether a cell holds a
    ''' debit-side or credit-side amount.
    ''' </summary>
    Private Sub ReconciliationGrid_CellFormatting(sender As Object,
                                                  e As DataGridViewCellFormattingEventArgs) _
            Handles TransactionsTBLDataGridView.CellFormatting,
                    LedgerMainTBLDataGridView.CellFormatting
        ' A negative column index is the row header, which keeps its default style.
        If e.ColumnIndex < 0 Then Return
        Dim grid = DirectCast(sender, DataGridView)
        Dim voucher = GetRowVoucher(grid, e.RowIndex)
        If voucher Is Nothing OrElse voucher.Status = VoucherStatus.Matched Then Return
        Dim backgroundColor As Color
        Dim textColor As Color
        Select Case voucher.Status
            Case VoucherStatus.Missing
                backgroundColor = Color.FromArgb(255, 225, 225)
                textColor = Color.FromArgb(130, 30, 30)
            Case VoucherStatus.Incomplete
                backgroundColor = Color.FromArgb(239, 228, 250)
                textColor = Color.FromArgb(90, 45, 125)
            ' Covers Different and any other non-matched status, drawn in pale amber.
            Case Else
                backgroundColor = Color.FromArgb(255, 247, 218)
                textColor = Color.FromArgb(110, 75, 10)
        End Select
        Select Case grid.Columns(e.ColumnIndex).DataPropertyName
            ' The debit cells in both grids are drawn a stronger amber only when that side's
            ' rounded totals actually disagree.
            Case "LedDr", "ReconciliationValueIn"
                If voucher.DebitDifferent Then
                    backgroundColor = Color.FromArgb(255, 215, 128)
                    textColor = Color.FromArgb(90, 55, 0)
                End If
            Case "LedCr", "ReconciliationValueOut"
                If voucher.CreditDifferent Then
                    backgroundColor = Color.FromArgb(255, 215, 128)
                    textColor = Color.FromArgb(90, 55, 0)
                End If
        End Select
        e.CellStyle.BackColor = backgroundColor
        e.CellStyle.ForeColor = textColor
        ' The selection colour is a slightly darker shade of the status colour, so selected rows
        ' still show their status.
        e.CellStyle.SelectionBackColor = ControlPaint.Dark(backgroundColor, 0.05F)
        e.CellStyle.SelectionForeColor = textColor
    End Sub

    Private Sub ReconciliationGrid_CellToolTipTextNeeded(sender As Object,
                                                         e As DataGridViewCellToolTipTextNeededEventArgs) _
            Handles TransactionsTBLDataGridView.CellToolTipTextNeeded,
                    LedgerMainTBLDataGridView.CellToolTipTextNeeded
        ' Shows the tooltip text built in UpdateVoucherComparison. Rows with no mapped voucher
        ' keep the grid's default tooltip.
        Dim voucher = GetRowVoucher(DirectCast(sender, DataGridView), e.RowIndex)
        If voucher IsNot Nothing Then
            e.ToolTipText = voucher.ToolTipText
        End If
    End Sub

    ''' <summary>
    ''' Sums a column over the rows the binding source currently exposes, so its filter applies.
    ''' Nulls are skipped, unless requireCompleteValues is set: then the first null returns Nothing.
    ''' For example, 5, null and 3 gives 8, or Nothing.
    ''' </summary>
    Private Shared Function SumVisibleValues(source As BindingSource,
                                             columnName As String,
                                             Optional requireCompleteValues As Boolean = False) As Decimal?
        Dim total = 0D
        For Each item As DataRowView In source
            If item.Row.IsNull(columnName) Then
                If requireCompleteValues Then Return Nothing
            Else
                total += CDec(item(columnName))
            End If
        Next
        Return total
    End Function

    Private Sub SetTotalValue(totalLabel As Label,
                              value As Decimal?,
                              description As String)
        ' A missing value is shown as "Incomplete" rather than 0, so a partial sum is never taken
        ' for a real total.
        totalLabel.Text = If(value.HasValue, value.Value.ToString("N3"), "Incomplete")
        totalsToolTip.SetToolTip(totalLabel,
                                 description & Environment.NewLine _
                                 & If(value.HasValue, totalLabel.Text, "Some movement rows have no Total Cost."))
    End Sub

    ''' <summary>
    ''' Points the adapters at the connection text on Form1, loads the branches, and rebuilds the
    ''' branch list. On failure, branchesLoaded stays False, so the next Refresh tries again.
    ''' </summary>
    Private Sub LoadBranches()
        ' Set so that the SelectedValueChanged events fired while rebinding BranchCmb do not start
        ' a refresh.
        isInitializing = True
        branchesLoaded = False
        UseWaitCursor = True
        Try
            BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
            Dim branches As New DataTable
            branches.Columns.Add("BranchName", GetType(String))
            branches.Columns.Add("BranchFilter", GetType(String))
            ' The All Branches entry carries DBNull as its value. RefreshInventory tests for that
            ' to run the query without a branch.
            branches.Rows.Add("All Branches", DBNull.Value)
            Using branchView As New DataView(Me.DordaFenDBDataSet.BranchHeadTbl)
                branchView.Sort = "BranchName ASC"
                ' ToTable with distinct=True removes repeated names and keeps the view's sort
                ' order. Null or blank names are skipped below.
                Using uniqueBranches = branchView.ToTable(True, "BranchName")
                    For Each branch As DataRow In uniqueBranches.Rows
                        If Not branch.IsNull("BranchName") AndAlso
                           Not String.IsNullOrWhiteSpace(CStr(branch("BranchName"))) Then
                            branches.Rows.Add(branch("BranchName"), branch("BranchName"))
                        End If
                    Next
                End Using
            End Using
            ' The data source is cleared before DisplayMember and ValueMember change, then
            ' rebound.
            BranchCmb.DataSource = Nothing
            BranchCmb.DisplayMember = "BranchName"
            BranchCmb.ValueMember = "BranchFilter"
            BranchCmb.DataSource = branches
            BranchCmb.SelectedIndex = 0
            LedgerMainTBLBindingSource.Sort = "LedDate ASC, LedVoucherNumber ASC, LedID ASC"
            TransactionsTBLBindingSource.Sort = "MDate ASC, MInvNo ASC, MSlNo ASC, MID ASC"
            branchesLoaded = True
        Catch ex As Exception
            ClearResults()
            SetStatus("Unable to load branches. Click Refresh to try again.", True)
            MessageBox.Show(Me, "Unable to load branches." & Environment.NewLine & ex.Message,
                            "Inventory Reconciliation", MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        Finally
            ' Runs on success and failure alike, so the flags and wait cursor are always restored.
            isInitializing = False
            UseWaitCursor = False
            UpdateTotals()
        End Try
    End Sub

    Private Sub InventoryFilters_Changed(sender As Object, e As EventArgs) _
            Handles BranchCmb.SelectedValueChanged, StartDate.ValueChanged, EndDate.ValueChanged
        ' Ignores filter events while the branch list is rebuilding or has never loaded.
        If isInitializing OrElse Not branchesLoaded Then Return
        RefreshInventory()
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) _
            Handles RefreshButton.Click,
                    FillByLedLedgerNameLedBranchLedDateToolStripButton.Click
        ' A failed branch load is retried before the data refresh. RefreshInventory returns
        ' straight away if it fails again.
        If Not branchesLoaded Then LoadBranches()
        RefreshInventory()
    End Sub

    ''' <summary>
    ''' Checks the filters, then fills the ledger by branch and date range and the transactions by
    ''' date range. The transaction binding-source filter narrows the transactions to the chosen
    ''' branch.
    ''' </summary>
    Private Sub RefreshInventory()
        If isInitializing OrElse Not branchesLoaded Then Return
        ' Only the date parts are compared, so equal days with different times are accepted.
        If StartDate.Value.Date > EndDate.Value.Date Then
            ClearResults()
            SetStatus("The From date must be on or before the To date.", True)
            Return
        End If
        If BranchCmb.SelectedIndex < 0 Then
            ClearResults()
            SetStatus("Please select a branch or All Branches.", True)
            Return
        End If

        UseWaitCursor = True
        RefreshButton.Enabled = False
        isRefreshing = True

        Try
            CaptureBaseFilters()
            appliedLedgerFilter = ledgerBaseFilter
            ' The binding-source filter is set before the fill, so the grid never shows rows
            ' outside the selection.
            LedgerMainTBLBindingSource.Filter = ledgerBaseFilter
            ' The adapters receive the dates without their time of day.
            Dim startValue As Date = StartDate.Value.Date
            Dim endValue As Date = EndDate.Value.Date
            Dim ledgerRows As Integer
            If Convert.IsDBNull(BranchCmb.SelectedValue) Then
                transactionBaseFilter = ""
                ledgerRows = LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(
                    Me.DordaFenDBDataSet.LedgerMainTBL,
                    "Inventory",
                    startValue, endValue)
            Else
                Dim selectedBranch = CStr(BranchCmb.SelectedValue)
                ' Single quotes are doubled for DataView filter syntax. For example, O'Neil
                ' becomes 'O''Neil'.
                transactionBaseFilter = "[MBranch] = '" &
                    selectedBranch.Replace("'", "''") & "'"
                ledgerRows = LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedDate(
                    Me.DordaFenDBDataSet.LedgerMainTBL,
                    "Inventory",
                    selectedBranch, startValue, endValue)
            End If
            appliedTransactionFilter = InventoryTransactionFilter(transactionBaseFilter)
            TransactionsTBLBindingSource.Filter = appliedTransactionFilter
            TransactionsTBLTableAdapter.FillByDateRange(
                Me.DordaFenDBDataSet.TransactionsTBL,
                startValue, endValue)
            ' Counted through the filtered binding source, so it reports only the selected
            ' branch's transaction rows, not the whole date range.
            Dim transactionRows = TransactionsTBLBindingSource.Count
            If ledgerRows = 0 AndAlso transactionRows = 0 Then
                SetStatus("No ledger entries or transaction rows found for the selected filters.")
            Else
                SetStatus("Ledger entries: " & ledgerRows.ToString("N0") _
                          & " | Transaction rows: " & transactionRows.ToString("N0") _
                          & " | " & BranchCmb.Text)
            End If
        Catch ex As Exception
            ClearResults()
            SetStatus("Unable to load reconciliation data. Click Refresh to try again.", True)
            MessageBox.Show(Me, "Unable to load reconciliation data." & Environment.NewLine &
                            ex.Message, "Inventory Reconciliation",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            isRefreshing = False
            RefreshButton.Enabled = True
            UseWaitCursor = False
            ' UpdateTotals runs even after a failure, so the labels reflect the cleared tables.
            UpdateTotals()
        End Try
    End Sub

    ''' <summary>
    ''' Empties both data tables while isRefreshing is held True, then restores the earlier value. A
    ''' call made during RefreshInventory therefore leaves its True in place.
    ''' </summary>
    Private Sub ClearResults()
        Dim previousSuppressRefresh = isRefreshing
        isRefreshing = True
        Try
            Me.DordaFenDBDataSet.LedgerMainTBL.Clear()
            Me.DordaFenDBDataSet.TransactionsTBL.Clear()
        Finally
            isRefreshing = previousSuppressRefresh
        End Try
        UpdateTotals()
    End Sub

    Private Sub SetStatus(message As String,
                          Optional isError As Boolean = False)
        ' The error flag stays set until a later non-error SetStatus. Until then,
        ' UpdateVoucherComparison and UpdateReconciliationNotice leave the messages alone.
        statusIsError = isError
        StatusLabel.Text = message
        StatusLabel.ForeColor = If(isError,
                                   Color.FromArgb(180, 40, 40),
                                   Color.FromArgb(85, 99, 116))
        ' An error is copied into the notice label in red. A normal message leaves the notice to
        ' UpdateReconciliationNotice.
        If isError Then
            ReconciliationNoticeLabel.Text = message
            ReconciliationNoticeLabel.BackColor = Color.FromArgb(255, 225, 225)
            ReconciliationNoticeLabel.ForeColor = Color.FromArgb(130, 30, 30)
            ' The tooltip component may not exist yet when this runs, so it is checked before use.
            If totalsToolTip IsNot Nothing Then
                totalsToolTip.SetToolTip(ReconciliationNoticeLabel, message)
            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) _
            Handles Button1.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub
End Class
End Namespace
