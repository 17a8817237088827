' Builds a rack-wise summary of the rows in this report's TransactionsTBLDataGridView and shows it
' on the SummariseItemWiseTransactions form. The click handler first empties that form's binding
' source and then copies every source row into it cell by cell. Next it drops each copied row
' whose column 20 value repeats an earlier row. For each surviving row, it replaces eight columns
' with totals taken over all source rows that share its column 20 value. The other form's grid and
' binding source are shared state and are read through CurrentRow, so the steps must run in this
' order: clear, copy, dedupe, total, sort, label.
Imports System.ComponentModel

Namespace Global.DordaFen
Partial Public Class RebateAnalysisReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole summary on each click and rebuilds the target rows from scratch, so the
    ''' result reflects the source grid as it is at click time.
    ''' </summary>
    Private Sub ByRackSummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByRackSummarizedToolStripMenuItem.Click
        ' The form is referenced by its type name, which in Visual Basic means its default
        ' instance. Repeated clicks therefore reuse the same grid, and any rows left from the last
        ' run are still there.
        SummariseItemWiseTransactions.Show()
        SummariseItemWiseTransactions.TopMost = True
        ' RowCount is compared with the string "0", which Visual Basic converts for the
        ' comparison. An empty target grid skips the removal pass.
        If SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount = "0" Then
        Else
            ' Adding one and looping while i < count makes the loop run exactly RowCount times.
            ' With 3 rows, count is 4 and i takes the values 1, 2 and 3.
            Dim count As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            Dim i As Integer = 1
            While i < Val(count)
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
                i += 1
            End While
        End If
        Dim j As Integer
        j = 0
        ' Adds one target record for each source row, in source order, before any merging happens.
        For j = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
            ' AddNew appends a fresh item to the target list. The cell writes that follow go to
            ' CurrentRow, so they land in the new record only when SelectNewRow has left that row
            ' current.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Columns are matched by index, from 0 through 55. Both grids need at least 56 columns
            ' in the same order, and a missing index throws ArgumentOutOfRangeException.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(j).Cells(0).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(j).Cells(1).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(j).Cells(2).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(j).Cells(3).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(j).Cells(4).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(j).Cells(5).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(j).Cells(6).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(j).Cells(7).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(j).Cells(8).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(j).Cells(9).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(j).Cells(10).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(j).Cells(11).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(j).Cells(12).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(j).Cells(13).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(j).Cells(14).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(j).Cells(15).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(j).Cells(16).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(j).Cells(17).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(j).Cells(18).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(j).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(j).Cells(20).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(j).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(j).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(j).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(j).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(j).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(j).Cells(26).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(j).Cells(27).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(j).Cells(28).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(j).Cells(29).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(j).Cells(30).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(j).Cells(31).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(j).Cells(32).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(j).Cells(33).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(j).Cells(34).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(j).Cells(35).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(j).Cells(36).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(j).Cells(37).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(j).Cells(38).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(j).Cells(39).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(j).Cells(40).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(j).Cells(41).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(j).Cells(42).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(j).Cells(43).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(j).Cells(44).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(j).Cells(45).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(j).Cells(46).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(j).Cells(47).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(j).Cells(48).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(j).Cells(49).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(j).Cells(50).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(j).Cells(51).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(j).Cells(52).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(j).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(j).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(j).Cells(55).Value
        Next j
        ' Walks from the last row up, so removing row n never shifts a row still to be visited. A
        ' row is dropped when any earlier row has the same rack, so only the first occurrence
        ' survives. Racks A, B, A, C, B become A, B, C.
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        ' Passing False tells the bound grid that only the values changed and the schema did not,
        ' so the column layout stays as it is.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        For n As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            For m As Int32 = n - 1 To 0 Step -1
                If (SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(n).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(m).Cells(20).Value) Then
                    ' The grid row index n is used as the list index. This depends on the grid
                    ' rows and the binding source items being in the same order at this point.
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(n)
                    ' Stops at the first earlier match, so a row is removed at most once, and the
                    ' outer loop then moves on to n - 1.
                    Exit For
                End If
            Next
        Next


        Dim k As Integer
        ' Taken after the dedupe, so the loop below runs once for each distinct column 20 value.
        ' With two racks left, c is 3 and k takes the values 1 and 2.
        Dim c As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        ' Clears any sort on the binding source, such as the descending sort applied at the end of
        ' a previous click. MoveFirst and MoveNext then step through the list in its stored order.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
        k = 1
        ' Each pass works on the target's CurrentRow and advances it with MoveNext at the end of
        ' the pass.
        While k < Val(c)
            ' The running total is a String that starts as "0". When the cell values are numeric,
            ' the late-bound + converts the string to a number before adding. For example, "0" + 5
            ' gives 5, which is stored as "5", and then "5" + 3 gives "8".
            Dim Qty As String = 0
            Dim i As Integer
            For i = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                ' Scans the full source grid rather than the target. The target now holds one row
                ' per column 20 value, while the source still holds every row that contributes to
                ' the total.
                If (TransactionsTBLDataGridView.Rows(i).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value) Then
                    Qty = Qty + TransactionsTBLDataGridView.Rows(i).Cells(27).Value
                End If
            Next i
            ' Overwrites the value copied from the first matching source row with the total. For
            ' example, source racks A with 5, B with 2 and A with 3 end up as A with 8 and B with
            ' 2.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = Qty

            ' The same scan is repeated for columns 42, 43, 44, 45, 46, 53 and 54. Every column
            ' not totalled here keeps the values of the first source row for that rack.
            Dim c4 As String = 0
            Dim L As Integer
            For L = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                If (TransactionsTBLDataGridView.Rows(L).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value) Then
                    c4 = c4 + TransactionsTBLDataGridView.Rows(L).Cells(42).Value
                End If
            Next L
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = c4

            ' Totals column 43 the same way. Each total gets its own counter and variable, so the
            ' eight scans do not affect one another.
            Dim Qty1 As String = 0
            Dim j1 As Integer
            For j1 = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                If (TransactionsTBLDataGridView.Rows(j1).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value) Then
                    Qty1 = Qty1 + TransactionsTBLDataGridView.Rows(j1).Cells(43).Value
                End If
            Next j1
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = Qty1


            Dim Qty3 As String = 0
            Dim P As Integer
            For P = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                If (TransactionsTBLDataGridView.Rows(P).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value) Then
                    Qty3 = Qty3 + TransactionsTBLDataGridView.Rows(P).Cells(44).Value
                End If
            Next P
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = Qty3

            Dim Qty4 As String = 0
            Dim M1 As Integer
            For M1 = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                If (TransactionsTBLDataGridView.Rows(M1).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value) Then
                    Qty4 = Qty4 + TransactionsTBLDataGridView.Rows(M1).Cells(45).Value
                End If
            Next M1
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = Qty4

            Dim Qty5 As String = 0
            Dim N1 As Integer
            For N1 = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                If (TransactionsTBLDataGridView.Rows(N1).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value) Then
                    Qty5 = Qty5 + TransactionsTBLDataGridView.Rows(N1).Cells(46).Value
                End If
            Next N1
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = Qty5

            ' Column 53 is totalled before column 54. The order does not matter, because each
            ' total reads only source cells and writes only its own target cell.
            Dim Qty7 As String = 0
            Dim S As Integer
            For S = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                If (TransactionsTBLDataGridView.Rows(S).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value) Then
                    Qty7 = Qty7 + TransactionsTBLDataGridView.Rows(S).Cells(53).Value
                End If
            Next S
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = Qty7

            Dim Qty6 As String = 0
            Dim E1 As Integer
            For E1 = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                If (TransactionsTBLDataGridView.Rows(E1).Cells(20).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value) Then
                    Qty6 = Qty6 + TransactionsTBLDataGridView.Rows(E1).Cells(54).Value
                End If
            Next E1
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = Qty6

            ' Moves to the next distinct rack. The summing costs the number of racks times the
            ' number of source rows times eight comparisons.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()


            k += 1
        End While
        ' Lets the column 20 grouping value take up the remaining grid width.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(20).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(20).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True
        ' The sort is applied only after all totals are written, because the walk above relies on
        ' unsorted list order. With the example above, rack A with 8 is listed above rack B with
        ' 2.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), ComponentModel.ListSortDirection.Descending)

        ' Builds the heading from the voucher type currently selected in this report's combo box.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Rack Wise"
        ' Shows the date range exactly as both pickers display their dates, in whatever format
        ' they are set to.
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text
    End Sub
End Class
End Namespace
