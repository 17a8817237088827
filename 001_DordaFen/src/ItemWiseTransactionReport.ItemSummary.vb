' Builds a per-item summary of the transactions in this form's grid and shows it in the
' SummariseItemWiseTransactions form. The menu handler first empties the summary's binding source.
' It then copies the first 56 cells of every source row into it and drops each later row whose
' column 14 value repeats an earlier one, so one row per column 14 value remains. Each remaining
' row then has columns 27, 42 to 46, 53 and 54 replaced by sums over all source rows sharing its
' column 14 value. Only after those totals are written, which depends on binding positions
' following row order, is the summary sorted by column 27 and given its headings.
Imports System.Drawing.Imaging
Imports System.Data.SqlClient
Imports System.Drawing.Bitmap
Imports System.Data.Common
Partial Public Class ItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The summary is rebuilt from scratch on every click, so rows left from an earlier click are
    ''' cleared before any copying starts.
    ''' </summary>
    Private Sub ByItemSummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByItemSummarizedToolStripMenuItem.Click
        SummariseItemWiseTransactions.Show()
        ' TopMost keeps the summary window in front of other windows while its rows are cleared,
        ' copied, merged and totalled below.
        SummariseItemWiseTransactions.TopMost = True
        '-------------------------------------------------------------
        'Below deletes all the rows in THE SummariseITEMWISETRANSACTIONS SUBFORM
        '-------------------------------------------------------------
        If SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount = "0" Then
            'Do nothing
        Else
            Dim RecordCount1, FieldCount1 As Integer
            ' RecordCount1 is the row count plus one, so the loop from 1 to RecordCount1 - 1 runs
            ' once per grid row; for example 4 rows give RecordCount1 = 5 and four passes.
            RecordCount1 = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            ' Starting from the first item, each pass removes the item at the current position and
            ' then advances the position by one.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            For FieldCount1 = 1 To Val(RecordCount1) - 1
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            Next
        End If

        ' mi indexes rows of this form's own grid, which is the source of every value copied here
        ' and of every sum computed further down.
        Dim mi As Integer = 0
        '-------------------------------------------------------------------
        'Below copies relvant /quering data to the subform
        '--------------------------------------------------------------------
        For mi = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' AddNew appends a blank item to the summary binding source and returns it, and
            ' SelectNewRow is given that item with the summary grid. The cell writes that follow
            ' all address CurrentRow, so they depend on the new item being the grid's current row
            ' at this point.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Cells 0 to 55 are copied index for index, so both grids need at least 56 columns in
            ' the same order. Column 14 is the key later used for merging, and columns 27, 42 to
            ' 46, 53 and 54 are later overwritten with totals.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(mi).Cells(0).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(mi).Cells(1).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(mi).Cells(2).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(mi).Cells(3).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(mi).Cells(4).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(mi).Cells(5).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(mi).Cells(6).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(mi).Cells(7).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(mi).Cells(8).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(mi).Cells(9).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(mi).Cells(10).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(mi).Cells(11).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(mi).Cells(12).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(mi).Cells(13).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(mi).Cells(14).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(mi).Cells(15).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(mi).Cells(16).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(mi).Cells(17).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(mi).Cells(18).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(mi).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(mi).Cells(20).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(mi).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(mi).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(mi).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(mi).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(mi).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(mi).Cells(26).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(mi).Cells(27).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(mi).Cells(28).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(mi).Cells(29).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(mi).Cells(30).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(mi).Cells(31).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(mi).Cells(32).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(mi).Cells(33).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(mi).Cells(34).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(mi).Cells(35).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(mi).Cells(36).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(mi).Cells(37).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(mi).Cells(38).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(mi).Cells(39).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(mi).Cells(40).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(mi).Cells(41).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(mi).Cells(42).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(mi).Cells(43).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(mi).Cells(44).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(mi).Cells(45).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(mi).Cells(46).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(mi).Cells(47).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(mi).Cells(48).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(mi).Cells(49).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(mi).Cells(50).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(mi).Cells(51).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(mi).Cells(52).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(mi).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(mi).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(mi).Cells(55).Value
        Next
        'FOR LOOP ABOVE COPIES THE BODY ROWS
        '-----------------------------------------------------------
        'Below removes the duplicate rows of the subform
        '-------------------------------------------------------------------
        Dim irowe As Int32
        ' For proceeding from the last row to the first row
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        ' EndEdit commits the last item added by the copy loop before the grid is made to re-read
        ' the list. The duplicate scan then sees the same rows and cell values that the binding
        ' source holds.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        ' The scan runs from the bottom, so removing row irowe only shifts rows below it, which
        ' have already been handled, and the rows still to visit keep their indexes. With column
        ' 14 values A, B, A, A, row 3 matches row 2 and is removed, then row 2 matches row 0 and
        ' is removed, and row 1 finds no match. That leaves A, B, so the first row for each value
        ' survives.
        For irowe = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            ' compare it with each row above it
            For irowf = irowe - 1 To 0 Step -1
                ' check the value
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(irowe).Cells(14).Value =
                                 SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(irowf).Cells(14).Value Then
                    ' RemoveAt treats the grid row index irowe as a binding source position, so
                    ' grid order and list order must line up for the intended item to be the one
                    ' removed.
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(irowe)
                    ' Once row irowe is gone it must not be compared again, so the inner scan
                    ' stops at the first match and the outer loop moves on to the row above.
                    Exit For ' escape by the break

                End If
            Next
        Next


        '-------------------------------------------------------------------------------
        '                    BELOW COMPUTES THE TOTALS
        '---------------------------------------------------------------------------------------------
        'START OF COMPUTATION OF FIELD TOTALS
        'Below code adds up the values of each item into its summary row
        Dim dsrows As Integer
        ' dsrows is the merged row count plus one, giving one pass per remaining summary row, in
        ' the same pattern as RecordCount1 above.
        dsrows = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        ' Totals are written row by row through the binding position, so the walk must start at
        ' the first summary row.
        ' Any earlier sort is cleared so the rows keep their places while totals are written.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
        For FieldCount = 1 To Val(dsrows) - 1
            ' The running totals are declared As String and start from 0, and each addition is
            ' late bound against the cell's Object value. The stored result therefore follows the
            ' runtime types of the source cells.
            Dim amounts1, amounts11 As String
            amounts1 = 0
            Dim ii As Integer = 0
            ' Every source row is scanned for each summary row, so each of the eight summed
            ' columns costs summary rows times source rows comparisons.
            For ii = 0 To TransactionsTBLDataGridView.RowCount - 1
                ' Matching uses the column 14 value of the summary's current row, the same key the
                ' duplicate scan kept one row for.
                If TransactionsTBLDataGridView.Rows(ii).Cells(14).Value =
                                    SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    ' With source column 14 values X, X, Y and numeric column 27 values 5, 7, 3,
                    ' the X summary row gets 12 and the Y row gets 3.
                    amounts1 = amounts1 + TransactionsTBLDataGridView.Rows(ii).Cells(27).Value
                End If
            Next
            ' The summary cell is overwritten, not added to, and the sum reads only the source
            ' grid. The value copied into this row earlier is therefore counted once, through its
            ' own source row.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = amounts1
            '--------------------------------------------------------------------------------------------------
            Dim amounts11a As String
            ' The same match-and-sum is repeated for column 42. Each block resets its own total to
            ' 0, so a sum from one column never carries into the next.
            amounts11a = 0
            Dim ii1 As Integer = 0
            For ii1 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ii1).Cells(14).Value =
                                    SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    amounts11a = amounts11a + TransactionsTBLDataGridView.Rows(ii1).Cells(42).Value
                End If
            Next
            ' Column 42 is written back to the same summary row before the next block, because
            ' CurrentRow does not move until the end of the pass.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = amounts11a

            '--------------------------------
            Dim amounts11b As String
            ' Column 43 follows the same pattern, keyed on column 14 of the current summary row.
            amounts11b = 0
            Dim ii2 As Integer = 0
            For ii2 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ii2).Cells(14).Value =
                                    SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    amounts11b = amounts11b + TransactionsTBLDataGridView.Rows(ii2).Cells(43).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = amounts11b

            '-----------------------------------------------------------------
            Dim amounts11c As String
            ' Column 44 follows the same pattern, keyed on column 14 of the current summary row.
            amounts11c = 0
            Dim ii3 As Integer = 0
            For ii3 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ii3).Cells(14).Value =
                                    SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    amounts11c = amounts11c + TransactionsTBLDataGridView.Rows(ii3).Cells(44).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = amounts11c
            '-----------------------------------------------------------------------------------------------
            Dim amounts11d As String
            ' Column 45 follows the same pattern, keyed on column 14 of the current summary row.
            amounts11d = 0
            Dim ii4 As Integer = 0
            For ii4 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ii4).Cells(14).Value =
                                    SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    amounts11d = amounts11d + TransactionsTBLDataGridView.Rows(ii4).Cells(45).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = amounts11d
            '----------------------------------------------------------------------------------------------
            Dim amounts11e As String
            ' Column 46 is the last of the consecutive block; columns 47 to 52 keep the values
            ' copied from the first matching source row.
            amounts11e = 0
            Dim ii5 As Integer = 0
            For ii5 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ii5).Cells(14).Value =
                                    SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    amounts11e = amounts11e + TransactionsTBLDataGridView.Rows(ii5).Cells(46).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = amounts11e
            '----------------------
            Dim amounts11o As String
            ' Column 53 is totalled the same way, again reading only the source grid.
            amounts11o = 0
            Dim ii12 As Integer = 0
            For ii12 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ii12).Cells(14).Value =
                                    SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    amounts11o = amounts11o + TransactionsTBLDataGridView.Rows(ii12).Cells(53).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = amounts11o
            '----------------------
            Dim amounts11p As String
            ' Column 54 is the last summed column; column 55 keeps the value copied from the first
            ' matching source row.
            amounts11p = 0
            Dim ii13 As Integer = 0
            For ii13 = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(ii13).Cells(14).Value =
                                    SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value Then
                    amounts11p = amounts11p + TransactionsTBLDataGridView.Rows(ii13).Cells(54).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = amounts11p
            ' MoveNext advances the binding position, which moves CurrentRow to the next summary
            ' row for the following pass. Without it, every pass would rewrite the first summary
            ' row.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
        Next

        ' Column 12 takes up the spare grid width, and columns 12, 14, 15 and 27 are made visible.
        ' Other columns keep whatever visibility the summary form already gives them.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(12).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(12).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(14).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(15).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True
        ' The descending sort on column 27 puts the largest total first. It is applied only after
        ' the totals walk, which needed rows to keep their unsorted positions.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), System.ComponentModel.ListSortDirection.Descending)

        'PUTS THE RIGHT HEADLINES IN THE SUBFORM
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " & VoucherCmb.Text & " Item Wise"
        ' The subtitle uses the date pickers' displayed text as it stands, so it follows whatever
        ' format the pickers are set to show.
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text & " To " & DateTimePicker2.Text
    End Sub


End Class
