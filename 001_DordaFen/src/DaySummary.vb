' Builds per-item and per-category totals on a day summary form from the rows currently shown in
' the transactions grid, looks up the logged-in user's day-closing permission, and saves bound
' edits. Each summarizer runs the same pass: it empties its own binding source, copies one row per
' transaction, drops rows whose key repeats an earlier row, sums four amount columns per key
' across all transactions, then sorts. Both summarizers read only TransactionsTBLDataGridView and
' write only their own grid. They depend on the binding source's position and the grid's
' CurrentRow staying in step, because every write goes through CurrentRow after a MoveFirst or
' MoveNext.
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient

Partial Public Class DaySummary
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses in this class can bind to their events.
    ''' </summary>
    Friend WithEvents TSalesRtn As DataGridViewTextBoxColumn
    Friend WithEvents TPurchase As DataGridViewTextBoxColumn
    Friend WithEvents TPurchaseTrn As DataGridViewTextBoxColumn
    Friend WithEvents TCashinHand As DataGridViewTextBoxColumn
    Friend WithEvents TCounted As DataGridViewTextBoxColumn
    Friend WithEvents TVariation As DataGridViewTextBoxColumn
    Friend WithEvents ShowReportWhithouCloseChk As CheckBox
    Friend WithEvents SupervisoryTxt As TextBox

    ''' <summary>
    ''' Reads the connection string from another form's text box and the user name from the main MDI
    ''' form's label. It then fetches that user's PView flag for the "Day Closing" voucher and shows
    ''' it in SupervisoryTxt.
    ''' </summary>
    Private Function CheckDayClosingPermission() As Boolean
        Dim constring As String
        constring = Form1.DTConText.Text

        Using conn As New SqlConnection(constring)
            Dim query As String = "
            SELECT PView
            FROM UsrPrmiss
            WHERE PerUserName = @Username
              AND PVoucher = @PVoucher
        "

            Using cmd As New SqlCommand(query, conn)
                ' Both values go in as parameters rather than being joined into the SQL text.
                cmd.Parameters.AddWithValue("@Username", MdiMainFrm.UserLBL.Text)
                cmd.Parameters.AddWithValue("@PVoucher", "Day Closing")

                conn.Open()
                ' ExecuteScalar yields only the first column of the first matching row, so just
                ' one permission row per user and voucher is read.
                Dim result As Object = cmd.ExecuteScalar()
                SupervisoryTxt.Text = result
            End Using
        End Using


    End Function
    ''' <summary>
    ''' Rebuilds the item grid so that it holds one row per distinct item key (cell 1), with cells 3
    ''' to 6 holding that key's totals over all transaction rows, largest cell 3 first.
    ''' </summary>
    Private Function SummarizeItems() As String

        If DaySummaryItemDataGridView.RowCount <> "0" Then
            Dim ii As Integer
            Dim iii As Integer
            ' The bound is one more than the starting row count, so the loop runs once per row
            ' counted before any removal. Each pass removes the current row and then steps
            ' forward.
            ii = DaySummaryItemDataGridView.RowCount + 1
            DaySummaryItemBindingSource.MoveFirst()
            iii = 1
            Do While iii < Val(ii)
                DaySummaryItemBindingSource.RemoveCurrent()
                DaySummaryItemBindingSource.MoveNext()
                iii = iii + 1
            Loop
        End If

        Dim i As Integer = 0
        ' Copies cells 0 to 6 of every transaction row, duplicates included, so the item grid
        ' briefly holds one row per transaction.
        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' AddNew's row is made current, so the CurrentRow writes below fill that row.
            SelectNewRow(DaySummaryItemDataGridView, DaySummaryItemBindingSource.AddNew())
            DaySummaryItemDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(i).Cells(0).Value
            DaySummaryItemDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(i).Cells(1).Value
            DaySummaryItemDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(i).Cells(2).Value
            DaySummaryItemDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(i).Cells(3).Value
            DaySummaryItemDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(i).Cells(4).Value
            DaySummaryItemDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(i).Cells(5).Value
            DaySummaryItemDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(i).Cells(6).Value


        Next i
        ' Mono's grid keeps a stray row for each AddNew; it is made to show the source's rows again.
        DaySummaryItemBindingSource.EndEdit()
        DaySummaryItemBindingSource.ResetBindings(False)


        ' Walks from the last row upward and removes a row when any earlier row has the same key,
        ' so only the first row for each key is kept. For keys A, B, A: h=2 matches g=0 and is
        ' removed, and h=1 finds no match, which leaves A, B. Removing at h during a downward walk
        ' leaves the indices of earlier rows unchanged.
        For h = DaySummaryItemDataGridView.Rows.Count - 1 To 0 Step -1
            For g = h - 1 To 0 Step -1
                If DaySummaryItemDataGridView.Rows(h).Cells(1).Value = DaySummaryItemDataGridView.Rows(g).Cells(1).Value Then
                    DaySummaryItemBindingSource.RemoveAt(h)
                    Exit For
                End If
            Next g
        Next h


        Dim ij As Integer
        Dim iij As Integer
        ij = DaySummaryItemDataGridView.RowCount + 1
        DaySummaryItemBindingSource.MoveFirst()
        iij = 1
        ' After deduplication, this visits each summary row once through the binding source's
        ' position. CurrentRow follows that position.
        Do While iij < Val(ij)

            ' Every total restarts at zero for each summary row. It scans all transaction rows
            ' whose cell 1 equals this row's key, so two transactions for item X with cell 3
            ' values 2 and 3 give X a cell 3 of 5.
            Dim theCnt As String = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(j).Cells(1).Value = DaySummaryItemDataGridView.CurrentRow.Cells(1).Value Then

                    theCnt += TransactionsTBLDataGridView.Rows(j).Cells(3).Value

                End If

            Next j
            DaySummaryItemDataGridView.CurrentRow.Cells(3).Value = theCnt

            Dim theCntBuy As String = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(j).Cells(1).Value = DaySummaryItemDataGridView.CurrentRow.Cells(1).Value Then

                    theCntBuy += TransactionsTBLDataGridView.Rows(j).Cells(4).Value

                End If

            Next j
            DaySummaryItemDataGridView.CurrentRow.Cells(4).Value = theCntBuy

            Dim theCntChg As String = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(j).Cells(1).Value = DaySummaryItemDataGridView.CurrentRow.Cells(1).Value Then

                    theCntChg += TransactionsTBLDataGridView.Rows(j).Cells(5).Value

                End If

            Next j
            DaySummaryItemDataGridView.CurrentRow.Cells(5).Value = theCntChg

            Dim theCntVatAmt As String = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(j).Cells(1).Value = DaySummaryItemDataGridView.CurrentRow.Cells(1).Value Then

                    theCntVatAmt += TransactionsTBLDataGridView.Rows(j).Cells(6).Value

                End If

            Next j
            DaySummaryItemDataGridView.CurrentRow.Cells(6).Value = theCntVatAmt

            DaySummaryItemBindingSource.MoveNext()
            iij = iij + 1

        Loop

        ' Sorts by the summed cell 3 total, largest first.
        DaySummaryItemDataGridView.Sort(DaySummaryItemDataGridView.Columns(3), ListSortDirection.Descending)

    End Function
    ''' <summary>
    ''' Does the same rebuild as SummarizeItems but keys on transaction cell 7 instead of cell 1. It
    ''' places the key in cell 0 and the totals of transaction cells 3 to 6 in category cells 1 to
    ''' 4.
    ''' </summary>
    Private Function SummarizeCategory() As String

        If DaySummaryCategoryDataGridView.RowCount <> "0" Then
            Dim iq As Integer
            Dim iiq As Integer
            ' As in the item pass, the loop runs once per row counted at the start, removing the
            ' current row and then moving next.
            iq = DaySummaryCategoryDataGridView.RowCount + 1
            DaySummaryCategoryBindingSource.MoveFirst()
            iiq = 1
            Do While iiq < Val(iq)
                DaySummaryCategoryBindingSource.RemoveCurrent()
                DaySummaryCategoryBindingSource.MoveNext()
                iiq = iiq + 1
            Loop
        End If

        Dim a As Integer = 0
        For a = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' The column mapping shifts: transaction cell 7 becomes category cell 0, and
            ' transaction cells 3 to 6 become category cells 1 to 4.
            SelectNewRow(DaySummaryCategoryDataGridView, DaySummaryCategoryBindingSource.AddNew())
            DaySummaryCategoryDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(a).Cells(7).Value
            DaySummaryCategoryDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(a).Cells(3).Value
            DaySummaryCategoryDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(a).Cells(4).Value
            DaySummaryCategoryDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(a).Cells(5).Value
            DaySummaryCategoryDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(a).Cells(6).Value

        Next a
        DaySummaryCategoryBindingSource.EndEdit()
        DaySummaryCategoryBindingSource.ResetBindings(False)

        ' Keeps the first row for each category key in cell 0 and removes later repeats. The walk
        ' runs bottom-up so that earlier indices stay valid after RemoveAt.
        For h = DaySummaryCategoryDataGridView.Rows.Count - 1 To 0 Step -1
            For g = h - 1 To 0 Step -1
                If DaySummaryCategoryDataGridView.Rows(h).Cells(0).Value = DaySummaryCategoryDataGridView.Rows(g).Cells(0).Value Then
                    DaySummaryCategoryBindingSource.RemoveAt(h)
                    Exit For
                End If
            Next g
        Next h

        Dim iw As Integer
        Dim iiw As Integer
        iw = DaySummaryCategoryDataGridView.RowCount + 1
        DaySummaryCategoryBindingSource.MoveFirst()
        iiw = 1
        ' Category totals use the same matching rule as items, comparing transaction cell 7
        ' against this row's cell 0 for each of the four sums.
        Do While iiw < Val(iw)
            Dim theCnt As String = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(j).Cells(7).Value = DaySummaryCategoryDataGridView.CurrentRow.Cells(0).Value Then

                    theCnt += TransactionsTBLDataGridView.Rows(j).Cells(3).Value

                End If

            Next j
            DaySummaryCategoryDataGridView.CurrentRow.Cells(1).Value = theCnt

            Dim theCntBuy As String = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(j).Cells(7).Value = DaySummaryCategoryDataGridView.CurrentRow.Cells(0).Value Then

                    theCntBuy += TransactionsTBLDataGridView.Rows(j).Cells(4).Value

                End If

            Next j
            DaySummaryCategoryDataGridView.CurrentRow.Cells(2).Value = theCntBuy

            Dim theCntChg As String = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(j).Cells(7).Value = DaySummaryCategoryDataGridView.CurrentRow.Cells(0).Value Then

                    theCntChg += TransactionsTBLDataGridView.Rows(j).Cells(5).Value

                End If

            Next j
            DaySummaryCategoryDataGridView.CurrentRow.Cells(3).Value = theCntChg

            Dim theCntVatAmt As String = 0

            For j = 0 To TransactionsTBLDataGridView.RowCount - 1

                If TransactionsTBLDataGridView.Rows(j).Cells(7).Value = DaySummaryCategoryDataGridView.CurrentRow.Cells(0).Value Then

                    theCntVatAmt += TransactionsTBLDataGridView.Rows(j).Cells(6).Value

                End If

            Next j
            DaySummaryCategoryDataGridView.CurrentRow.Cells(4).Value = theCntVatAmt

            DaySummaryCategoryBindingSource.MoveNext()
            iiw = iiw + 1

        Loop

        ' In this grid, column 1 holds the summed quantity, so the categories with the most units
        ' come first.
        DaySummaryCategoryDataGridView.Sort(DaySummaryCategoryDataGridView.Columns(1), ListSortDirection.Descending)

    End Function
    ''' <summary>
    ''' Validate commits any edit still pending in the focused control. EndEdit then pushes the
    ''' current row into the dataset, and only after both can UpdateAll see the change. Reversing
    ''' this order can leave the last edit unsaved.
    ''' </summary>
    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TransactionSingleTBLBindingSource.EndEdit()
        ' UpdateAll writes every changed table in DordaFenDBDataSet, not only the transactions
        ' table.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

End Class
