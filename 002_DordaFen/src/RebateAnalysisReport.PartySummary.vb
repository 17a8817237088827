' Builds a per-party summary in the SummariseItemWiseTransactions form from the rows in this
' form's TransactionsTBLDataGridView. On a menu click the handler clears the summary grid, copies
' every row's 56 columns into it through its binding source, and then removes any row whose column
' 5 matches an earlier row. For each row that is left, it sums columns 27, 42 to 46, 53 and 54
' over all source rows with the same column 5 value. Last, it sorts by column 27 descending and
' sets the heading labels. The summing step reads only this form's grid, so it needs the copy and
' the duplicate removal to have run first.
Namespace Global.DordaFen
Partial Public Class RebateAnalysisReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click rebuilds the summary from scratch, so its result depends only on what this form's
    ''' grid shows at that moment, including the choice in VoucherCmb and the two date pickers used
    ''' for the headings.
    ''' </summary>
    Private Sub ByPartySummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByPartySummarizedToolStripMenuItem.Click
        SummariseItemWiseTransactions.Show()
        ' Setting TopMost keeps the summary window above this form while the rest of the handler
        ' fills it.
        SummariseItemWiseTransactions.TopMost = True
        ' The variable a is used as the copy loop counter, and aa and aaa are the inner and outer
        ' indexes of the duplicate scan.
        Dim a, aa, aaa As Integer
        ' The string "0" is converted to a number for the comparison, so the clearing block is
        ' skipped when the summary grid has no rows, for example on the first click.
        If SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount <> "0" Then
            ' The bound is RowCount + 1 and j starts at 1, so the loop below runs once for each
            ' row counted here, before any removal.
            Dim ik As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            Dim j As Integer = 1
            While j < Val(ik)
                ' Each pass removes the binding source's current item and then advances the
                ' position, working through the rows left over from an earlier click.
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
                j = j + 1
            End While
        End If
        'Filling DTG2
        a = 0
        ' The loop runs once per source row. If this form's grid is empty, the summary stays empty
        ' and the later loops do no work.
        For a = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' AddNew appends a blank item, and SelectNewRow receives the grid and that item. The
            ' assignments that follow write through CurrentRow, so they fill the new row only if
            ' it is the current row after this call.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Cells 0 to 55 are copied by position. Both grids must therefore have at least 56
            ' columns in the same order, or an index past the last column will fail.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(a).Cells(0).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(a).Cells(1).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(a).Cells(2).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(a).Cells(3).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(a).Cells(4).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(a).Cells(5).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(a).Cells(6).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(a).Cells(7).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(a).Cells(8).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(a).Cells(9).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(a).Cells(10).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(a).Cells(11).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(a).Cells(12).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(a).Cells(13).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(a).Cells(14).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(a).Cells(15).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(a).Cells(16).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(a).Cells(17).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(a).Cells(18).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(a).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(a).Cells(20).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(a).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(a).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(a).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(a).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(a).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(a).Cells(26).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(a).Cells(27).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(a).Cells(28).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(a).Cells(29).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(a).Cells(30).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(a).Cells(31).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(a).Cells(32).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(a).Cells(33).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(a).Cells(34).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(a).Cells(35).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(a).Cells(36).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(a).Cells(37).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(a).Cells(38).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(a).Cells(39).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(a).Cells(40).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(a).Cells(41).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(a).Cells(42).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(a).Cells(43).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(a).Cells(44).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(a).Cells(45).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(a).Cells(46).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(a).Cells(47).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(a).Cells(48).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(a).Cells(49).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(a).Cells(50).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(a).Cells(51).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(a).Cells(52).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(a).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(a).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(a).Cells(55).Value
        Next

        ''IF PARTY IS SAME THEN REMOVING IT
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        ' Committing the last added item and refreshing the bindings before the scan means
        ' Rows.Count and the cell values read below reflect the whole list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        ' The outer index walks from the last row toward the first. A row removed at aaa only
        ' shifts rows above it, so the indexes still to be visited, all below aaa, stay valid.
        For aaa = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            For aa = aaa - 1 To 0 Step -1
                ' Only earlier rows (index below aaa) are compared, so the first occurrence of
                ' each column 5 value is kept. For example, with values A, B, A, C, B, row 4
                ' matches row 1 and row 2 matches row 0, which leaves A, B, C.
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(aaa).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(aa).Cells(5).Value Then
                    ' The removal goes through the binding source by grid index, which assumes
                    ' that grid row aaa and list item aaa are the same item. Exit For stops the
                    ' inner scan once the row is gone.
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(aaa)
                    Exit For
                End If
            Next
        Next
        ''ADDING QTY AND AMOUNT WHOSE PARTY IS SAME
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        ' This count is taken after duplicates are removed, so the loop below visits one row per
        ' distinct column 5 value, starting from the first item.
        Dim ik1 As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
        Dim j1 As Integer = 1
        ' Each pass rewrites the totals on the binding source's current row and then moves to the
        ' next one, so CurrentRow in the grid has to follow the binding source position.
        While j1 < Val(ik1)
            'CURRENT VOUCHER 1
            Dim CurVoucher1 As String = 0
            Dim ctr1 = 0
            ' Each total scans every row of this form's unchanged grid rather than the summary
            ' rows, so values from rows removed as duplicates are still counted.
            For ctr1 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ctr1).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    CurVoucher1 += TransactionsTBLDataGridView.Rows(ctr1).Cells(27).Value
                End If
            Next
            ' The summed value replaces the copied single-row value in column 27 of the kept row.
            ' The other seven blocks below follow the same pattern for their own columns.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = CurVoucher1

            'CURRENT VOUCHER 2
            Dim CurVoucher2 As String = 0
            Dim ctr2 = 0
            For ctr2 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ctr2).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    CurVoucher2 += TransactionsTBLDataGridView.Rows(ctr2).Cells(42).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = CurVoucher2

            'CURRENT VOUCHER 3
            Dim CurVoucher3 As String = 0
            Dim ctr3 = 0
            For ctr3 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ctr3).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    CurVoucher3 += TransactionsTBLDataGridView.Rows(ctr3).Cells(43).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = CurVoucher3

            'CURRENT VOUCHER 4
            Dim CurVoucher4 As String = 0
            Dim ctr4 = 0
            For ctr4 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ctr4).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    CurVoucher4 += TransactionsTBLDataGridView.Rows(ctr4).Cells(44).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = CurVoucher4

            'CURRENT VOUCHER 5
            Dim CurVoucher5 As String = 0
            Dim ctr5 = 0
            For ctr5 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ctr5).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    CurVoucher5 += TransactionsTBLDataGridView.Rows(ctr5).Cells(45).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = CurVoucher5

            'CURRENT VOUCHER 6
            Dim CurVoucher6 As String = 0
            Dim ctr6 = 0
            For ctr6 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ctr6).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    CurVoucher6 += TransactionsTBLDataGridView.Rows(ctr6).Cells(46).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = CurVoucher6

            'NET CURRENT VOUCHER1
            Dim NetCurVoucher1 As String = 0
            Dim CNctr1 = 0
            For CNctr1 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(CNctr1).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    NetCurVoucher1 += TransactionsTBLDataGridView.Rows(CNctr1).Cells(53).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = NetCurVoucher1

            'NET CURRENT VOUCHER2
            Dim NetCurVoucher2 As String = 0
            Dim CNctr2 = 0
            For CNctr2 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(CNctr2).Cells(5).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value Then
                    NetCurVoucher2 += TransactionsTBLDataGridView.Rows(CNctr2).Cells(54).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = NetCurVoucher2

            ' Moving next happens only after all eight columns are written, so every total for a
            ' row lands on that same row.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            j1 = j1 + 1
        End While

        'AutoSize
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(5).Visible = True

        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True
        ' Sorting by column 27, which now holds the per-party totals, puts the row with the
        ' largest total first. This happens after all edits, so the row positions used earlier are
        ' not affected.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), System.ComponentModel.ListSortDirection.Descending)
        ' The heading shows whatever text VoucherCmb currently displays, placed between fixed
        ' words.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " & VoucherCmb.Text & " Party Wise"
        ' The subheading joins the displayed text of both date pickers, so it follows their
        ' current display format.
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text & " To " & DateTimePicker2.Text
    End Sub
End Class
End Namespace
