' Builds a category-wise summary of the transactions in this report's grid, shown in the
' SummariseItemWiseTransactions form. The menu handler first empties that form's grid through its
' binding source and copies every row of this grid into it cell by cell. It then removes rows
' until one row is left per column 18 value. For each remaining row it sums eight amount columns
' over all source rows of the same category and writes the totals back through the current row.
' Finally it shows the category and first total columns, sorts by that total from largest down and
' sets the headings from this form's voucher and date controls.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Namespace Global.DordaFen
Partial Public Class RebateAnalysisReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works only through the other form's grid and binding source. Both grids must have at least
    ''' 56 columns in the same order, and column 18 holds the value rows are grouped by.
    ''' </summary>
    Private Sub ByCategoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByCategoryToolStripMenuItem.Click

        ' The summary form is shown before its grid is changed.
        SummariseItemWiseTransactions.Show()
        ' TopMost keeps the summary form above other windows, including this report.
        SummariseItemWiseTransactions.TopMost = True

        ' These counters are reused for different jobs: p is a row count while clearing and a
        ' source row index while totalling, and j is the inner search index in the duplicate pass
        ' and then the row count for the totals loop.
        Dim i, j, k, p, q As Integer


        ' Only a grid that already has rows is cleared. p is set one above the row count so that
        ' the loop from 1 to p - 1 runs RowCount times; for 3 rows, p is 4 and q runs 1, 2, 3.
        If Not SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount = "0" Then
            p = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            ' Val turns p into a Double for the bound, and the bound is fixed from the count taken
            ' before any removal.
            For q = 1 To Val(p) - 1
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            Next
        End If
        i = 0
        ' Each row of this report's grid is appended to the summary grid before any grouping takes
        ' place.
        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' AddNew returns the new list item, which is passed with the summary grid to
            ' SelectNewRow. The cell writes below go to CurrentRow, so they land on the new row
            ' only if that row is current.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Cells 0 to 55 are copied by position, one statement per cell, so the columns of both
            ' grids must line up. Adding or moving a column on either grid means editing this
            ' block.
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

        ' Walking from the last row to the first means RemoveAt(i) only shifts rows that have
        ' already been visited. A row is dropped when any earlier row has the same column 18
        ' value, so the first row of each category survives. For example, categories A, B, A, C, B
        ' keep rows 0, 1 and 3.
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        For i = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            For j = i - 1 To 0 Step -1
                ' The cell values are compared with Visual Basic's = on Object values, so the
                ' result follows late-bound comparison of whatever types the cells hold.
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(i).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(j).Cells(18).Value Then
                    ' The grid row index i is used as the binding source index, which matches
                    ' while the grid shows the binding source's list in its own order. Exit For
                    ' stops the search after the first earlier match, because one match is enough
                    ' to drop the row.
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(i)
                    Exit For
                End If
            Next
        Next

        ' The loop runs once per surviving category row, and walks them through the binding source
        ' position starting at the first row.
        ' Any sort left from an earlier run is cleared so writing totals cannot reorder the rows.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        j = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
        ' For 4 remaining category rows, j is 5 and k runs 1 to 4.
        For k = 1 To Val(j) - 1
            ' The eight running totals restart at 0 for each category row. They are held as
            ' Strings, so each += is resolved at run time by Visual Basic's late-bound operator
            ' rules on the cell value.
            Dim val1 As String = 0
            Dim val2 As String = 0
            Dim val3 As String = 0
            Dim val4 As String = 0
            Dim val5 As String = 0
            Dim val6 As String = 0
            Dim val7 As String = 0
            ' Each total scans every row of this report's grid and adds the column value of the
            ' rows whose column 18 equals the current summary row's column 18. For example, source
            ' rows A with 10, B with 7 and A with 5 in column 27 give the A row 15 and the B row
            ' 7.
            For p = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(p).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    val1 += TransactionsTBLDataGridView.Rows(p).Cells(27).Value

                End If
            Next
            ' Writing the total replaces the value copied from the category's first source row.
            ' Columns other than 27, 42 to 46, 53 and 54 keep that first row's values.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = val1
            ' The same scan repeats for columns 42, 43, 44, 45, 46, 53 and 54. Each scan writes
            ' into the same column of the current row, and the category is read from column 18
            ' again on each pass.
            For p = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(p).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    val2 += TransactionsTBLDataGridView.Rows(p).Cells(42).Value

                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = val2
            For p = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(p).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    val3 += TransactionsTBLDataGridView.Rows(p).Cells(43).Value

                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = val3
            For p = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(p).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    val4 += TransactionsTBLDataGridView.Rows(p).Cells(44).Value

                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = val4
            For p = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(p).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    val5 += TransactionsTBLDataGridView.Rows(p).Cells(45).Value

                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = val5
            For p = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(p).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    val6 += TransactionsTBLDataGridView.Rows(p).Cells(46).Value

                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = val6
            For p = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(p).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    val7 += TransactionsTBLDataGridView.Rows(p).Cells(53).Value

                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = val7
            ' val8 is declared apart from the other seven but is still reset to 0 for each
            ' category row.
            Dim val8 As String = 0
            For p = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(p).Cells(18).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value Then
                    val8 += TransactionsTBLDataGridView.Rows(p).Cells(54).Value

                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = val8
            ' Moving the binding source position also moves the grid's CurrentRow, which each pass
            ' reads the category from and writes its totals to.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
        Next k


        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(18).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill 'Fill Meaning Simple.. If u set mode to Fill then width of the columns are set to fit and all column width are adjusted ok
        ' Columns 18 and 27 are made visible; every other column keeps the visibility the summary
        ' form gives it.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(18).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True
        ' The sort runs only after every total has been written, so the rows end up ordered by
        ' their column 27 total, largest first. Sorting earlier would move rows under the
        ' position-based totals loop.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), ListSortDirection.Descending)

        ' The headings take their text from this report's voucher combo and two date pickers as
        ' they stand when the menu item is clicked.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " & VoucherCmb.Text & " Category Wise"
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text & " To " & DateTimePicker2.Text
    End Sub
End Class
End Namespace
