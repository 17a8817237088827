' Builds a grouped summary in the SummariseItemWiseTransactions form from the rows of this form's
' transactions grid. The one handler runs in a fixed order: clear the summary grid, copy every
' source row into it cell by cell, keep one row per column-19 value, then replace eight columns
' with totals over all source rows that share that value. Sorting by column 27 and setting the
' headings come last, so the totals decide the final order. The summing walks the summary form's
' binding source by position, so its CurrentRow must stay in step with that position throughout.
' The import supplies ListSortDirection for the final sort.
Imports System.ComponentModel

Namespace Global.DordaFen
Partial Public Class RebateAnalysisReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole summary on each click and rebuilds the target grid from scratch, so repeated
    ''' clicks do not pile up rows from earlier runs.
    ''' </summary>
    Private Sub ByManufacturerSummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByManufacturerSummarizedToolStripMenuItem.Click

        ' The summary form is shown and kept on top before it is filled, so its grid and binding
        ' source exist when rows are added below.
        SummariseItemWiseTransactions.Show()
        SummariseItemWiseTransactions.TopMost = True
        ' These are plain counters: p and q drive the clearing loop, and k and n drive the summing
        ' loop.
        Dim i As Integer
        Dim k As Integer
        Dim n As Integer
        Dim p As Integer
        Dim q As Integer


        ' The clearing step only runs if the summary grid already holds rows, for example from an
        ' earlier click.
        If SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount <> "0" Then
            ' p is one more than the row count and q starts at 1, so the loop body runs once per
            ' counted row. With 3 rows, p is 4 and q takes 1, 2 and 3, which means three calls to
            ' RemoveCurrent.
            p = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            ' Removal starts from the first item, and each pass removes whatever item is current
            ' at that moment.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            q = 1
            While q < Val(p)
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
                q = q + 1
            End While
        End If


        i = 0
        ' Each row of this form's grid becomes a new summary row. The copy covers cells 0 through
        ' 55, so both grids must have at least 56 columns in the same order.
        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' The cell writes that follow all go to CurrentRow, so they depend on the newly added
            ' item's row being the current one once this call returns.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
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

            ' Column 19 is the grouping key, used later for deduplication, matching and the
            ' visible label column.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(i).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(i).Cells(20).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(i).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(i).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(i).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(i).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(i).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(i).Cells(26).Value

            ' Column 27 is the first of the columns that the summing loop overwrites. For now it
            ' holds only this single source row's value.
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

            ' Columns 42 to 46 are also replaced by group totals later. Columns that are not
            ' summed keep the values of the first row in each group.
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

            ' Columns 53 and 54 are summed later. Column 55 keeps the first row's value.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(i).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(i).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(i).Cells(55).Value
        Next
        ' Keeps one row per column-19 value, the first one met from the top. The outer loop walks
        ' up from the last row and drops a row as soon as any row above it has the same value.
        ' Walking upward means RemoveAt only shifts rows already visited. Example: values A, B, A,
        ' C, B keep rows 0, 1 and 3.
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        ' The refresh runs before the duplicate scan, so the scan reads row indexes that match the
        ' binding source's list and RemoveAt(a) removes the same row the grid shows at index a.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        ' a runs from the last row down to 0. The inner loop compares row a with every row above
        ' it.
        For a As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            For aa As Integer = a - 1 To 0 Step -1
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(a).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(aa).Cells(19).Value Then
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(a)
                    Exit For
                End If
            Next
        Next
        ' Any sort is cleared before the positional walk, so MoveFirst and MoveNext visit the
        ' remaining rows in list order, one per distinct column-19 value.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        ' k is one more than the row count after deduplication, so the While loop below runs once
        ' per distinct key. For example, with keys A, B, A, C, B, three rows remain, k is 4 and n
        ' takes the values 1, 2 and 3.
        k = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
        n = 1
        ' Each pass totals the current summary row and then moves the binding source forward, so
        ' CurrentRow moves to the next key.
        While n < Val(k)
            ' Each total restarts at 0 for every summary row. Its value is built only from the
            ' source rows that match the current row's key.
            Dim SumAlpha As String = 0
            ' The scan runs over every row of this form's grid, not the summary grid, so the
            ' totals come from the full data and not from the deduplicated copy.
            For ii As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                ' If source rows 0 and 2 both have key A, the summary row for A combines their
                ' column-27 cells, and row 1 with key B is skipped.
                If TransactionsTBLDataGridView.Rows(ii).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then SumAlpha += TransactionsTBLDataGridView.Rows(ii).Cells(27).Value
            Next
            ' The total replaces the single-row value that was copied into column 27 earlier.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = SumAlpha

            ' The same match-and-add scan repeats for column 42. Each column gets its own scan
            ' over all source rows.
            Dim SumAlpha1 As String = 0
            For ii As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ii).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then SumAlpha1 += TransactionsTBLDataGridView.Rows(ii).Cells(42).Value
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = SumAlpha1

            ' The same scan is used for column 43, again matching on column 19 of the current
            ' summary row.
            Dim SumAlpha2 As String = 0
            For ii As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ii).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then SumAlpha2 += TransactionsTBLDataGridView.Rows(ii).Cells(43).Value
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = SumAlpha2

            ' The same scan is used for column 44.
            Dim SumAlpha3 As String = 0
            For ii As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ii).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then SumAlpha3 += TransactionsTBLDataGridView.Rows(ii).Cells(44).Value
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = SumAlpha3


            ' The same scan is used for column 45.
            Dim SumAlpha4 As String = 0
            For ii As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ii).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then SumAlpha4 += TransactionsTBLDataGridView.Rows(ii).Cells(45).Value
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = SumAlpha4

            ' The same scan is used for column 46.
            Dim SumAlpha5 As String = 0
            For ii As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ii).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then SumAlpha5 += TransactionsTBLDataGridView.Rows(ii).Cells(46).Value
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = SumAlpha5

            ' The same scan is used for column 53. Columns 47 to 52 and 55 are not summed and keep
            ' the first row's values.
            Dim SumAlpha6 As String = 0
            For ii As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ii).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then SumAlpha6 += TransactionsTBLDataGridView.Rows(ii).Cells(53).Value
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = SumAlpha6




            ' The last summed column is 54. The eight scans together make a pass cost eight times
            ' the number of source rows.
            Dim SumAlpha7 As String = 0
            For ii As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ii).Cells(19).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value Then SumAlpha7 += TransactionsTBLDataGridView.Rows(ii).Cells(54).Value
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = SumAlpha7


            ' Moving the binding source changes which row CurrentRow points to. Without this call,
            ' every pass would rewrite the first summary row.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            n = n + 1
        End While


        ' Column 19 takes up the leftover width, so the grouping label stays readable.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(19).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        ' Column 19 and column 27 are the two columns made visible here, so the grouping key and
        ' its total show up after the summary is built.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(19).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True


        ' Sorting runs only after every total has been written, so the rows are ordered by summed
        ' column 27, largest first. Sorting earlier would have reordered the rows during the
        ' positional walk.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), ListSortDirection.Descending)

        ' The heading combines the voucher type chosen on this form with a fixed suffix that
        ' describes the grouping.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " & VoucherCmb.Text & " Manufacturer Wise"
        ' The subheading shows the two date pickers' displayed text as a range. Nothing in this
        ' handler uses those dates to filter which rows are summed.
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text & " To " & DateTimePicker2.Text & ""
    End Sub
End Class
End Namespace
