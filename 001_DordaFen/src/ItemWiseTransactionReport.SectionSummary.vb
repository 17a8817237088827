' Builds a section-wise summary of the transactions listed in this form's grid and shows it in the
' SummariseItemWiseTransactions form. A single menu handler does the whole job in a fixed order:
' it shows the summary form, removes its existing bound rows, copies every source row across,
' keeps one row per column-21 value, and then replaces eight amount columns on each kept row with
' totals over the matching source rows. Every one of these steps addresses rows by position
' through the summary form's binding source, so sorting is left until the very end. The headings
' are then filled from the voucher combo box and the two date pickers.
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.ApplicationServices

Partial Public Class ItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the summary form directly from the rows currently in this form's
    ''' TransactionsTBLDataGridView, so it reflects whatever that grid holds when the menu item is
    ''' clicked. The source grid is only read and is never changed.
    ''' </summary>
    Private Sub BySectionSummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BySectionSummarizedToolStripMenuItem.Click
        ' Works on the form's default instance, so the rows and sort left by an earlier click are
        ' still on it when this click starts.
        SummariseItemWiseTransactions.Show()


        ' TopMost keeps the summary window in front of this form while it is refilled and
        ' afterwards.
        SummariseItemWiseTransactions.TopMost = True
        ' Rows are walked by position below, so any order left by a previous click is dropped first.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()


        ' The removal pass is skipped when the summary grid has no rows, so the binding source is
        ' never asked to remove from an empty list.
        If SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount <> "0" Then
            ' The count is taken once, before any removal, so the loop bound does not follow the
            ' shrinking grid. For 4 rows, trowcount is 5 and the loop runs 1 To 4, four passes in
            ' all.
            Dim trowcount = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            Dim i2 As Integer
            For i2 = 1 To Val(trowcount) - 1
                ' Each pass removes whatever row sits at the binding source's current position and
                ' then advances the position by one.
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            Next
        End If


        Dim i4 As Integer
        i4 = 0

        ' One summary row is created for each row in the source grid, in the source grid's current
        ' display order.
        For i4 = 0 To TransactionsTBLDataGridView.RowCount - 1

            ' AddNew creates the list item, and the new item is passed to SelectNewRow. The cell
            ' writes that follow go through CurrentRow, so they land on the new item only if that
            ' row is current at this point.
            SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
            ' Columns 0 to 55 are copied one by one, 56 in all, so both grids must expose at least
            ' that many columns in the same order. Every section's row keeps the first source
            ' row's values for the columns that the totals pass does not overwrite.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(i4).Cells(0).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(i4).Cells(1).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(i4).Cells(2).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(i4).Cells(3).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(i4).Cells(4).Value

            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(i4).Cells(5).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(i4).Cells(6).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(i4).Cells(7).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(i4).Cells(8).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(i4).Cells(9).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(i4).Cells(10).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(i4).Cells(11).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(i4).Cells(12).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(i4).Cells(13).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(i4).Cells(14).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(i4).Cells(15).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(i4).Cells(16).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(i4).Cells(17).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(i4).Cells(18).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(i4).Cells(19).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(i4).Cells(20).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(i4).Cells(21).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(i4).Cells(22).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(i4).Cells(23).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(i4).Cells(24).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(i4).Cells(25).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(i4).Cells(26).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(i4).Cells(27).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(i4).Cells(28).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(i4).Cells(29).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(i4).Cells(30).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(i4).Cells(31).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(i4).Cells(32).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(i4).Cells(33).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(i4).Cells(34).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(i4).Cells(35).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(i4).Cells(36).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(i4).Cells(37).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(i4).Cells(38).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(i4).Cells(39).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(i4).Cells(40).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(i4).Cells(41).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(i4).Cells(42).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(i4).Cells(43).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(i4).Cells(44).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(i4).Cells(45).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(i4).Cells(46).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(i4).Cells(47).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(i4).Cells(48).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(i4).Cells(49).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(i4).Cells(50).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(i4).Cells(51).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(i4).Cells(52).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(i4).Cells(53).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(i4).Cells(54).Value
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(i4).Cells(55).Value


        Next

        ' x is the index of the row being tested. The removal on the binding source assumes that
        ' grid row x and list item x are the same row, which holds while the list is unsorted.
        Dim x As Integer
        ' Walks from the last row upward and drops a row when an earlier row has the same
        ' column-21 value. Only the first row of each section survives, and going backward means a
        ' removal never shifts a row still to be checked. For sections A, B, A, C, B the grid ends
        ' as A, B, C.
        ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
        ' The bound is read once before the loop starts. Walking downward means later removals
        ' only shorten the grid above the index still being visited.
        For x = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
            Dim y As Integer
            For y = x - 1 To 0 Step -1
                ' Under late binding, = compares the two column-21 cell values as objects. Rows
                ' whose section values are equal by that comparison count as duplicates.
                If (SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(x).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(y).Cells(21).Value) Then
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(x)
                    ' Row x has already been removed, so Exit For stops the inner scan from
                    ' reading it again.
                    Exit For
                End If
            Next
        Next

        Dim RowCount As Integer
        ' Taken after de-duplication, so this is the count of distinct sections. With 3 surviving
        ' rows, RowCount is 4 and the loop below runs 1 To 3.
        RowCount = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1

        ' The totals loop moves the binding source's position one row at a time, so CurrentRow
        ' always refers to the summary row whose totals are being built.
        SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()

        Dim i3 As Integer


        For i3 = 1 To Val(RowCount) - 1

            Dim pptotal As String
            ' The running total is held as text. When the cell holds a number, each late-bound +=
            ' converts the text back to a number, adds the two, and stores the sum as text again.
            pptotal = 0


            ' Every pass scans the whole source grid, not the summary grid. The copied value on
            ' the summary row is therefore replaced by the total rather than added to it twice.
            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1

                ' The match is made on column 21, the same column used to drop duplicates, so each
                ' source row is counted under exactly one surviving summary row.
                If TransactionsTBLDataGridView.Rows(i).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then

                    ' For example, if section A has source rows holding 2 and 3 in column 27 and
                    ' section B has one row holding 5, the summary rows end with 5 for A and 5 for
                    ' B.
                    pptotal += TransactionsTBLDataGridView.Rows(i).Cells(27).Value


                End If
            Next


            ' Overwrites the value copied from the section's first source row with the section
            ' total.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = pptotal

            Dim amttotal As String
            amttotal = 0


            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(i).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then

                    ' Columns 42 to 46, 53 and 54 are totalled the same way, one full scan of the
                    ' source grid per column. That makes eight scans per summary row.
                    amttotal += TransactionsTBLDataGridView.Rows(i).Cells(42).Value

                End If
            Next

            ' Written back before the next column is summed. The later scans read only the source
            ' grid, so this write does not affect them.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = amttotal

            Dim totalcash As String
            totalcash = 0


            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(i).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then

                    totalcash += TransactionsTBLDataGridView.Rows(i).Cells(43).Value

                End If
            Next

            ' The cash total is stored on the same current row, as all eight totals are.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = totalcash

            Dim totalcheque As String
            totalcheque = 0


            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(i).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then

                    totalcheque += TransactionsTBLDataGridView.Rows(i).Cells(44).Value

                End If
            Next

            ' The cheque total is stored on the same current row.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = totalcheque


            Dim totalbank As String
            totalbank = 0


            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(i).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then

                    totalbank += TransactionsTBLDataGridView.Rows(i).Cells(45).Value

                End If
            Next

            ' The bank total is stored on the same current row.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = totalbank

            Dim totaltopup As String
            totaltopup = 0


            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(i).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then

                    totaltopup += TransactionsTBLDataGridView.Rows(i).Cells(46).Value

                End If
            Next

            ' The top-up total is stored on the same current row.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = totaltopup


            Dim totaldiscount As String
            totaldiscount = 0


            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(i).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then

                    ' Column 53 is summed from the source rows just as the earlier columns were.
                    totaldiscount += TransactionsTBLDataGridView.Rows(i).Cells(53).Value


                End If
            Next


            ' The discount total is stored on the same current row.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = totaldiscount

            Dim totalcomm As String
            totalcomm = 0


            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(i).Cells(21).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value Then

                    totalcomm += TransactionsTBLDataGridView.Rows(i).Cells(54).Value

                End If
            Next

            ' This is the last of the eight totals written before the position advances.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = totalcomm

            ' Advancing the position changes CurrentRow, which moves the next pass onto the next
            ' section's row.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()

        Next



        ' Column 21 is made visible and fills the remaining width, so the section value is
        ' readable in the summary.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(21).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(21).Visible = True
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True
        ' The sort is applied only after all the positional work is finished. Sorting the bound
        ' grid orders the underlying list, and the RemoveSort call at the top of the next click
        ' drops that order again.
        SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), System.ComponentModel.ListSortDirection.Descending)


        ' The heading uses the voucher combo box's displayed text, so it matches whatever the user
        ' picked there.
        SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Section Wise"
        ' The date range is taken from each picker's displayed text, so it follows the pickers'
        ' own format settings.
        SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text

    End Sub
End Class
