' Builds a per-employee summary in the SummariseItemWiseTransactions form from the rows shown in
' this report's transactions grid. The handler first empties the target's bound list, then copies
' every source row across 56 cells. It then drops later rows that repeat a column 9 value, so one
' row per key remains. Each remaining row then has columns 27, 42 to 46, 53 and 54 replaced by
' sums over all source rows with the same column 9 value. Finally the summary is sorted by column
' 27, largest first, and its headings are filled from this form's voucher choice and date range.
Imports System.ComponentModel

Namespace Global.DordaFen
Partial Public Class RebateAnalysisReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works on the default instance of SummariseItemWiseTransactions, so a second click reuses the
    ''' same form and has to deal with the rows left from the previous run before adding new ones.
    ''' </summary>
    Private Sub ByEmployeeSummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByEmployeeSummarizedToolStripMenuItem.Click
        ' The form is shown before it is filled, and TopMost keeps it above this report while the
        ' rows are built.
        SummariseItemWiseTransactions.Show()
        SummariseItemWiseTransactions.TopMost = True

        Dim i, j As Integer
        Dim Total, ToTotal As String

        ' RowCount is compared with "0". When the grid already has rows, they are removed through
        ' the binding source, so the list behind the grid changes rather than the grid alone.
        If SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount = "0" Then
        Else
            Dim n As Integer
            ' n is RowCount + 1 so that the loop below, running 1 To n - 1, makes one pass per row
            ' counted before any removal. For example, 3 rows give n = 4 and passes 1, 2 and 3.
            n = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            For j = 1 To Val(n) - 1
                ' Each pass removes the item at the current position and then advances the
                ' position by one.
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            Next
        End If

        i = 0

        ' One pass per row of this report's grid. The index i is reused from above and reset by
        ' the For.
        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' AddNew appends a blank item to the target list and returns it. SelectNewRow receives
            ' both the grid and that item, and the lines below write into the grid's CurrentRow,
            ' so they rely on that new row being current when the call returns.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Cells 0 through 55 are copied one at a time by index, so both grids need at least 56
            ' columns in the same order. A shifted column in either grid puts data in the wrong
            ' cell, and fewer columns makes the index lookup throw.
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


        ' Keeps only the first row for each employee. The walk goes from the bottom up, and a row
        ' is removed when any earlier row has the same column 9 value. Removing row i leaves rows
        ' 0 to i-1 at the same indexes, so the rest of the walk stays valid. For example, keys A,
        ' B, A, C, B lose rows 4 and 2 and leave A, B, C.
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        ' ResetBindings(False) signals that the items changed but the schema did not, so the grid
        ' rebuilds its rows from the list before the index-based walk below reads them.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        For i = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            For j = i - 1 To 0 Step -1
                ' Two rows match when VB's late-bound = on their column 9 values is True. The key
                ' is whatever object that column holds.
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(i).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(j).Cells(9).Value Then
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(i)
                    Exit For
                End If
            Next
        Next i


        Dim ToTotal1, ToTotal2, ToTotal3 As String
        Dim n1, a2 As Integer

        ' The sort is removed so the grid shows the list in its plain order while the position is
        ' stepped from first to last below.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        ' As with n above, n1 is RowCount + 1, giving one outer pass per summary row that survived
        ' the duplicate removal.
        n1 = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()

        ' Each pass fills the summary row at the current position and ends with MoveNext, so pass
        ' k works on row k - 1.
        For a2 = 1 To Val(n1) - 1
            ' Totals are summed from this report's grid, not from the summary rows. Each key
            ' therefore counts every matching source row, including the one whose copy survived,
            ' and the copied value in the cell is overwritten rather than added to.
            Total = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1
                ' For example, if the source rows for key E hold 10, 5 and 7 in column 27, the
                ' summary row for E gets 22 when those cells hold numbers; rows with other keys
                ' are skipped. The accumulator is declared String, so the result of += follows
                ' VB's late-bound rules for the runtime types of the cell values.
                If TransactionsTBLDataGridView.Rows(j).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then Total += TransactionsTBLDataGridView.Rows(j).Cells(27).Value
            Next
            ' The total is written to the grid's CurrentRow, which is the row at the binding
            ' source's current position.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = Total

            ' Columns 42, 43, 44 and 45 are summed the same way. Each has its own accumulator,
            ' reset to 0 for every summary row, so no total carries over from one employee to the
            ' next.
            ToTotal = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(j).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then ToTotal += TransactionsTBLDataGridView.Rows(j).Cells(42).Value
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = ToTotal

            ToTotal1 = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(j).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then ToTotal1 += TransactionsTBLDataGridView.Rows(j).Cells(43).Value
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = ToTotal1

            ToTotal2 = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(j).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then ToTotal2 += TransactionsTBLDataGridView.Rows(j).Cells(44).Value
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = ToTotal2

            ToTotal3 = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(j).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then ToTotal3 += TransactionsTBLDataGridView.Rows(j).Cells(45).Value
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = ToTotal3

            ' n3, n8 and n9 are declared inside the loop but are still set to 0 on each pass. A VB
            ' local declared in a loop body without an initializer keeps its value between
            ' iterations, so the reset is what starts each key's sum afresh.
            Dim n3 As String
            n3 = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1
                ' Column 46 total for the current key. Columns 53 and 54 follow the same pattern
                ' below.
                If TransactionsTBLDataGridView.Rows(j).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then n3 += TransactionsTBLDataGridView.Rows(j).Cells(46).Value
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = n3

            Dim n8 As String
            n8 = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(j).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then n8 += TransactionsTBLDataGridView.Rows(j).Cells(53).Value
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = n8

            Dim n9 As String
            n9 = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(j).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then n9 += TransactionsTBLDataGridView.Rows(j).Cells(54).Value
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = n9

            ' Advancing here makes the next summary row current for the next pass. After the last
            ' row, MoveNext leaves the position on the last item.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()

        Next


        ' Column 9, the grouping key, fills the remaining width. Columns 9 and 27 are set visible
        ' here whatever their earlier visibility.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(9).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(9).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True

        ' Sorting happens only after all totals are written, because the totals loop depends on
        ' the unsorted position order. Rows are ordered by the summed column 27, largest first.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), ListSortDirection.Descending)

        ' The heading uses the text of this report's VoucherCmb. The subheading joins the two date
        ' pickers' displayed text with " To ", so both match what is shown on this report when the
        ' menu item is clicked.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " & VoucherCmb.Text & " Employee Wise"
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text & " To " & DateTimePicker2.Text
    End Sub
End Class
End Namespace
