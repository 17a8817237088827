' Builds an item-wise summary of the rows in this form's transactions grid and shows it on the
' SummariseItemWiseTransactions form. The click handler first removes rows already bound to that
' form, copies each source row across, and then keeps only the first row for each column 14 value.
' For each row that remains, it re-sums eight amount and stock columns over the source rows that
' share its column 14 value, and writes each total over the value it copied. Finally it shows a
' few columns, sorts by the column 27 total and fills the heading labels from this form's voucher
' and date controls. Both grids are read and written by column position, so the two grids must
' keep the same column order.
Namespace Global.DordaFen
Partial Public Class RebateAnalysisReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does the whole summary in one pass. It reads rows only from this form's grid, and writes
    ''' only to the summary form's binding source, grid columns and labels.
    ''' </summary>
    Private Sub ByItemSummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByItemSummarizedToolStripMenuItem.Click
        ' Uses the summary form's default instance, which is reused across clicks while it stays
        ' open, so rows from an earlier run may still be bound to it. TopMost keeps it above other
        ' windows.
        SummariseItemWiseTransactions.Show()
        SummariseItemWiseTransactions.TopMost = True
        Dim Cnt As Integer
        Dim Rws As Integer
        Dim t As Integer
        Dim rws2 As Integer
        Dim t2 As Integer
        Dim s As Integer
        Dim i As Integer

        ' The removal pass is skipped when the summary grid has no rows left from an earlier run.
        If SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount = "0" Then
        Else
            ' The count is read once, so the loop runs a fixed number of times, equal to the
            ' starting row count. With 3 rows, rws2 is 4 and t2 takes the values 1, 2 and 3.
            rws2 = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            t2 = 1
            While t2 < Val(rws2)
                ' Each pass removes the item at the binding source's current position and then
                ' moves the position forward by one.
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
                t2 = t2 + 1
            End While
        End If

        Cnt = 0
        ' Each row this form's grid reports becomes one new summary row.
        For Cnt = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' AddNew appends an item to the summary binding source. The cell writes that follow go
            ' to CurrentRow, so they depend on SelectNewRow leaving the grid's current row on that
            ' new item.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Cells 0 to 55 are copied by position, one line per column, so a summary row starts
            ' as a full copy of its source row. The columns summed later are overwritten
            ' afterwards.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(0).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(1).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(2).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(3).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(4).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(5).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(6).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(7).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(8).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(9).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(10).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(11).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(12).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(13).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(14).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(15).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(16).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(17).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(18).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(20).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(26).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(27).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(28).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(29).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(30).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(31).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(32).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(33).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(34).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(35).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(36).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(37).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(38).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(39).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(40).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(41).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(42).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(43).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(44).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(45).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(46).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(47).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(48).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(49).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(50).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(51).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(52).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(Cnt).Cells(55).Value
        Next

        ' Walks from the bottom so that RemoveAt never shifts a row that is still to be checked.
        ' Row A is dropped when any row above it has the same column 14 value, so the first row of
        ' each item is kept. For example, items X, Y, X, X become X, Y.
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        ' EndEdit commits the item still being edited from the copy loop, so the last added row
        ' takes part in the comparisons and removals below.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        For A As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            For B As Integer = A - 1 To 0 Step -1
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(A).Cells(14).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(B).Cells(14).Value Then
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(A)
                    ' Once row A is removed there is nothing left to check for it. Going on would
                    ' compare, and could remove, the already-kept row that has slid into index A.
                    Exit For
                End If
            Next
        Next

        ' With the sort removed, MoveFirst and MoveNext follow plain list order during the totals
        ' loop. The descending sort is applied only after every total is written.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        ' After the duplicate removal there is one row per distinct column 14 value, so the loop
        ' visits each summary row once. With items X, Y, X, X, this gives 2 rows and rws2 = 3.
        rws2 = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
        t2 = 1
        While t2 < Val(rws2)
            Dim TtlAmt As String

            ' Each total starts at zero and adds column 27 of every source row whose column 14
            ' matches the current summary row. With numeric cells, source rows for item X holding
            ' 10, 20 and 5 give 35, which replaces the 10 copied from the first X row. The whole
            ' source grid is scanned once for each summed column.
            TtlAmt = 0
            For Cnt = 0 To TransactionsTBLDataGridView.RowCount - 1
                ' The current summary row's column 14 holds one distinct item after the duplicate
                ' removal, so every source row for that item is counted exactly once.
                If TransactionsTBLDataGridView.Rows(Cnt).Cells(14).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    TtlAmt = TtlAmt + TransactionsTBLDataGridView.Rows(Cnt).Cells(27).Value
                End If
            Next
            ' Writing through CurrentRow targets the row at the binding source's current position,
            ' which MoveFirst and MoveNext control.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TtlAmt

            ' Columns 42, 43, 44, 45, 46, 53 and 54 are totalled by the same matching scan. All
            ' other columns keep the values copied from the item's first source row.
            Dim TtlAmtIn As String
            TtlAmtIn = 0
            For Cnt = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Cnt).Cells(14).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    TtlAmtIn = TtlAmtIn + TransactionsTBLDataGridView.Rows(Cnt).Cells(42).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TtlAmtIn

            Dim TtlAmtOut As String
            TtlAmtOut = 0
            For Cnt = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Cnt).Cells(14).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    TtlAmtOut = TtlAmtOut + TransactionsTBLDataGridView.Rows(Cnt).Cells(43).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TtlAmtOut

            Dim TralingStockI As String
            TralingStockI = 0
            For Cnt = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Cnt).Cells(14).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    TralingStockI = TralingStockI + TransactionsTBLDataGridView.Rows(Cnt).Cells(44).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TralingStockI

            Dim DmgStockI As String
            DmgStockI = 0
            For Cnt = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Cnt).Cells(14).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    DmgStockI = DmgStockI + TransactionsTBLDataGridView.Rows(Cnt).Cells(45).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = DmgStockI

            Dim ClosingStockI As String
            ClosingStockI = 0
            For Cnt = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Cnt).Cells(14).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    ClosingStockI = ClosingStockI + TransactionsTBLDataGridView.Rows(Cnt).Cells(46).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = ClosingStockI

            Dim OriginalAmount As String
            OriginalAmount = 0
            For Cnt = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Cnt).Cells(14).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    OriginalAmount = OriginalAmount + TransactionsTBLDataGridView.Rows(Cnt).Cells(53).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = OriginalAmount

            Dim NILQTYSummariesAmount As String
            NILQTYSummariesAmount = 0
            For Cnt = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Cnt).Cells(14).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    NILQTYSummariesAmount = NILQTYSummariesAmount + TransactionsTBLDataGridView.Rows(Cnt).Cells(54).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = NILQTYSummariesAmount

            ' Moving the binding source forward also moves the grid's CurrentRow, so the next pass
            ' totals the next distinct item.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            t2 = t2 + 1
        End While

        ' Column 12 takes up any spare grid width. Columns 12, 14, 15 and 27 are made visible, and
        ' the other columns keep the visibility they already have.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(12).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(12).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(14).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(15).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True

        ' Sorting by column 27 in descending order puts the item with the largest total first. The
        ' sort runs after the totals so that the position-based walk above is not reordered
        ' partway through.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), System.ComponentModel.ListSortDirection.Descending)
        ' The heading repeats the voucher type text chosen on this form.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Item Wise"

        ' The subtitle uses the date pickers' Text, so the dates appear in whatever format those
        ' controls display.
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text & " To " & DateTimePicker2.Text

    End Sub

End Class
End Namespace
