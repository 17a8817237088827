' Adds the menu action that builds a summary of the rows in this form's
' TransactionsTBLDataGridView and shows it on the SummariseItemWiseTransactions form. The handler
' first empties the summary grid, then copies every source row into it cell by cell, then keeps
' one row per distinct cell 5 value. For each kept row it totals a fixed set of numeric columns
' over all matching source rows, then sorts by column 27. The source grid is only read, never
' changed, so it must stay filled while the handler runs, and both grids must share the same
' column layout.
Partial Public Class ItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The work happens in four passes over the summary grid: clear, copy, drop repeats, total.
    ''' Each pass relies on the one before it. The totals pass, for example, assumes one summary row
    ''' per cell 5 value and reads its sums from the untouched source grid.
    ''' </summary>
    Private Sub ByPartySummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByPartySummarizedToolStripMenuItem.Click
        ' The summary form is shown before it is filled, so the user sees its grid as the rows are
        ' added and removed. TopMost keeps it above this report while that happens.
        SummariseItemWiseTransactions.Show()
        SummariseItemWiseTransactions.TopMost = True
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim l As Integer
        Dim m As Integer
        ' Clearing is skipped when the summary grid has no rows. RowCount is compared with the
        ' text "0" through Visual Basic's implicit conversion.
        If SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount <> "0" Then
            ' The loop below runs once for each row counted at this point. With 3 rows, m is 4, so
            ' l takes the values 1, 2 and 3 before the condition fails.
            m = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            ' Removal starts from the first item of the list. Each pass removes the current item
            ' and then moves the position on by one.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            l = 1
            Do While l < Val(m)
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
                l = l + 1
            Loop
        End If

        i = 0
        ' This clears the sort applied by the Sort call at the end of an earlier run. Without it,
        ' new rows could be placed by the sort instead of appended in source order. The
        ' RemoveAt(j) and position-based passes below assume that list index and grid row index
        ' match.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()

        ' One summary row is added per source row, in source order. This order is what lets the
        ' repeat removal below keep each value's first source row.
        For i = 0 To TransactionsTBLDataGridView.RowCount - 1

            ' The copies below write through CurrentRow, so they depend on this call leaving the
            ' row just returned by AddNew as the grid's current row.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Columns 0 to 55 are copied by position, not by name. Both grids must therefore have
            ' at least 56 columns in the same order, or values land in the wrong column or the
            ' index fails.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(i).Cells(0).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(i).Cells(1).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(i).Cells(2).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(i).Cells(3).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(i).Cells(4).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(i).Cells(5).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(i).Cells(6).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(i).Cells(7).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(i).Cells(8).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(i).Cells(9).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(i).Cells(10).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(i).Cells(11).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(i).Cells(12).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(i).Cells(13).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(i).Cells(14).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(i).Cells(15).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(i).Cells(16).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(i).Cells(17).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(i).Cells(18).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(i).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(i).Cells(20).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(i).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(i).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(i).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(i).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(i).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(i).Cells(26).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(i).Cells(27).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(i).Cells(28).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(i).Cells(29).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(i).Cells(30).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(i).Cells(31).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(i).Cells(32).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(i).Cells(33).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(i).Cells(34).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(i).Cells(35).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(i).Cells(36).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(i).Cells(37).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(i).Cells(38).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(i).Cells(39).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(i).Cells(40).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(i).Cells(41).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(i).Cells(42).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(i).Cells(43).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(i).Cells(44).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(i).Cells(45).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(i).Cells(46).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(i).Cells(47).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(i).Cells(48).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(i).Cells(49).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(i).Cells(50).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(i).Cells(51).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(i).Cells(52).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(i).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(i).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(i).Cells(55).Value

        Next


        ' Removes later rows that repeat a cell 5 value, so each value keeps only its first row.
        ' Walking j up from the bottom means a removal shifts only rows already checked, so the
        ' rows still to visit keep their indexes. With cell 5 values A, B, A, C, B, rows 2 and 4
        ' go and A, B, C remain.
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        ' Passing False tells the bound grid that item values changed but the list's schema did
        ' not, so the columns are kept and only the rows are refreshed.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        For j = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1

            ' Only rows above j are compared, so row j is removed only when an earlier row holds
            ' the same cell 5 value.
            For k = j - 1 To 0 Step -1

                ' The cell values are compared as Object with late binding, so a text cell and a
                ' number cell can still match after conversion.
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(j).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(k).Cells(5).Value Then

                    ' The list item is removed by index. This relies on the grid row index j being
                    ' the same as the list index, which holds because the sort was removed before
                    ' the rows were added.
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(j)
                    ' Once row j is gone there is nothing left to compare for it, and continuing
                    ' would read a row that has already moved.
                    Exit For
                End If
            Next
        Next
        ' i is reused here as the row count plus one. The loop therefore runs once per summary row
        ' that survived the removal, starting from the first row and working through CurrentRow.
        i = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
        j = 1
        Do While j < Val(i)

            ' Each summary row is totalled by scanning the whole source grid, so the work grows as
            ' source rows times summary rows. For example, take numeric cells with cell 5 values
            ' A, B, A and cell 27 values 2, 5, 3. The A row gets 5 and the B row gets 5.
            Dim VSUMQTY As String = 0
            For G = 0 To TransactionsTBLDataGridView.RowCount - 1
                ' Matching uses the same cell 5 comparison as the repeat removal, so each source
                ' row adds to exactly one summary row's totals.
                If TransactionsTBLDataGridView.Rows(G).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    VSUMQTY = VSUMQTY + TransactionsTBLDataGridView.Rows(G).Cells(27).Value
                End If
            Next

            ' The total replaces the value copied from the first matching source row. Because the
            ' sums are read from the source grid, writing here cannot count a row twice.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = VSUMQTY

            ' The same scan is repeated for columns 42, 43, 44, 45, 46, 53 and 54. Any column not
            ' totalled here keeps the value from the first source row that had that cell 5 value.
            Dim AMTW As String = 0

            For G = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(G).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    AMTW = AMTW + TransactionsTBLDataGridView.Rows(G).Cells(42).Value
                End If
            Next
            ' The total for column 42 is written into the current summary row.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = AMTW

            Dim TQTY As String = 0

            For G = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(G).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    TQTY = TQTY + TransactionsTBLDataGridView.Rows(G).Cells(43).Value
                End If
            Next
            ' The total for column 43 is written into the current summary row.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TQTY

            Dim AMTWo As String = 0

            For G = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(G).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    AMTWo = AMTWo + TransactionsTBLDataGridView.Rows(G).Cells(44).Value
                End If
            Next
            ' The total for column 44 is written into the current summary row.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = AMTWo


            Dim PrtPr As String = 0

            For G = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(G).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    PrtPr = PrtPr + TransactionsTBLDataGridView.Rows(G).Cells(45).Value
                End If
            Next
            ' The total for column 45 is written into the current summary row.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = PrtPr

            Dim DisAMT As String = 0

            For G = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(G).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    DisAMT = DisAMT + TransactionsTBLDataGridView.Rows(G).Cells(46).Value
                End If
            Next
            ' The total for column 46 is written into the current summary row.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = DisAMT

            Dim SBQty As String = 0

            For G = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(G).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    SBQty = SBQty + TransactionsTBLDataGridView.Rows(G).Cells(53).Value
                End If
            Next
            ' The total for column 53 is written into the current summary row.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = SBQty

            Dim SBQtyo As String = 0

            For G = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(G).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    SBQtyo = SBQtyo + TransactionsTBLDataGridView.Rows(G).Cells(54).Value
                End If
            Next
            ' The total for column 54 is written into the current summary row, which is the last
            ' of the totals for this row.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = SBQtyo

            ' Moving on makes the next summary row current for the following pass. The loop count,
            ' not the position, decides when to stop.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            j = j + 1
        Loop
        ' Column 5, the grouping value, takes up the spare width, and column 27 is also made
        ' visible. The visibility of the other columns is left as the summary grid already has it.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(5).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True
        ' The rows are ordered by the column 27 totals, largest first. This is the sort that the
        ' RemoveSort call clears on the next run.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), System.ComponentModel.ListSortDirection.Descending)
        ' The heading names the voucher type currently shown in VoucherCmb.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " & VoucherCmb.Text & " Party Wise"
        ' The date range is taken from the two pickers' display text, so it follows whatever
        ' format they show.
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text & " To " & DateTimePicker2.Text
    End Sub

End Class
