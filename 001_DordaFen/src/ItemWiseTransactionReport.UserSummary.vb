' Builds a grouped summary of the rows shown in this form's transactions grid and displays it in
' the SummariseItemWiseTransactions form when the by-user-summarized menu item is clicked. The
' handler first removes rows left in the summary grid. It then copies the first 56 cells of each
' source row across and drops every row whose column 11 value already appears higher up. Finally
' it replaces eight columns of each remaining row with totals over all source rows that share that
' column 11 value. The summary grid is reached through its binding source, whose current position
' decides which row CurrentRow refers to, so the steps must run in this order. The result is
' sorted descending on column 27 and titled from the voucher combo box and the two date pickers.
Partial Public Class ItemWiseTransactionReport
    Inherits Form

    Private Sub ByUserSummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByUserSummarizedToolStripMenuItem.Click
        SummariseItemWiseTransactions.Show()
        SummariseItemWiseTransactions.TopMost = True
        ' Rows are walked by position below, so any order left by a previous click is dropped first.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        Dim R, i, X As Integer
        ' RowCount is compared with the text "0", and Visual Basic converts the operands before
        ' comparing, so the removal loop is skipped when the summary grid has no rows.
        If SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount <> "0" Then
            ' X is one more than the row count so that the Do While loop runs once per row present
            ' before removal starts; with 5 rows X is 6 and i takes the values 1 to 5. Val(X)
            ' turns the integer into text and back, giving the same number.
            X = (SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount) + 1
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            i = 1
            Do While i < Val(X)
                ' Each pass removes the item at the binding source's current position and then
                ' advances the position by one, and the number of passes is fixed from the
                ' starting row count rather than re-read after each removal.
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
                i = i + 1
            Loop
        End If
        R = 0
        ' Each row of this form's grid is appended to the summary as a new list item, so at this
        ' point the summary holds one row per source row, repeated column 11 values included.
        For R = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' AddNew creates the item, and the result is handed to SelectNewRow together with the
            ' summary grid. The cell copies below write through CurrentRow, so they land in the
            ' new row only if it is the grid's current row once this line returns.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Cells are copied by index from 0 to 55, so both grids need at least 56 columns in
            ' matching order; a grid with fewer columns makes Cells(n) throw.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(R).Cells(0).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(R).Cells(1).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(R).Cells(2).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(R).Cells(3).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(R).Cells(4).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(R).Cells(5).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(R).Cells(6).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(R).Cells(7).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(R).Cells(8).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(R).Cells(9).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(R).Cells(10).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(R).Cells(11).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(R).Cells(12).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(R).Cells(13).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(R).Cells(14).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(R).Cells(15).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(R).Cells(16).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(R).Cells(17).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(R).Cells(18).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(R).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(R).Cells(20).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(R).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(R).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(R).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(R).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(R).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(R).Cells(26).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(R).Cells(27).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(R).Cells(28).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(R).Cells(29).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(R).Cells(30).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(R).Cells(31).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(R).Cells(32).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(R).Cells(33).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(R).Cells(34).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(R).Cells(35).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(R).Cells(36).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(R).Cells(37).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(R).Cells(38).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(R).Cells(39).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(R).Cells(40).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(R).Cells(41).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(R).Cells(42).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(R).Cells(43).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(R).Cells(44).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(R).Cells(45).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(R).Cells(46).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(R).Cells(47).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(R).Cells(48).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(R).Cells(49).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(R).Cells(50).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(R).Cells(51).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(R).Cells(52).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(R).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(R).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(R).Cells(55).Value
        Next
        ' The outer loop walks from the bottom so that a removal at row2 never shifts an index
        ' still to be visited. A row is dropped when any row above it has the same column 11
        ' value, so the topmost row for each item survives. For example, items A, B, A, C, B leave
        ' A, B, C.
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        For row2 As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            For row As Integer = row2 - 1 To 0 Step -1
                ' The cell values are compared with Visual Basic's late-bound equality, so two
                ' cells match when their values are equal after conversion.
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(row2).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(row).Cells(11).Value Then
                    ' RemoveAt treats the grid row index as the list index, so this step relies on
                    ' grid order matching list order.
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(row2)
                    ' The first earlier match is enough to drop row2, and once row2 is removed
                    ' there is nothing left to compare it with.
                    Exit For
                End If
            Next
        Next
        ' The row count is read again after de-duplication, so the totals loop runs once per
        ' remaining row; in the A, B, A, C, B example X becomes 4 and three rows are totalled.
        X = (SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount) + 1
        ' The totals loop reads the group key from CurrentRow, so it depends on the grid's current
        ' row following the binding source position set here and by each MoveNext.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
        i = 1
        Do While i < Val(X)
            ' Sum1 starts as the text "0". When a cell holds a number, + converts the text to
            ' Double and adds, and the assignment stores the result back as text, so values 3, 4
            ' and 5 give "3", "7" and finally "12".
            Dim Sum1 As String = 0
            ' Every source row is scanned for each group, not only neighbouring rows, so a group
            ' total includes matches anywhere in the source grid; the work grows with the number
            ' of groups times the number of source rows.
            For R = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                    Sum1 = Sum1 + TransactionsTBLDataGridView.Rows(R).Cells(27).Value
                End If
            Next
            ' The total overwrites the value copied from the group's first source row, so the kept
            ' row shows the group sum rather than its own amount.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = Sum1
            ' The same scan-and-sum pattern repeats for columns 42, 43, 44, 45, 46, 53 and 54. Any
            ' column not summed keeps the value copied from the group's first source row.
            Dim Sum2 As String = 0
            For R = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                    Sum2 = Sum2 + TransactionsTBLDataGridView.Rows(R).Cells(42).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = Sum2
            Dim Sum3 As String = 0
            For R = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                    Sum3 = Sum3 + TransactionsTBLDataGridView.Rows(R).Cells(43).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = Sum3
            Dim Sum4 As String = 0
            For R = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                    Sum4 = Sum4 + TransactionsTBLDataGridView.Rows(R).Cells(44).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = Sum4
            Dim Sum5 As String = 0
            For R = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                    Sum5 = Sum5 + TransactionsTBLDataGridView.Rows(R).Cells(45).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = Sum5
            Dim Sum6 As String = 0
            For R = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                    Sum6 = Sum6 + TransactionsTBLDataGridView.Rows(R).Cells(46).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = Sum6
            Dim Sum7 As String = 0
            For R = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                    Sum7 = Sum7 + TransactionsTBLDataGridView.Rows(R).Cells(53).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = Sum7
            Dim Sum8 As String = 0
            For R = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                    Sum8 = Sum8 + TransactionsTBLDataGridView.Rows(R).Cells(54).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = Sum8
            ' Advancing the position moves CurrentRow to the next group; the fixed count X, not
            ' the position, ends the loop.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            i = i + 1
        Loop
        ' Column 11, the grouping column, is stretched to fill the spare width and made visible
        ' along with column 27, the first summed total.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(11).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(11).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True
        ' Sorting happens only after all totals are written, because the totals loop walks rows by
        ' position and a sort would reorder them partway through.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), System.ComponentModel.ListSortDirection.Descending)
        ' The heading takes the voucher combo box's text, and the subheading joins the two date
        ' pickers' displayed text with " To ".
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " & VoucherCmb.Text & " User Wise"
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text & " To " & DateTimePicker2.Text
    End Sub
End Class
