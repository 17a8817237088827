' When the by-category menu item is clicked, the transaction rows shown on this form are turned
' into a per-category summary on the SummariseItemWiseTransactions form. The handler first clears
' the target's rows. It then copies every source row into the target cell by cell, keeps only the
' first row for each column 18 value, and overwrites eight columns of each kept row with totals
' over all source rows that share that value. Deduplication has to finish before summing, because
' the totals are written once per kept row. Last, the result is sorted on column 27, largest
' first, and the heading labels are set.
Imports System.ComponentModel
Partial Public Class ItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All the work runs in this one handler. The grid on this form is only read; every write goes
    ''' to the target form's binding source, grid or labels.
    ''' </summary>
    Private Sub ByCategoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByCategoryToolStripMenuItem.Click
        SummariseItemWiseTransactions.Show()
        ' The same target instance is reused on later clicks, which is why its old sort and rows
        ' are dealt with before anything is copied in.
        SummariseItemWiseTransactions.TopMost = True
        ' Rows are walked by position below, so any order left by a previous click is dropped first.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        ' RowCount is an Integer compared with the string "0", so VB converts and compares
        ' numerically; the block is skipped only when the target grid shows no rows.
        If SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount <> "0" Then
            Dim remcount As Integer
            Dim totremcount As Integer
            ' totremcount is RowCount + 1 and the loop starts at 1 with a strict less-than, so the
            ' body runs RowCount times; for 4 rows, remcount takes 1, 2, 3 and 4. Val leaves the
            ' number unchanged.
            totremcount = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            remcount = 1
            Do While remcount < Val(totremcount)
                ' Each pass removes the item at the current position and then advances the
                ' position by one.
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
                remcount += 1
            Loop

        End If
        Dim count As Integer = 0
        ' One target row is added per source row; with an empty source grid the upper bound is -1
        ' and nothing is added.
        For count = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' The cell writes below go to CurrentRow, not to the item AddNew returns, so they rely
            ' on the new item being the grid's current row once SelectNewRow has run.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Cells are copied by index 0 through 55. Both grids must have at least 56 columns in
            ' the same order, or an index past the end throws.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(count).Cells(0).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(count).Cells(1).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(count).Cells(2).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(count).Cells(3).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(count).Cells(4).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(count).Cells(5).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(count).Cells(6).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(count).Cells(7).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(count).Cells(8).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(count).Cells(9).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(count).Cells(10).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(count).Cells(11).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(count).Cells(12).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(count).Cells(13).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(count).Cells(14).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(count).Cells(15).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(count).Cells(16).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(count).Cells(17).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(count).Cells(18).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(count).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(count).Cells(20).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(count).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(count).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(count).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(count).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(count).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(count).Cells(26).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(count).Cells(27).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(count).Cells(28).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(count).Cells(29).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(count).Cells(30).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(count).Cells(31).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(count).Cells(32).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(count).Cells(33).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(count).Cells(34).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(count).Cells(35).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(count).Cells(36).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(count).Cells(37).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(count).Cells(38).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(count).Cells(39).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(count).Cells(40).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(count).Cells(41).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(count).Cells(42).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(count).Cells(43).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(count).Cells(44).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(count).Cells(45).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(count).Cells(46).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(count).Cells(47).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(count).Cells(48).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(count).Cells(49).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(count).Cells(50).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(count).Cells(51).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(count).Cells(52).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(count).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(count).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(count).Cells(55).Value
        Next
        ' This walks upward from the last row and removes a row when any earlier row has the same
        ' column 18 value, so the first occurrence of each key survives. Removing row r does not
        ' shift rows above it, so the inner index stays valid. Example: keys A, B, A, C, B lose
        ' rows 4 and 2, leaving A, B, C.
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        ' EndEdit above commits the last row opened by AddNew, and ResetBindings(False) refreshes
        ' the grid's items without rebuilding its columns, so the scan below sees every copied
        ' row.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        For r = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            For rr = r - 1 To 0 Step -1
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(r).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(rr).Cells(18).Value Then
                    ' The row is removed through the binding source at the grid index r. This only
                    ' hits the right item while grid order and list order match, which holds
                    ' because the sort was removed at the start and nothing has sorted since.
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(r)
                    Exit For
                End If
            Next
        Next
        ''''sum of sold till now
        Dim CountSoldTotal As Integer
        Dim totSoldCount As Integer
        ' The same count-plus-one pattern as the clearing loop runs the body once per kept row.
        ' MoveFirst makes the first kept row current, so CurrentRow walks the summary rows in list
        ' order.
        totSoldCount = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
        CountSoldTotal = 1
        Do While CountSoldTotal < Val(totSoldCount)
            ' The running total starts as the string "0" and is built from the source grid, not
            ' from the summary rows, which now hold only one row per key.
            Dim SumVal As String = 0
            For t = 0 To TransactionsTBLDataGridView.RowCount - 1
                ' Every source row is scanned for each kept row, and only rows whose column 18
                ' equals the current row's key contribute. Example: source keys A, B, A with
                ' column 27 values 2, 4 and 3 give A a total of 5 and B a total of 4.
                If TransactionsTBLDataGridView.Rows(t).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    SumVal = SumVal + TransactionsTBLDataGridView.Rows(t).Cells(27).Value
                End If
            Next
            ' This overwrites the column 27 value copied from the key's first source row. The
            ' row's other columns still hold that first row's values.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = SumVal
            ' The seven blocks from here on repeat the same scan for columns 42, 43, 44, 45, 46,
            ' 53 and 54, each replacing the copied value with the total for the current key.
            Dim SumVal1 As String = 0
            For t = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(t).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    SumVal1 = SumVal1 + TransactionsTBLDataGridView.Rows(t).Cells(42).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = SumVal1

            ' Column 43 total for the current key, from the same match on column 18.
            Dim SumVal2 As String = 0
            For t = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(t).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    SumVal2 = SumVal2 + TransactionsTBLDataGridView.Rows(t).Cells(43).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = SumVal2

            ' Column 44 total for the current key.
            Dim SumVal3 As String = 0
            For t = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(t).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    SumVal3 = SumVal3 + TransactionsTBLDataGridView.Rows(t).Cells(44).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = SumVal3

            ' Column 45 total for the current key.
            Dim SumVal4 As String = 0
            For t = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(t).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    SumVal4 = SumVal4 + TransactionsTBLDataGridView.Rows(t).Cells(45).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = SumVal4

            ' Column 46 total for the current key.
            Dim SumVal5 As String = 0
            For t = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(t).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    SumVal5 = SumVal5 + TransactionsTBLDataGridView.Rows(t).Cells(46).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = SumVal5
            ' Column 53 total for the current key.
            Dim SumVal6 As String = 0
            For t = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(t).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    SumVal6 = SumVal6 + TransactionsTBLDataGridView.Rows(t).Cells(53).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = SumVal6
            ' Column 54 total for the current key; this is the last of the eight summed columns.
            Dim SumVal7 As String = 0
            For t = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(t).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    SumVal7 = SumVal7 + TransactionsTBLDataGridView.Rows(t).Cells(54).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = SumVal7
            ' The position moves only after all eight totals are written. Moving earlier would
            ' make CurrentRow the next row and put this key's totals into the wrong row.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()

            ' The counter, not the position, ends the loop, so it stops after the last kept row
            ' even though MoveNext cannot go past the end.
            CountSoldTotal += 1
        Loop
        ' Column 18 takes up the remaining width, so the category key gets most of the space.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(18).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        ' Columns 18 and 27 are made visible here because the summary is read by key and by its
        ' first total.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(18).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True
        ' Sorting on column 27 descending lists the category with the largest total first. This is
        ' the order that the RemoveSort at the start of the next click drops.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), ListSortDirection.Descending)


        ' The heading combines the voucher combo's current text with a fixed suffix, as displayed,
        ' with no check that it matches the rows shown.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Category Wise"
        ' The range line uses the two date pickers' Text exactly as formatted on screen.
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text
    End Sub

End Class
