' Builds a summary of this form's transaction grid inside the SummariseItemWiseTransactions form,
' grouped by the value in column 25. The menu handler first empties the summary grid, then copies
' every source row into it cell by cell, then removes all but the first row for each column-25
' value. For each remaining row it re-sums eight numeric columns over the matching source rows and
' writes the totals back, so each summary row carries group totals rather than the values of the
' single row it was copied from. Finally it shows the key and first total columns, orders the rows
' by that total descending and sets the headings from this form's voucher combo and date pickers.
Partial Public Class ItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

#Region "By Tax Class"

    ''' <summary>
    ''' The summary grid may still hold rows from an earlier click, so it is emptied before anything
    ''' is copied in. Every later step then works only on what this click copies from this form's
    ''' grid.
    ''' </summary>
    Private Sub ByTaxClassSummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByTaxClassSummarizedToolStripMenuItem.Click
        SummariseItemWiseTransactions.Show()
        ' TopMost keeps the summary window above this report while both are open.
        SummariseItemWiseTransactions.TopMost = True
        ' Rows are walked by position below, so any order left by a previous click is dropped first.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        '-------------Check and remove if any row is there
        If SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount <> "0" Then
            ' x is RowCount + 1 and y starts at 1 with the test y < x, so the loop makes RowCount
            ' passes. With 4 rows, x = 5 and y takes 1, 2, 3 and 4.
            Dim x, y As Integer

            '------------SettingValue x, because it is counting from Zero like(0,1,2,3...). So, to make it same like actual number of rows in Datagridview(1,2,3,4...) x+1
            x = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            ' Removal works through the binding source rather than the grid, so rows leave the
            ' underlying list and not just the display.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst() ' Go to first row
            y = 1
            Do While y < Val(x)
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent() 'To remove current row
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
                y = y + 1
            Loop
        End If
        ' i indexes this form's grid, which is the source for every copied row and every total
        ' below.
        Dim i As Integer
        i = 0
        ' One summary row is added per source row, so duplicates of the grouping key are present
        ' until the pass further down removes them.
        Do While i <= TransactionsTBLDataGridView.RowCount - 1
            ' AddNew appends a blank item to the summary list, and SelectNewRow is given the grid
            ' and that item. The copies below write into CurrentRow, so they depend on the new row
            ' being current by this point.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Cells are matched by index from 0 to 55, so both grids need at least 56 columns in
            ' the same order. The grouping column 25 and every summed column fall in this range.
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
            i = i + 1
        Loop

        Dim j As Integer
        ' Walking from the last row means a removal only shifts rows that were already visited.
        ' Rows at indexes below j, still to be checked, keep their positions.
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        ' EndEdit commits the row still open from the last AddNew, so it is part of the list
        ' before any comparison. ResetBindings(False) refreshes the grid from the list values
        ' without changing its columns.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        j = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1
        Do While j >= 0
            Dim c As Integer
            ' Only rows before j are compared, so the earliest row for each column-25 value
            ' survives. Example with keys A, B, A at indexes 0 to 2: j = 2 matches c = 0 and is
            ' removed, while j = 1 and j = 0 find no earlier match, leaving A and B.
            c = j - 1
            Do While c >= 0
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(j).Cells(25).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(c).Cells(25).Value Then
                    ' RemoveAt takes a list index while j is a grid row index. The two agree only
                    ' because the sort was dropped at the top and the grid has not been re-sorted
                    ' since.
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(j)
                    ' After the removal, Rows(j) no longer refers to the row just tested, so
                    ' comparing stops and the outer loop moves on to j - 1.
                    Exit Do
                End If
                c = c - 1
            Loop
            j = j - 1
        Loop
        ' b uses the same RowCount + 1 pattern as x above, so the loop makes one pass for each
        ' de-duplicated summary row.
        Dim a, b As Integer
        '------------SettingValue b, because it is counting from Zero like(0,1,2,3...). So, to make it same like actual number of rows in Datagridview(1,2,3,4...) b+1
        b = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        ' CurrentRow follows the binding source position, so MoveFirst here and MoveNext at the
        ' end of each pass step through the summary rows in list order.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst() ' Go to first row
        a = 1
        Do While a < Val(b)
            ' Each total starts at 0. For every source row whose column 25 equals the current
            ' summary row's column 25, it gains that row's value in the column being totalled, and
            ' the result replaces the single-row value copied earlier. With source column-27
            ' values 10 for A, 5 for B and 20 for A, row A gets 30 and row B gets 5.
            Dim total, total1, total2, total3, total4, total5, total6 As String
            total = 0
            ' The scan runs over this form's full source grid, not the summary grid, because the
            ' summary now holds only one row per key. i is reused here from the copy loop.
            For i = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(i).Cells(25).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value Then
                    total = total + TransactionsTBLDataGridView.Rows(i).Cells(27).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = total
            ' The following blocks repeat the same scan for columns 42, 43, 44, 45, 46, 53 and 54.
            ' Each block makes a full pass over the source grid, so the work is summary rows times
            ' source rows times eight.
            total1 = 0
            For i = 0 To (TransactionsTBLDataGridView.RowCount - 1)
                If (TransactionsTBLDataGridView.Rows(i).Cells(25).Value) = (SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value) Then
                    total1 = total1 + TransactionsTBLDataGridView.Rows(i).Cells(42).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = total1
            total2 = 0
            For i = 0 To (TransactionsTBLDataGridView.RowCount - 1)
                If (TransactionsTBLDataGridView.Rows(i).Cells(25).Value) = (SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value) Then
                    total2 = total2 + TransactionsTBLDataGridView.Rows(i).Cells(43).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = total2
            total3 = 0
            For i = 0 To (TransactionsTBLDataGridView.RowCount - 1)
                If (TransactionsTBLDataGridView.Rows(i).Cells(25).Value) = (SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value) Then
                    total3 = total3 + TransactionsTBLDataGridView.Rows(i).Cells(44).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = total3
            total4 = 0
            For i = 0 To (TransactionsTBLDataGridView.RowCount - 1)
                If (TransactionsTBLDataGridView.Rows(i).Cells(25).Value) = (SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value) Then
                    total4 = total4 + TransactionsTBLDataGridView.Rows(i).Cells(45).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = total4
            total5 = 0
            For i = 0 To (TransactionsTBLDataGridView.RowCount - 1)
                If (TransactionsTBLDataGridView.Rows(i).Cells(25).Value) = (SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value) Then
                    total5 = total5 + TransactionsTBLDataGridView.Rows(i).Cells(46).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = total5
            total6 = 0
            For i = 0 To (TransactionsTBLDataGridView.RowCount - 1)
                If (TransactionsTBLDataGridView.Rows(i).Cells(25).Value) = (SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value) Then
                    total6 = total6 + TransactionsTBLDataGridView.Rows(i).Cells(53).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = total6
            ' Column 54 is the last total. Together with column 27 and the six above it, these
            ' eight columns are the only ones whose summary values differ from the first row
            ' copied for the key.
            Dim total7 As String
            total7 = 0
            For i = 0 To (TransactionsTBLDataGridView.RowCount - 1)
                If (TransactionsTBLDataGridView.Rows(i).Cells(25).Value) = (SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value) Then
                    total7 = total7 + TransactionsTBLDataGridView.Rows(i).Cells(54).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = total7
            a = a + 1
            ' The pass count comes from b, not from reaching the end of the list, so the loop
            ' stops after the last summary row.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
        Loop
        ' The grouping column takes up the spare width and is made visible. Other columns keep
        ' whatever visibility the summary form already gives them.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(25).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(25).Visible = True

        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True
        ' Sorting comes only after every total is written, because the totals loop walks rows by
        ' position. Descending order on column 27 puts the largest group total first, and the next
        ' click drops this sort before touching any rows.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), System.ComponentModel.ListSortDirection.Descending)
        ' The heading takes the voucher name from this form's combo box, so it describes the rows
        ' currently loaded here.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " & VoucherCmb.Text & " Tax Class Wise"
        ' The date range is the displayed text of this form's two pickers, and it is not read back
        ' from the summarized rows.
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text & " To " & DateTimePicker2.Text
    End Sub
#End Region

End Class
