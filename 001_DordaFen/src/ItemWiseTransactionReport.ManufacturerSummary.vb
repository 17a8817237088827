' Builds a grouped summary of the rows in this form's grid and shows it in the separate
' SummariseItemWiseTransactions form when the menu item is clicked. One handler does the work in a
' fixed order. It empties the target's list and copies every source row into it column by column.
' It then drops each later row whose column-19 value repeats an earlier one, and sets eight
' numeric columns on each remaining row to the sum over all source rows that share that column-19
' value. The two grids are matched only by column position, so they must share one column layout.
' The result is sorted by the column-27 total, largest first, and headed with the voucher type and
' date range chosen on this form.
Partial Public Class ItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The target form is shown and kept on top before it is filled. The same
    ''' SummariseItemWiseTransactions object is used on every click, so its grid can still hold the
    ''' summary from an earlier run; that is why the list is cleared before anything is copied.
    ''' </summary>
    Private Sub ByManufacturerSummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByManufacturerSummarizedToolStripMenuItem.Click
        SummariseItemWiseTransactions.Show()
        SummariseItemWiseTransactions.TopMost = True
        ' Rows are walked by position below, so any order left by a previous click is dropped first.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        Dim counter As Integer
        Dim TotalRecords As Integer
        Dim J As Integer
        ' RowCount is compared with the string "0", which Visual Basic converts for the
        ' comparison. An empty target skips the clearing loop entirely.
        If SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount = "0" Then
        Else
            ' TotalRecords is RowCount + 1 and the loop below starts at J = 1 and runs while J <
            ' TotalRecords, so it makes exactly RowCount passes; with 4 rows, J takes 1, 2, 3, 4.
            ' Val on this Integer only turns it into a Double for the comparison.
            TotalRecords = (SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount) + 1
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            J = 1
            While J < Val(TotalRecords)
                ' Each pass removes the item at the binding source's current position and then
                ' asks it to advance, working from the first item onward.
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
                J = J + 1
            End While
        End If
        counter = 0
        ' Walks this form's own grid by row index, from 0 to RowCount - 1, creating one target row
        ' for every source row.
        For counter = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' AddNew appends an item to the target's list and hands it to SelectNewRow together
            ' with the target grid. Every copy line below writes to CurrentRow, so the copy
            ' depends on the new item being the current row once this call returns.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Columns 0 to 55 are copied one index at a time. Both grids need at least 56 columns
            ' in the same order; adding or reordering a column in either grid changes what lands
            ' in each cell.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(counter).Cells(0).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(counter).Cells(1).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(counter).Cells(2).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(counter).Cells(3).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(counter).Cells(4).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(counter).Cells(5).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(counter).Cells(6).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(counter).Cells(7).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(counter).Cells(8).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(counter).Cells(9).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(counter).Cells(10).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(counter).Cells(11).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(counter).Cells(12).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(counter).Cells(13).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(counter).Cells(14).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(counter).Cells(15).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(counter).Cells(16).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(counter).Cells(17).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(counter).Cells(18).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(counter).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(counter).Cells(20).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(counter).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(counter).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(counter).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(counter).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(counter).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(counter).Cells(26).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(counter).Cells(27).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(counter).Cells(28).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(counter).Cells(29).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(counter).Cells(30).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(counter).Cells(31).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(counter).Cells(32).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(counter).Cells(33).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(counter).Cells(34).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(counter).Cells(35).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(counter).Cells(36).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(counter).Cells(37).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(counter).Cells(38).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(counter).Cells(39).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(counter).Cells(40).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(counter).Cells(41).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(counter).Cells(42).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(counter).Cells(43).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(counter).Cells(44).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(counter).Cells(45).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(counter).Cells(46).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(counter).Cells(47).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(counter).Cells(48).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(counter).Cells(49).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(counter).Cells(50).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(counter).Cells(51).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(counter).Cells(52).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(counter).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(counter).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(counter).Cells(55).Value
        Next

        'Removing Duplicate Records
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        ' False tells bound controls that only values changed, not the schema, so the grid
        ' re-reads the list without rebuilding its columns.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        ' Rows are scanned from last to first, and each row h is compared with every row before
        ' it. Removing index h never shifts the lower indices that are still to be visited. As a
        ' result, the first occurrence of each column-19 value is kept. For example, with values
        ' A, B, A, C, B: row 4 matches row 1 and is removed, row 3 is kept, and row 2 matches row
        ' 0 and is removed, leaving A, B, C.
        For h As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            For i As Integer = h - 1 To 0 Step -1
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(h).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(i).Cells(19).Value Then
                    ' The row is removed through the binding source by the same index used on the
                    ' grid. Grid position equals list position here because sorting was removed at
                    ' the start and nothing has sorted the list since.
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(h)
                    Exit For
                End If
            Next
        Next

        ' The same count-plus-one loop bound is used again, now over the deduplicated rows, one
        ' for each distinct column-19 value.
        TotalRecords = (SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount) + 1
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
        ' The eight accumulators are declared As String. Each starts at 0 and is added to through
        ' late-bound addition with cell values, then written back into a cell.
        Dim counter1, counter2, counter3, counter4, counter5, counter6, counter7, counter8 As String
        J = 1
        ' The grid's CurrentRow follows the binding source position. MoveFirst before the loop and
        ' MoveNext at the end of each pass make every CurrentRow read in a pass refer to the
        ' summary row at position J - 1.
        While J < Val(TotalRecords)
            counter1 = 0
            ' Every source row is scanned, not just the rows from the copy, so each summary row
            ' gets the total over all rows in its group. For example, source rows (M1, 5), (M2,
            ' 3), (M1, 2) in columns 19 and 27 give the M1 summary row 7 and the M2 row 3.
            For T As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(T).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then
                    counter1 = counter1 + TransactionsTBLDataGridView.Rows(T).Cells(27).Value
                End If
            Next
            ' The total overwrites the value copied from the group's first row. Columns that are
            ' not summed keep that first row's values.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = counter1

            ' The same scan repeats for columns 42, 43, 44, 45, 46, 53 and 54. Each block rescans
            ' the whole source grid, so the work grows as source rows × summary rows × 8.
            counter2 = 0
            For T As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(T).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then
                    counter2 = counter2 + TransactionsTBLDataGridView.Rows(T).Cells(42).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = counter2

            counter3 = 0
            For T As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(T).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then
                    counter3 = counter3 + TransactionsTBLDataGridView.Rows(T).Cells(43).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = counter3

            counter4 = 0
            For T As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(T).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then
                    counter4 = counter4 + TransactionsTBLDataGridView.Rows(T).Cells(44).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = counter4

            counter5 = 0
            For T As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(T).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then
                    counter5 = counter5 + TransactionsTBLDataGridView.Rows(T).Cells(45).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = counter5

            counter6 = 0
            For T As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(T).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then
                    counter6 = counter6 + TransactionsTBLDataGridView.Rows(T).Cells(46).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = counter6

            counter7 = 0
            For T As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(T).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then
                    counter7 = counter7 + TransactionsTBLDataGridView.Rows(T).Cells(53).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = counter7

            counter8 = 0
            For T As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(T).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then
                    counter8 = counter8 + TransactionsTBLDataGridView.Rows(T).Cells(54).Value
                End If
            Next
            ' Only these eight columns (27, 42–46, 53, 54) are totalled. Any other column a
            ' summary should add up needs its own block of the same form.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = counter8

            ' Advancing here moves the next summary row into CurrentRow for the next pass. If this
            ' step were skipped, all passes would overwrite the first row.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            J = J + 1
        End While

        ' Column 19, the grouping value, is made visible and stretched to fill the spare width.
        ' Column 27 is also made visible, so both the group key and its main total show even if
        ' these columns were hidden.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(19).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(19).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True
        ' Sorting by the column-27 total puts the largest group first. On a bound grid this sort
        ' is applied through the binding source, which is why the next click begins with
        ' RemoveSort.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), System.ComponentModel.ListSortDirection.Descending)
        ' The heading combines the voucher type chosen on this form with a fixed "Summarized …
        ' Manufacturer Wise" wording.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " & VoucherCmb.Text + " Manufacturer Wise"
        ' The subheading shows the chosen range as the displayed text of the two date pickers.
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text & " To " & DateTimePicker2.Text

    End Sub
End Class
