' Builds an employee-wise summary of the transactions shown in this form's grid and displays it on
' the SummariseItemWiseTransactions form. One click handler does the work in a fixed order: clear
' the summary grid, copy every source row across column by column, keep only the first row for
' each value of column 9, then total eight columns for each remaining row over the matching source
' rows. The two forms share nothing except that this handler reads the source grid and writes the
' summary form's binding source, grid and labels. The steps walk rows by position, and the sort
' applied at the end would change that order, so the next click removes the sort before doing
' anything else.
Partial Public Class ItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click of the menu item runs the whole summary in one pass. The summary form is shown
    ''' and kept on top before its grid is rebuilt. All input comes from this form's grid,
    ''' VoucherCmb and the two date pickers.
    ''' </summary>
    Private Sub ByEmployeeSummarizedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByEmployeeSummarizedToolStripMenuItem.Click
        SummariseItemWiseTransactions.Show()
        SummariseItemWiseTransactions.TopMost = True
        ' Rows are walked by position below, so any order left by a previous click is dropped first.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        ' RowCount is compared with the string "0", which Visual Basic converts for the
        ' comparison, so an empty summary grid skips the clearing step. dgcount is RowCount plus
        ' one and the loop runs to dgcount minus one. That gives one pass per row counted before
        ' any removal: 4 rows give dgcount 5 and passes i = 1 to 4.
        If Not SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount = "0" Then
            Dim dgcount As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            For i As Integer = 1 To Val(dgcount) - 1
                ' Each pass removes the item at the binding source's current position and then
                ' advances the position. The row count was captured before the loop, so the
                ' removals do not shorten the number of passes.
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            Next
        End If

        Dim Loop1, Loop2 As Integer
        Loop1 = 0
        ' Copies every row of this form's grid into the summary grid in the same order, adding one
        ' new row per source row. Rows are later matched back to source rows only through column
        ' 9, so the order here matters only for which duplicate survives.
        For Loop1 = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' AddNew appends a blank item to the summary binding source and hands it to
            ' SelectNewRow. The 56 assignments below write through CurrentRow, so they depend on
            ' the new row being the current one when this call returns.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())

            ' Columns 0 to 55 are copied by index, so both grids must list their columns in the
            ' same order and have at least 56 columns. A column added or moved in either grid
            ' shifts every value after it.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(0).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(1).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(2).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(3).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(4).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(5).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(6).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(7).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(8).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(9).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(10).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(11).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(12).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(13).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(14).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(15).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(16).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(17).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(18).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(20).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(26).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(27).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(28).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(29).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(30).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(31).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(32).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(33).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(34).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(35).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(36).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(37).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(38).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(39).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(40).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(41).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(42).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(43).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(44).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(45).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(46).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(47).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(48).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(49).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(50).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(51).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(52).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(Loop1).Cells(55).Value

        Next

        ' Remove duplicate employees (column 9), keeping the first row listed for each. The outer
        ' loop runs bottom-up, so RemoveAt only shifts rows that were already checked. For
        ' example, employees A, B, A, C become A, B, C, with the second A removed.
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        For Loop1 = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            For Loop2 = Loop1 - 1 To 0 Step -1
                ' The values are compared as Objects with the = operator, which is resolved at run
                ' time from the cells' types. Exit For below stops at the first earlier match. The
                ' row at Loop1 has already been removed, so checking further would remove whatever
                ' row now sits at that index.
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(Loop1).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(Loop2).Cells(9).Value Then
                    ' The grid row index is passed straight to the binding source. The two only
                    ' line up because the sort was removed at the top of the handler and no sort
                    ' has been applied since.
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(Loop1)
                    Exit For
                End If
            Next
        Next

        ' Each remaining summary row now stands for one column-9 value. This pass replaces eight
        ' of its copied columns (27, 42 to 46, 53 and 54) with the sum of that column over every
        ' source row that has the same column-9 value. As in the clearing loop, dgc gives one pass
        ' per summary row, and MoveFirst plus the MoveNext at the end keep CurrentRow in step with
        ' i.
        Dim dgc As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
        For i As Integer = 1 To Val(dgc) - 1
            ' Each running total is declared String and starts as "0". The += is resolved at run
            ' time from the cell value's type, and the result is held as text before it is written
            ' to the cell. With numeric cells, an employee whose source rows hold 10 and 5 in
            ' column 27 gets a total of 15, and an employee with a single row holding 3 gets 3.
            Dim Stbox001 As String = 0
            For Loop11 As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Loop11).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then
                    ' Every source row is scanned for every summary row, and this is repeated for
                    ' each summed column. The work therefore grows with summary rows times source
                    ' rows times eight.
                    Stbox001 += TransactionsTBLDataGridView.Rows(Loop11).Cells(27).Value
                End If

            Next
            ' Overwrites the value copied from the first source row for this employee. The figure
            ' shown is then the employee's total rather than a single transaction's value.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = Stbox001

            ' Same scan and sum as the block above, for column 42. Each block uses the current
            ' summary row's column-9 value as its key and writes back only its own column.
            Dim Stbox003 As String = 0
            For Loop11 As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Loop11).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then
                    Stbox003 += TransactionsTBLDataGridView.Rows(Loop11).Cells(42).Value
                End If

            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = Stbox003

            Dim Stbox004 As String = 0
            For Loop11 As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Loop11).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then
                    Stbox004 += TransactionsTBLDataGridView.Rows(Loop11).Cells(43).Value
                End If

            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = Stbox004

            Dim Stbox005 As String = 0
            For Loop11 As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Loop11).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then
                    Stbox005 += TransactionsTBLDataGridView.Rows(Loop11).Cells(44).Value
                End If

            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = Stbox005

            Dim Stbox006 As String = 0
            For Loop11 As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Loop11).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then
                    Stbox006 += TransactionsTBLDataGridView.Rows(Loop11).Cells(45).Value
                End If

            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = Stbox006

            Dim Stbox008 As String = 0
            For Loop11 As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Loop11).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then
                    Stbox008 += TransactionsTBLDataGridView.Rows(Loop11).Cells(46).Value
                End If

            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = Stbox008


            Dim Stbox010 As String = 0
            For Loop11 As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Loop11).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then
                    Stbox010 += TransactionsTBLDataGridView.Rows(Loop11).Cells(53).Value
                End If

            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = Stbox010

            Dim Stbox011 As String = 0
            For Loop11 As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(Loop11).Cells(9).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value Then
                    Stbox011 += TransactionsTBLDataGridView.Rows(Loop11).Cells(54).Value
                End If

            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = Stbox011


            ' The position advances here, after all eight totals are written, so every block above
            ' works on the same summary row. Moving this call earlier would split one employee's
            ' totals across two rows.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()

        Next

        ' Column 9, the grouping key, takes the spare width. It is made visible together with
        ' column 27, the first summed column.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(9).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(9).Visible = True

        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True

        ' Sorting descending on column 27 puts the largest total first. This is the sort that the
        ' RemoveSort call at the top clears on the next click, before rows are walked by position
        ' again.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), System.ComponentModel.ListSortDirection.Descending)

        ' The headings are built from this form's selections as they stand at the moment of the
        ' click.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Employee Wise"
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text

    End Sub
End Class
