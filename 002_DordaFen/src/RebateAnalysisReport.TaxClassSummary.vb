' Builds a tax-class summary of the rows shown in this report's TransactionsTBLDataGridView and
' shows it in the SummariseItemWiseTransactions form. When the menu item is clicked, the summary
' grid is emptied through its binding source. Every source row is then copied across, cells 0 to
' 55, and rows whose column 25 value repeats an earlier row are dropped. Each remaining row then
' has eight amount columns overwritten with sums taken over all source rows sharing its column 25
' value. The steps must run in this order, because the totals pass looks up each surviving row's
' column 25 value in the full source grid.
Namespace Global.DordaFen
Partial Public Class RebateAnalysisReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the summary form from this form's grid and leaves it visible and on top. Both grids
    ''' are addressed by column index, so each must have at least 56 columns; a missing index would
    ''' throw.
    ''' </summary>
    Private Sub ByTaxClassSummarizedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByTaxClassSummarizedToolStripMenuItem.Click

        ' The summary form is shown before it is filled, so the rows below are added to a form
        ' that is already on screen.
        SummariseItemWiseTransactions.Show()
        SummariseItemWiseTransactions.TopMost = True
        Dim K As Integer
        Dim K1 As Integer
        Dim K2 As Integer
        Dim k3 As Integer
        ' The Integer RowCount is compared with the String "0", which Visual Basic converts before
        ' comparing, so an empty summary grid skips the clearing step.
        If SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount = "0" Then

        Else
            ' K2 is RowCount plus one and the loop stops at K2 - 1, so it makes exactly RowCount
            ' passes, using the count read before any removal. K3 and k3 are one variable, because
            ' Visual Basic names ignore case.
            K2 = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            For K3 = 1 To Val(K2) - 1
                ' Each pass removes the binding source's current item and then moves its position
                ' forward one place.
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            Next

        End If
        K = 0
        K1 = 0
        ' One summary item is added per source row, in source order. When the source grid is empty
        ' the loop does not run, and the later steps work on an empty summary.
        For K = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' The cell writes below all go through CurrentRow, so the row for the item just added
            ' must be the current row when they run.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Values are copied by position: source cell n goes to summary cell n for n from 0 to
            ' 55. The columns of the two grids must line up index for index.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(K).Cells(0).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(K).Cells(1).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(K).Cells(2).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(K).Cells(3).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(K).Cells(4).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(K).Cells(5).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(K).Cells(6).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(K).Cells(7).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(K).Cells(8).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(K).Cells(9).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(K).Cells(10).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(K).Cells(11).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(K).Cells(12).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(K).Cells(13).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(K).Cells(14).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(K).Cells(15).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(K).Cells(16).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(K).Cells(17).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(K).Cells(18).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(K).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(K).Cells(20).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(K).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(K).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(K).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(K).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(K).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(K).Cells(26).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(K).Cells(27).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(K).Cells(28).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(K).Cells(29).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(K).Cells(30).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(K).Cells(31).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(K).Cells(32).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(K).Cells(33).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(K).Cells(34).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(K).Cells(35).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(K).Cells(36).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(K).Cells(37).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(K).Cells(38).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(K).Cells(39).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(K).Cells(40).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(K).Cells(41).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(K).Cells(42).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(K).Cells(43).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(K).Cells(44).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(K).Cells(45).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(K).Cells(46).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(K).Cells(47).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(K).Cells(48).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(K).Cells(49).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(K).Cells(50).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(K).Cells(51).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(K).Cells(52).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(K).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(K).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(K).Cells(55).Value

        Next
        ' Walk from the last row up so that RemoveAt(i) only shifts rows already visited. A row is
        ' dropped when any earlier row has the same column 25 value, so the first row of each tax
        ' class survives. For example, classes A, B, A, C, B become A, B, C.
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        ' Passing False refreshes the grid's values without treating the list's schema as changed.
        ' The duplicate scan then reads the cells of the committed rows.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        For i As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            For j As Integer = i - 1 To 0 Step -1
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(i).Cells(25).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(j).Cells(25).Value Then
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(i)
                    Exit For
                End If
            Next
        Next
        ' Clears any sort on the summary binding source, so MoveFirst and MoveNext below walk the
        ' rows in the list's own order.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        ' The same count pattern as the clearing step gives one pass per surviving summary row.
        ' The walk starts from the first position.
        K2 = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
        For k3 = 1 To Val(K2) - 1
            ' Each total is kept as a String starting at "0". When the cell holds a number, '+'
            ' converts the string and adds numerically. For example, class A values 100 and 50
            ' give "0" → "100" → "150". The sum therefore relies on the cells holding numeric
            ' values.
            Dim Total As String = 0
            ' Scans every source row, not only the summary rows, so each class total covers all of
            ' its original lines. Total work grows with summary rows times source rows for each of
            ' the eight columns.
            For R As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(25).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value Then
                    Total = Total + TransactionsTBLDataGridView.Rows(R).Cells(27).Value
                End If
            Next
            ' Overwrites the value copied from the class's first row with the class total. Columns
            ' that are not summed keep the first row's values.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = Total
            ' Same matching rule, applied to column 42. Each of the eight totals repeats the scan,
            ' keyed on the current summary row's column 25.
            Dim Total1 As String = 0
            For R As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(25).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value Then
                    Total1 = Total1 + TransactionsTBLDataGridView.Rows(R).Cells(42).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = Total1
            Dim Total2 As String = 0
            For R As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(25).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value Then
                    Total2 = Total2 + TransactionsTBLDataGridView.Rows(R).Cells(43).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = Total2
            Dim Total3 As String = 0
            For R As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(25).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value Then
                    Total3 = Total3 + TransactionsTBLDataGridView.Rows(R).Cells(44).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = Total3
            Dim Total4 As String = 0
            For R As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(25).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value Then
                    Total4 = Total4 + TransactionsTBLDataGridView.Rows(R).Cells(45).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = Total4
            Dim Total5 As String = 0
            For R As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(25).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value Then
                    Total5 = Total5 + TransactionsTBLDataGridView.Rows(R).Cells(46).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = Total5

            ' Columns 47 to 52 and 55 are not summed. They keep whatever the first row of each tax
            ' class held.
            Dim Total8 As String = 0
            For R As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(25).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value Then
                    Total8 = Total8 + TransactionsTBLDataGridView.Rows(R).Cells(53).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = Total8

            ' The last summed column. Together with the ones above, the totalled columns are 27,
            ' 42–46, 53 and 54.
            Dim Total9 As String = 0
            For R As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(R).Cells(25).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value Then
                    Total9 = Total9 + TransactionsTBLDataGridView.Rows(R).Cells(54).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = Total9
            ' Moves to the next summary row only after all eight totals are written to the current
            ' one, so each pass's CurrentRow is a different class.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
        Next
        ' Column 25 holds the class key the rows were grouped on. It is shown and set to fill the
        ' spare width, and column 27 is shown next to it.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(25).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(25).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True
        ' The sort runs after the totals, so the order follows the summed column 27, largest
        ' first. For example, A = 150 and B = 30 list A before B.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), System.ComponentModel.ListSortDirection.Descending)
        ' The heading takes the voucher type currently shown in VoucherCmb. The sub-heading takes
        ' the two date pickers' display text, so it uses their current format.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Tax Class Wise"
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text
    End Sub
End Class
End Namespace
