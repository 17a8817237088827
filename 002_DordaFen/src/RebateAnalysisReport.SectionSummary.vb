' Builds a summary in the SummariseItemWiseTransactions window from the rows this report lists,
' with one row per distinct column 21 value and chosen amount columns summed for each value. This
' form's own TransactionsTBLDataGridView is read only. All writes go through the other form's
' binding source, and its position decides which grid row CurrentRow points to. The steps must run
' in a fixed order: clear the summary, copy all rows, commit and rebind, drop repeat sections,
' total the amounts, then sort and set titles. SelectNewRow ties each AddNew item to the grid's
' current row.
Namespace Global.DordaFen
Partial Public Class RebateAnalysisReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the section summary in the SummariseItemWiseTransactions window. It clears earlier
    ''' rows, copies every listed transaction, keeps one row per column 21 value, totals the amount
    ''' columns per section, then sorts and titles the report.
    ''' </summary>
    Private Sub BySectionSummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BySectionSummarizedToolStripMenuItem.Click


        ' The window is shown before it is filled, and TopMost keeps it above this report while
        ' the rows are built.
        SummariseItemWiseTransactions.Show()
        SummariseItemWiseTransactions.TopMost = True


        Dim TRID As Integer
        Dim TRID0 As Integer
        Dim i, j As Integer


        ' When the summary grid is already empty, the removal loop is skipped.
        If SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount = "0" Then
        Else
            Dim arn As Integer
            ' RowCount plus one lets a counter that starts at 1 make one pass per row counted on
            ' entry. For example, 3 rows give TRID0 = 4 and passes with arn = 1, 2 and 3.
            TRID0 = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            ' Removal starts from the first item so the pass count set from TRID0 runs over the
            ' list from its start.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            arn = 1
            ' Val turns TRID0 into a number for the comparison. The pass count is fixed on entry,
            ' so rows removed during the loop do not change how many passes run.
            Do While arn < Val(TRID0)
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
                arn = arn + 1
            Loop
        End If


        Dim coun As Integer = 0
        ' Val1 and the sumamt totals are declared as Strings. Each + with a numeric cell converts
        ' the running text to a number and stores the result back as text.
        Dim Val1 As String
        ' coun is the source row index here and in every totalling scan below.
        For coun = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1

            ' AddNew makes the new row current, so the copy below writes through CurrentRow. Cells
            ' are copied by index 0 to 55, so both grids need the same column order and at least
            ' 56 columns.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())

            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(coun).Cells(0).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(coun).Cells(1).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(coun).Cells(2).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(coun).Cells(3).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(coun).Cells(4).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(coun).Cells(5).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(coun).Cells(6).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(coun).Cells(7).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(coun).Cells(8).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(coun).Cells(9).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(coun).Cells(10).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(coun).Cells(11).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(coun).Cells(12).Value


            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(coun).Cells(13).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(coun).Cells(14).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(coun).Cells(15).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(coun).Cells(16).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(coun).Cells(17).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(coun).Cells(18).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(coun).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(coun).Cells(20).Value
            ' Column 21, copied here, is the key used both to drop repeat rows and to match source
            ' rows when totalling.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(coun).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(coun).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(coun).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(coun).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(coun).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(coun).Cells(26).Value
            ' Column 27 is the first of the totalled columns. Its copied value is replaced later
            ' by the section total.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(coun).Cells(27).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(coun).Cells(28).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(coun).Cells(29).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(coun).Cells(30).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(coun).Cells(31).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(coun).Cells(32).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(coun).Cells(33).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(coun).Cells(34).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(coun).Cells(35).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(coun).Cells(36).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(coun).Cells(37).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(coun).Cells(38).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(coun).Cells(39).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(coun).Cells(40).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(coun).Cells(41).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(coun).Cells(42).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(coun).Cells(43).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(coun).Cells(44).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(coun).Cells(45).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(coun).Cells(46).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(coun).Cells(47).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(coun).Cells(48).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(coun).Cells(49).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(coun).Cells(50).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(coun).Cells(51).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(coun).Cells(52).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(coun).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(coun).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(coun).Cells(55).Value

        Next

        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        ' ResetBindings(False) signals that values changed but the schema did not, so the grid
        ' re-reads its rows from the list before they are compared.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        ' The walk goes from the last row upward, and a row is dropped when any earlier row has
        ' the same column 21 value. This keeps the first row of each section. For example,
        ' sections X, Y, X, Z become X, Y, Z.
        For I = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            For j = I - 1 To 0 Step -1
                If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(I).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(j).Cells(21).Value Then
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(I)
                    Exit For
                End If
            Next
        Next

        ' arn1 counts totalling passes, one per remaining summary row.
        Dim arn1 As Integer
        Dim sumamt, sumamt1, sumamt2, sumamt3, sumamt4, sumamt6, sumamt7 As String
        ' As with TRID0, the extra one lets a counter starting at 1 run once per remaining row.
        ' For example, 2 sections give TRID = 3 and passes with arn1 = 1 and 2.
        TRID = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
        ' Clearing a sort left by an earlier run of this summary makes positions follow list order
        ' while the loop moves through them.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
        ' The first pass must total the first summary row, because each pass works on whatever row
        ' is current.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
        arn1 = 1
        ' For each summary row, every listed row with the same column 21 value is added into
        ' columns 27, 42 to 46, 53 and 54. All other columns keep the values copied from the first
        ' row of that section. For example, a section with column 27 values 100 and 50 ends with
        ' 150.
        Do While arn1 < Val(TRID)
            ' Val1 starts as the text "0", so a section with no numeric cells ends with a total of
            ' 0.
            Val1 = 0
            ' Totals are always taken from the full listed grid, not from the summary rows, so the
            ' removed repeats still count toward their section.
            For coun = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                ' Every source row is compared for every summary row and each of the seven totals.
                ' For example, 4 sections and 200 listed rows give 4 × 200 × 7 = 5,600
                ' comparisons.
                If TransactionsTBLDataGridView.Rows(coun).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then
                    Val1 = Val1 + TransactionsTBLDataGridView.Rows(coun).Cells(27).Value
                End If
            Next
            ' The surviving row's own column 27 value is replaced by the section total.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = Val1


            ' This is the same per-section sum, for column 42.
            sumamt = 0
            For coun = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                If TransactionsTBLDataGridView.Rows(coun).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then
                    sumamt = sumamt + TransactionsTBLDataGridView.Rows(coun).Cells(42).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = sumamt

            ' This is the same per-section sum, for column 43.
            sumamt1 = 0
            For coun = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                If TransactionsTBLDataGridView.Rows(coun).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then
                    sumamt1 = sumamt1 + TransactionsTBLDataGridView.Rows(coun).Cells(43).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = sumamt1
            ' This is the same per-section sum, for column 44.
            sumamt2 = 0
            For coun = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                If TransactionsTBLDataGridView.Rows(coun).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then
                    sumamt2 = sumamt2 + TransactionsTBLDataGridView.Rows(coun).Cells(44).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = sumamt2
            ' This is the same per-section sum, for column 45.
            sumamt3 = 0
            For coun = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                If TransactionsTBLDataGridView.Rows(coun).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then
                    sumamt3 = sumamt3 + TransactionsTBLDataGridView.Rows(coun).Cells(45).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = sumamt3
            ' This is the same per-section sum, for column 46.
            sumamt4 = 0
            For coun = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                If TransactionsTBLDataGridView.Rows(coun).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then
                    sumamt4 = sumamt4 + TransactionsTBLDataGridView.Rows(coun).Cells(46).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = sumamt4

            ' Columns 47 to 52 are not totalled, so they keep the values of the section's first
            ' row. This sum is for column 53.
            sumamt6 = 0
            For coun = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                If TransactionsTBLDataGridView.Rows(coun).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then
                    sumamt6 = sumamt6 + TransactionsTBLDataGridView.Rows(coun).Cells(53).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = sumamt6
            ' This is the same per-section sum, for column 54. Column 55 is not totalled either.
            sumamt7 = 0
            For coun = 0 To TransactionsTBLDataGridView.RowCount - 1 Step 1
                If TransactionsTBLDataGridView.Rows(coun).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then
                    sumamt7 = sumamt7 + TransactionsTBLDataGridView.Rows(coun).Cells(54).Value
                End If
            Next
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = sumamt7

            ' The loop reads and writes through CurrentRow, so it depends on the grid's current
            ' row following the binding source position as it moves.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            ' The counter and MoveNext advance together, so pass n works on summary row n.
            arn1 = arn1 + 1
        Loop

        ' Columns 21 and 27 are made visible so each section appears beside its main total. The
        ' section column takes the remaining width.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(21).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(21).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True
        ' The sort runs only after all totals are written, because the totalling loop walks rows
        ' by position and a sort would reorder them mid-walk.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), System.ComponentModel.ListSortDirection.Descending)
        ' The titles use the combo and date picker Text as displayed, so they follow the pickers'
        ' current format.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " & VoucherCmb.Text & " Section Wise"
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text & " To " & DateTimePicker2.Text

    End Sub
End Class
End Namespace
