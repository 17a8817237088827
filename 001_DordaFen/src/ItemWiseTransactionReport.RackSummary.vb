' Builds a rack-wise summary of the transactions shown in this form's grid and displays it on the
' SummariseItemWiseTransactions form. The click handler first clears that form's grid and then
' copies every source row across, cell by cell. Next it drops each row whose rack value in column
' 20 repeats an earlier one. It then replaces eight columns on each remaining row with totals
' taken from all source rows of the same rack. The source grid is only read, and every change goes
' through the summary form's binding source and grid, whose current row acts as the cursor shared
' between the steps; sorting comes last because the earlier steps address rows by position.
Partial Public Class ItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every click of the menu item, so it must first empty whatever an earlier click left
    ''' in the summary grid before rebuilding it from the current contents of
    ''' TransactionsTBLDataGridView.
    ''' </summary>
    Private Sub ByRackSummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByRackSummarizedToolStripMenuItem.Click


        ' The summary form is shown before its grid is filled, so it is already visible while rows
        ' are added and changed; TopMost keeps it in front of other windows that are not topmost.
        SummariseItemWiseTransactions.Show()
        SummariseItemWiseTransactions.TopMost = True
        ' Rows are walked by position below, so any order left by a previous click is dropped first.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()

        ' When the summary grid is already empty, the clearing step is skipped and the copy starts
        ' straight away.
        If Not SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount = "0" Then

            ' ExistingCount is RowCount plus one, so the loop from 1 to ExistingCount - 1 runs
            ' once per row present; with 4 rows it runs for Row = 1 to 4.
            Dim ExistingCount As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            ' Clearing starts from the first item of the binding source so that positions line up
            ' with the loop's pass count.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()

            For Row As Integer = 1 To Val(ExistingCount) - 1
                ' Each pass removes the binding source's current item and then moves its position
                ' forward by one item.
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            Next

        End If
        ' Copies every source row into a new item of the summary list, cells 0 to 55, so the
        ' summary starts as a row-for-row copy of the source in its current display order.
        Dim Counter As Integer = 0

        For Counter = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' AddNew creates the list item, and SelectNewRow receives it together with the summary
            ' grid; the cell writes that follow go to CurrentRow, so they rely on the new row
            ' being current at this point.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Cells are matched purely by index, so both grids must keep the same column order;
            ' inserting or moving a column in either grid shifts every copied value and every
            ' column number used further down.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(0).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(1).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(2).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(3).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(4).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(5).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(6).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(7).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(8).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(9).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(10).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(11).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(12).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(13).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(14).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(15).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(16).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(17).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(18).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(20).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(26).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(27).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(28).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(29).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(30).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(31).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(32).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(33).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(34).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(35).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(36).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(37).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(38).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(39).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(40).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(41).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(42).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(43).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(44).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(45).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(46).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(47).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(48).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(49).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(50).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(51).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(52).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(Counter).Cells(55).Value

        Next



        ' Removes later rows whose rack (column 20) matches an earlier row, so the first row of
        ' each rack is kept. The walk goes from the last row down, so each RemoveAt only shifts
        ' rows that have already been checked. For example, racks A, B, A, C, B become A, B, C.
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        ' ResetBindings(False) refreshes the grid's rows from the list without reloading its
        ' column layout, so the indexes used below stay valid.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        For i As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            For j As Integer = i - 1 To 0 Step -1
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(i).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(j).Cells(20).Value Then
                    ' same
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(i)
                    ' Row i is gone after RemoveAt, so the inner scan must stop here; carrying on
                    ' would compare whatever row has slid into index i.
                    Exit For
                End If
            Next
        Next
        ' After duplicates are removed, one row remains per distinct rack. SummaryCount is that
        ' count plus one, so the loop from 1 to SummaryCount - 1 visits each rack row once; with 3
        ' racks it runs for Row = 1 to 3.
        Dim SummaryCount As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        ' The totals loop reads and writes through CurrentRow, so the position must start at the
        ' first rack row and is advanced by MoveNext at the end of each pass.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()


        For Row As Integer = 1 To Val(SummaryCount) - 1

            ' All totals restart at 0 for every rack row, so nothing carries over from the
            ' previous rack.
            Dim SUM1 As String = 0
            Dim SUM2 As String = 0
            Dim SUM3 As String = 0
            Dim SUM4 As String = 0
            Dim SUM5 As String = 0
            Dim SUM6 As String = 0
            Dim SUM7 As String = 0
            ' Each total scans every row of the source grid, not the summary grid, because the
            ' summary now holds only one row per rack and would miss the others.
            For Counter = 0 To (TransactionsTBLDataGridView.RowCount - 1)

                If TransactionsTBLDataGridView.Rows(Counter).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value Then
                    ' For numeric cell values, racks A, B, A with 5, 2 and 3 in column 27 give
                    ' rack A a total of 8 and rack B a total of 2.
                    SUM1 += TransactionsTBLDataGridView.Rows(Counter).Cells(27).Value
                End If

            Next
            ' The total overwrites the value copied from the rack's first source row. Because that
            ' row was also matched in the scan, its own value is counted once, not twice.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = SUM1

            ' The same scan is repeated for columns 42, 43, 44, 45, 46, 53 and 54, each with its
            ' own accumulator. Columns that are not summed keep the values copied from the first
            ' source row of that rack.
            For Counter = 0 To (TransactionsTBLDataGridView.RowCount - 1)

                If TransactionsTBLDataGridView.Rows(Counter).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value Then
                    SUM2 += TransactionsTBLDataGridView.Rows(Counter).Cells(42).Value
                End If

            Next
            ' Written to the current summary row right away, before the next column is scanned;
            ' each scan reads only source cells, so the order of these blocks does not change any
            ' result.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = SUM2

            For Counter = 0 To (TransactionsTBLDataGridView.RowCount - 1)

                If TransactionsTBLDataGridView.Rows(Counter).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value Then
                    SUM3 += TransactionsTBLDataGridView.Rows(Counter).Cells(43).Value
                End If

            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = SUM3

            For Counter = 0 To (TransactionsTBLDataGridView.RowCount - 1)

                If TransactionsTBLDataGridView.Rows(Counter).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value Then
                    SUM4 += TransactionsTBLDataGridView.Rows(Counter).Cells(44).Value
                End If

            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = SUM4


            For Counter = 0 To (TransactionsTBLDataGridView.RowCount - 1)

                If TransactionsTBLDataGridView.Rows(Counter).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value Then
                    SUM5 += TransactionsTBLDataGridView.Rows(Counter).Cells(45).Value
                End If

            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = SUM5

            For Counter = 0 To (TransactionsTBLDataGridView.RowCount - 1)

                If TransactionsTBLDataGridView.Rows(Counter).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value Then
                    SUM6 += TransactionsTBLDataGridView.Rows(Counter).Cells(46).Value
                End If

            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = SUM6


            For Counter = 0 To (TransactionsTBLDataGridView.RowCount - 1)

                If TransactionsTBLDataGridView.Rows(Counter).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value Then
                    SUM7 += TransactionsTBLDataGridView.Rows(Counter).Cells(53).Value
                End If

            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = SUM7

            ' SUM8 is declared inside the pass like the others, so it also restarts at 0 for every
            ' rack row.
            Dim SUM8 As String = 0


            For Counter = 0 To (TransactionsTBLDataGridView.RowCount - 1)

                If TransactionsTBLDataGridView.Rows(Counter).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value Then
                    SUM8 += TransactionsTBLDataGridView.Rows(Counter).Cells(54).Value
                End If

            Next
            ' This is the last of the eight totals for the row, and it must be written before
            ' MoveNext changes which row CurrentRow refers to.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = SUM8

            ' Moves to the next rack row for the next pass; all of the current row's totals are
            ' already written at this point.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
        Next


        ' The rack column is made visible and stretched to fill the spare width, so the rack name
        ' leads the summary view.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(20).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(20).Visible = True
        ' Column 27 is made visible because it holds the first total and is also the sort key
        ' below.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True
        ' Sorting is done only after every total is written, since the loops above walk rows by
        ' position and a sort would reorder them mid-walk. Descending order puts the rack with the
        ' largest column 27 total at the top.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), System.ComponentModel.ListSortDirection.Descending)

        ' The heading includes the selection currently shown in VoucherCmb, so it matches the
        ' source data this form was showing when the menu item was clicked.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " & VoucherCmb.Text & " Rack Wise"

        ' The subtitle uses each picker's displayed text, so the date range follows the pickers'
        ' current format rather than a fixed layout.
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text & " To " & DateTimePicker2.Text


    End Sub

End Class
