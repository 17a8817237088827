' Builds a per-item summary of the transactions in this form's grid and shows it on the
' SummariseItemWiseTransactions form. The click handler first empties the summary form's binding
' source, then copies every source row, cells 0 to 55, into it as new items. Rows that share a
' cell 0 value are then collapsed to the earliest one. A second pass writes into each remaining
' row the sums of eight numeric columns, taken from every source row with the same cell 0 value.
' Finally it sets the summary grid's visible columns, its sort order and its heading labels from
' this form's voucher combo and date pickers.
Partial Public Class ItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every phase addresses summary rows by index or by binding-source position, so the summary
    ''' list must keep its order until the final Sort. The source grid TransactionsTBLDataGridView
    ''' is only read here, never changed.
    ''' </summary>
    Private Sub ByDateSummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByDateSummarizedToolStripMenuItem.Click
        ' All later steps work on the summary form's default instance, which is shown and raised
        ' in front before its grid is filled.
        SummariseItemWiseTransactions.Show()
        SummariseItemWiseTransactions.TopMost = True
        ' Rows are walked by position below, so any order left by a previous click is dropped first.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        ' SROW counts passes for both the clearing loop and the totals loop, and is set to 1
        ' before each of them.
        Dim SROW As Integer
        ' Clearing only happens when the summary grid already holds rows, such as those left by an
        ' earlier click; an empty grid goes straight to the copy.
        If Not SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount = "0" Then
            ' The pass count is fixed before anything is removed. With 4 rows the bound is 5, and
            ' SROW runs from 1 to 4, so the body runs exactly 4 times.
            Dim DeleteRowCounter3 As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            ' Removal starts at position 0, and each pass removes whichever item is current at
            ' that moment.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            SROW = 1
            ' Val applied to an Integer returns the same value as a Double, so this is a plain
            ' numeric comparison.
            Do While SROW < Val(DeleteRowCounter3)
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
                SROW += 1
            Loop
        End If
        Dim X, RowCounter As Integer
        X = 0
        ' One new summary item is added per source row, in the source grid's order. An empty
        ' source grid adds nothing, and the later passes then find no rows.
        For X = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' AddNew appends an item to the summary list. The cell writes that follow go to
            ' CurrentRow, so they depend on SelectNewRow leaving that new item's row current in
            ' the summary grid.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Cells are copied by index from 0 to 55, so both grids need at least 56 columns in
            ' the same order. Cell 0 is the key that every later pass matches on.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(X).Cells(0).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(X).Cells(1).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(X).Cells(2).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(X).Cells(3).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(X).Cells(4).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(X).Cells(5).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(X).Cells(6).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(X).Cells(7).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(X).Cells(8).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(X).Cells(9).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(X).Cells(10).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(X).Cells(11).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(X).Cells(12).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(X).Cells(13).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(X).Cells(14).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(X).Cells(15).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(X).Cells(16).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(X).Cells(17).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(X).Cells(18).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(X).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(X).Cells(20).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(X).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(X).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(X).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(X).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(X).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(X).Cells(26).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(X).Cells(27).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(X).Cells(28).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(X).Cells(29).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(X).Cells(30).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(X).Cells(31).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(X).Cells(32).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(X).Cells(33).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(X).Cells(34).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(X).Cells(35).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(X).Cells(36).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(X).Cells(37).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(X).Cells(38).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(X).Cells(39).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(X).Cells(40).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(X).Cells(41).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(X).Cells(42).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(X).Cells(43).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(X).Cells(44).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(X).Cells(45).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(X).Cells(46).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(X).Cells(47).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(X).Cells(48).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(X).Cells(49).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(X).Cells(50).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(X).Cells(51).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(X).Cells(52).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(X).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(X).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(X).Cells(55).Value
        Next

        ' Walking backwards means RemoveAt only shifts rows that have already been visited. The
        ' earliest row for each cell 0 value survives. For example, items A, B, A become A, B.
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        ' EndEdit commits the pending edit on the last added item, and ResetBindings(False)
        ' refreshes the grid from the list, before any row is compared or removed.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        For RowCounter = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            For RowCounter2 = RowCounter - 1 To 0 Step -1
                ' The comparison uses VB's = on Object cell values, so matching follows late-bound
                ' equality of whatever types the cells hold. Each row is checked against the
                ' earlier rows only, which makes the pass quadratic in the row count.
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(RowCounter).Cells(0).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(RowCounter2).Cells(0).Value Then
                    ' Only the later row of a matching pair is removed. The inner loop stops at
                    ' the first earlier match because one removal settles this row.
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(RowCounter)
                    Exit For
                End If
            Next
        Next

        Dim DeleteRowCounter, DeleteRowCounter2 As Integer
        ' The bound is taken from the deduplicated grid. SROW therefore runs from 1 to RowCount
        ' and visits each remaining row once, starting at the first item and moving one position
        ' per pass.
        DeleteRowCounter = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
        SROW = 1
        Do While SROW < Val(DeleteRowCounter)
            Dim VolTotal, OnePTotal, CBPTotal, TPTotal, SPTotal, extotal, taxtotal As String
            ' Each total restarts at 0 for every summary row. For example, source rows A with 2, B
            ' with 5 and A with 3 in cell 27 leave summary rows A and B. The pass then writes 5
            ' into A's cell 27 (2 + 3) and 5 into B's (its single row).
            VolTotal = 0
            ' Each scan covers the whole source grid, not only the rows merged into this one.
            ' Matching is by cell 0 value alone, so an item's rows need not be adjacent.
            For DeleteRowCounter2 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(0).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value Then
                    VolTotal = VolTotal + TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(27).Value
                End If
            Next
            ' Summed cells are overwritten in place. Every other cell of the summary row keeps the
            ' value copied from the earliest source row for that item.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = VolTotal
            ' Cells 42 to 46, 53 and 54 are totalled with the same scan. That makes one full pass
            ' over the source grid per column, eight scans per summary row in all.
            OnePTotal = 0
            For DeleteRowCounter2 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(0).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value Then
                    OnePTotal = OnePTotal + TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(42).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = OnePTotal

            CBPTotal = 0
            For DeleteRowCounter2 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(0).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value Then
                    CBPTotal = CBPTotal + TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(43).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = CBPTotal

            TPTotal = 0
            For DeleteRowCounter2 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(0).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value Then
                    TPTotal = TPTotal + TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(44).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TPTotal

            SPTotal = 0
            For DeleteRowCounter2 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(0).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value Then
                    SPTotal = SPTotal + TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(45).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = SPTotal

            extotal = 0
            For DeleteRowCounter2 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(0).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value Then
                    extotal = extotal + TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(46).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = extotal
            taxtotal = 0
            For DeleteRowCounter2 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(0).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value Then
                    taxtotal = taxtotal + TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(53).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = taxtotal

            ' A local declared inside a VB loop body keeps its value between iterations when it
            ' has no initializer, so the explicit reset to 0 below is what starts each row's total
            ' fresh.
            Dim todtotal As String
            todtotal = 0

            For DeleteRowCounter2 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(0).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value Then
                    todtotal = todtotal + TransactionsTBLDataGridView.Rows(DeleteRowCounter2).Cells(54).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = todtotal
            ' Advancing the binding source moves the grid's CurrentRow, which is how the next pass
            ' reads and writes the next summary row.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            SROW += 1
        Loop

        ' Column 0, the grouping key, is made visible, while columns 12, 14, 15 and 27 are hidden.
        ' Hiding 27 keeps its summed values in the data but out of view.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(0).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(12).Visible = False
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(14).Visible = False
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(15).Visible = False
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = False

        ' Sorting comes last because every earlier pass addresses rows by position. The RemoveSort
        ' at the start of the next click drops this order again.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

        ' The heading uses the text of the voucher combo and the displayed text of the two date
        ' pickers as they stand, without parsing either.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Date Wise"
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text
    End Sub
End Class
