' Builds three per-key summaries from the two transaction grids, TransactionSingleTBLDataGridView
' and DataGridView1, and then merges them into one employee summary grid when SummaryBTN is
' clicked. Each summary is built in four steps: clear its binding source, append one row per
' source row holding a key and an amount, drop rows whose key was already seen, then total the
' amounts per key. The MOP, bank and credit summaries take key/amount from columns 7/4, 8/5 and
' 9/6, with the first grid's total in column 1 and DataGridView1's total in column 2. The row
' walks rely on each BindingSource's position to decide which row CurrentRow refers to, so every
' MoveFirst/MoveNext must stay paired with the cell writes around it.
Partial Public Class ZReportPOS
    Inherits System.Windows.Forms.Form

#Region "Summary Button"
    ''' <summary>
    ''' Each target grid is cleared before it is refilled, and the employee summary is built last
    ''' from the three finished summaries.
    ''' </summary>
    Private Sub SummaryBTN_Click(sender As Object, e As EventArgs) Handles SummaryBTN.Click
        'Clear records in datagridview
        If Not MOPSummaryDataGridView.RowCount = "0" Then
            ' f is one more than the row count and the loop runs to f - 1, so it makes one pass
            ' per row counted before removal starts; with 5 rows, f is 6 and the loop runs five
            ' times.
            Dim f As Integer = MOPSummaryDataGridView.RowCount + 1
            MOPSummaryBindingSource.MoveFirst()
            For y As Integer = 1 To Val(f) - 1
                MOPSummaryBindingSource.RemoveCurrent()
                MOPSummaryBindingSource.MoveNext()

            Next
        End If

        'For Payment Type Summary
        For k As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            'Transfer data to datagridveiw
            SelectNewRow(MOPSummaryDataGridView, MOPSummaryBindingSource.AddNew())
            ' Column 7 of the source row becomes the grouping key and column 4 the amount; this
            ' amount is overwritten later by the recomputed total, so at this point only the key
            ' matters.
            MOPSummaryDataGridView.CurrentRow.Cells(0).Value = TransactionSingleTBLDataGridView.Rows(k).Cells(7).Value
            MOPSummaryDataGridView.CurrentRow.Cells(1).Value = TransactionSingleTBLDataGridView.Rows(k).Cells(4).Value
        Next


        'For Credit Card  Summary
        For i As Integer = 0 To DataGridView1.RowCount - 1
            'Transfer data to datagridveiw
            SelectNewRow(MOPSummaryDataGridView, MOPSummaryBindingSource.AddNew())
            ' DataGridView1 feeds the same key column into the same summary, so a key found in
            ' either grid ends up with one summary row after duplicates are removed.
            MOPSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView1.Rows(i).Cells(7).Value
            MOPSummaryDataGridView.CurrentRow.Cells(1).Value = DataGridView1.Rows(i).Cells(4).Value
        Next

        'remove duplicate rows
        ' Mono's grid keeps a stray row for each AddNew; it is made to show the source's rows again.
        MOPSummaryBindingSource.EndEdit()
        MOPSummaryBindingSource.ResetBindings(False)
        ' Walks from the last row upward and compares each row with every row above it. Working
        ' bottom-up means RemoveAt(b) never shifts the indexes of rows still to be checked. With
        ' keys A, B, A, index 2 is removed and A, B remain, so the first occurrence of each key is
        ' the one kept.
        For b As Integer = MOPSummaryDataGridView.Rows.Count - 1 To 0 Step -1
            For y As Integer = b - 1 To 0 Step -1
                If MOPSummaryDataGridView.Rows(b).Cells(0).Value = MOPSummaryDataGridView.Rows(y).Cells(0).Value Then
                    MOPSummaryBindingSource.RemoveAt(b)
                    ' One match is enough to drop row b; comparing further would read a row that
                    ' has just been removed.
                    Exit For
                End If
            Next
        Next

        'Computation for Total Cash on Hand
        Dim rowercount As Integer = MOPSummaryDataGridView.RowCount + 1
        ' CurrentRow follows the binding source position, so each pass totals the current row and
        ' MoveNext advances it; a grid of 3 rows gives rowercount 4 and three passes.
        MOPSummaryBindingSource.MoveFirst() 'go to the 1st row
        For row As Integer = 1 To Val(rowercount) - 1
            ' Both totals restart for every summary row, so amounts from one key never carry into
            ' the next.
            Dim totalch As String = 0
            Dim totalcredit As String = 0
            For z As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                'Computation
                If TransactionSingleTBLDataGridView.Rows(z).Cells(7).Value = MOPSummaryDataGridView.CurrentRow.Cells(0).Value _
                    Then
                    ' Only source rows whose column 7 equals this summary row's key add their
                    ' column 4 value.
                    totalch += TransactionSingleTBLDataGridView.Rows(z).Cells(4).Value
                End If
            Next
            ' Column 1 receives the total from TransactionSingleTBLDataGridView, replacing the
            ' single amount copied during the transfer.
            MOPSummaryDataGridView.CurrentRow.Cells(1).Value = CStr(totalch)


            For j As Integer = 0 To DataGridView1.RowCount - 1
                'Computation
                If DataGridView1.Rows(j).Cells(7).Value = MOPSummaryDataGridView.CurrentRow.Cells(0).Value Then
                    ' The same matching rule is applied to DataGridView1, so its amounts are kept
                    ' apart from the first grid's and land in column 2.
                    totalcredit += DataGridView1.Rows(j).Cells(4).Value
                End If
            Next
            MOPSummaryDataGridView.CurrentRow.Cells(2).Value = CStr(totalcredit)
            ' MoveNext must come after both writes; moving earlier would store this key's totals
            ' on the next row.
            MOPSummaryBindingSource.MoveNext() 'next row

        Next
        'For Payment Type Summary
        'Clear records in datagridview
        If Not MOPBankSummaryDataGridView.RowCount = "0" Then
            ' The bank summary is cleared with the same scheme before it is refilled.
            Dim f As Integer = MOPBankSummaryDataGridView.RowCount + 1
            MOPBankSummaryBindingSource.MoveFirst()
            For y As Integer = 1 To Val(f) - 1
                MOPBankSummaryBindingSource.RemoveCurrent()
                MOPBankSummaryBindingSource.MoveNext()

            Next
        End If
        For k As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            'Transfer data to datagridveiw
            SelectNewRow(MOPBankSummaryDataGridView, MOPBankSummaryBindingSource.AddNew())
            ' The bank summary groups on column 8 and takes its amounts from column 5 of each
            ' source row.
            MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value = TransactionSingleTBLDataGridView.Rows(k).Cells(8).Value
            MOPBankSummaryDataGridView.CurrentRow.Cells(1).Value = TransactionSingleTBLDataGridView.Rows(k).Cells(5).Value
        Next


        'For Credit Card  Summary
        For i As Integer = 0 To DataGridView1.RowCount - 1
            'Transfer data to datagridveiw
            SelectNewRow(MOPBankSummaryDataGridView, MOPBankSummaryBindingSource.AddNew())
            MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView1.Rows(i).Cells(8).Value
            MOPBankSummaryDataGridView.CurrentRow.Cells(1).Value = DataGridView1.Rows(i).Cells(5).Value
        Next

        'remove duplicate rows
        ' Mono's grid keeps a stray row for each AddNew; it is made to show the source's rows again.
        MOPBankSummaryBindingSource.EndEdit()
        MOPBankSummaryBindingSource.ResetBindings(False)
        ' This is the same bottom-up duplicate removal, keyed on column 0 of the bank summary.
        For b As Integer = MOPBankSummaryDataGridView.Rows.Count - 1 To 0 Step -1
            For y As Integer = b - 1 To 0 Step -1
                If MOPBankSummaryDataGridView.Rows(b).Cells(0).Value = MOPBankSummaryDataGridView.Rows(y).Cells(0).Value Then
                    MOPBankSummaryBindingSource.RemoveAt(b)
                    Exit For
                End If
            Next
        Next

        'Computation for Total Cash on Hand
        Dim rowercount1 As Integer = MOPBankSummaryDataGridView.RowCount + 1
        MOPBankSummaryBindingSource.MoveFirst() 'go to the 1st row
        For row1 As Integer = 1 To Val(rowercount1) - 1
            Dim totals As String = 0
            Dim totals1 As String = 0
            For z As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                'Computation
                If TransactionSingleTBLDataGridView.Rows(z).Cells(8).Value = MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value _
                    Then
                    ' totals restarts for each summary row and is added to for every source row
                    ' whose column 8 equals the current key.
                    totals = CStr(totals) + TransactionSingleTBLDataGridView.Rows(z).Cells(5).Value
                End If
            Next
            MOPBankSummaryDataGridView.CurrentRow.Cells(1).Value = CStr(totals)


            For j As Integer = 0 To DataGridView1.RowCount - 1
                'Computation
                If DataGridView1.Rows(j).Cells(8).Value = MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value Then
                    totals1 = CStr(totals1) + DataGridView1.Rows(j).Cells(5).Value
                End If
            Next
            MOPBankSummaryDataGridView.CurrentRow.Cells(2).Value = CStr(totals1)
            MOPBankSummaryBindingSource.MoveNext() 'next row

        Next
        'For Payment Type Summary

        'Clear records in datagridview
        If Not MOPCreditSummaryDataGridView.RowCount = "0" Then
            ' The credit summary is cleared the same way; the pass count is fixed from the row
            ' count before any removal happens.
            Dim f As Integer = MOPCreditSummaryDataGridView.RowCount + 1
            MOPCreditSummaryBindingSource.MoveFirst()
            For y As Integer = 1 To Val(f) - 1
                MOPCreditSummaryBindingSource.RemoveCurrent()
                MOPCreditSummaryBindingSource.MoveNext()

            Next
        End If


        For k As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            'Transfer data to datagridveiw
            SelectNewRow(MOPCreditSummaryDataGridView, MOPCreditSummaryBindingSource.AddNew())
            ' The credit summary groups on column 9 and takes its amounts from column 6.
            MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value = TransactionSingleTBLDataGridView.Rows(k).Cells(9).Value
            MOPCreditSummaryDataGridView.CurrentRow.Cells(1).Value = TransactionSingleTBLDataGridView.Rows(k).Cells(6).Value
        Next


        'For Credit Card  Summary
        For i As Integer = 0 To DataGridView1.RowCount - 1
            'Transfer data to datagridveiw
            SelectNewRow(MOPCreditSummaryDataGridView, MOPCreditSummaryBindingSource.AddNew())
            MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView1.Rows(i).Cells(9).Value
            MOPCreditSummaryDataGridView.CurrentRow.Cells(1).Value = DataGridView1.Rows(i).Cells(6).Value
        Next


        'remove duplicate rows
        ' Mono's grid keeps a stray row for each AddNew; it is made to show the source's rows again.
        MOPCreditSummaryBindingSource.EndEdit()
        MOPCreditSummaryBindingSource.ResetBindings(False)
        For b As Integer = MOPCreditSummaryDataGridView.Rows.Count - 1 To 0 Step -1
            For y As Integer = b - 1 To 0 Step -1
                ' A later row whose key already appears higher up is removed, leaving one row per
                ' credit key.
                If MOPCreditSummaryDataGridView.Rows(b).Cells(0).Value = MOPCreditSummaryDataGridView.Rows(y).Cells(0).Value Then
                    MOPCreditSummaryBindingSource.RemoveAt(b)
                    Exit For
                End If
            Next
        Next

        'Computation for Total Cash on Hand
        Dim rowercount2 As Integer = MOPCreditSummaryDataGridView.RowCount + 1
        MOPCreditSummaryBindingSource.MoveFirst() 'go to the 1st row
        For row2 As Integer = 1 To Val(rowercount2) - 1
            Dim totals As String = 0
            Dim totals1 As String = 0
            For z As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                'Computation
                If TransactionSingleTBLDataGridView.Rows(z).Cells(9).Value = MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value _
                    Then
                    ' Column 1 totals come from TransactionSingleTBLDataGridView rows whose column
                    ' 9 matches; column 2 is filled the same way from DataGridView1 below.
                    totals = CStr(totals) + TransactionSingleTBLDataGridView.Rows(z).Cells(6).Value
                End If
            Next
            MOPCreditSummaryDataGridView.CurrentRow.Cells(1).Value = CStr(totals)


            For j As Integer = 0 To DataGridView1.RowCount - 1
                'Computation
                If DataGridView1.Rows(j).Cells(9).Value = MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value Then
                    totals1 = CStr(totals1) + DataGridView1.Rows(j).Cells(6).Value
                End If
            Next
            MOPCreditSummaryDataGridView.CurrentRow.Cells(2).Value = CStr(totals1)
            ' Advancing only after both totals keeps the writes on the row whose key was matched.
            MOPCreditSummaryBindingSource.MoveNext() 'next row

        Next

        'Clear records in datagridview
        If Not MOPEmployeeSummaryDataGridView.RowCount = "0" Then
            ' The employee summary is emptied before the merge, so rows from an earlier click are
            ' removed first.
            Dim f As Integer = MOPEmployeeSummaryDataGridView.RowCount + 1
            MOPEmployeeSummaryBindingSource.MoveFirst()
            For y As Integer = 1 To Val(f) - 1
                MOPEmployeeSummaryBindingSource.RemoveCurrent()
                MOPEmployeeSummaryBindingSource.MoveNext()

            Next
        End If
        ' The merge must run after all three summaries are totalled, because it copies their
        ' columns 1 and 2 as they stand at this point.
        Dim RowCount As Integer = MOPSummaryDataGridView.RowCount + 1
        MOPSummaryBindingSource.MoveFirst()
        For i As Integer = 1 To Val(RowCount) - 1
            ' Rows whose key is the literal "<Default>" are skipped, but MoveNext still runs
            ' below, so the walk stays in step with the loop counter.
            If MOPSummaryDataGridView.CurrentRow.Cells(0).Value <> "<Default>" Then

                SelectNewRow(MOPEmployeeSummaryDataGridView, MOPEmployeeSummaryBindingSource.AddNew())
                ' The key and both totals are copied as they are; no duplicate check runs here, so
                ' the same key coming from two summaries yields two employee rows.
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(0).Value = MOPSummaryDataGridView.CurrentRow.Cells(0).Value
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(1).Value = MOPSummaryDataGridView.CurrentRow.Cells(1).Value
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(2).Value = MOPSummaryDataGridView.CurrentRow.Cells(2).Value

            End If
            MOPSummaryBindingSource.MoveNext()
        Next

        Dim RowCount1 As Integer = MOPBankSummaryDataGridView.RowCount + 1
        MOPBankSummaryBindingSource.MoveFirst()
        For i As Integer = 1 To Val(RowCount1) - 1
            ' Bank summary rows follow the MOP rows in the employee summary and pass through the
            ' same "<Default>" filter.
            If MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value <> "<Default>" Then

                SelectNewRow(MOPEmployeeSummaryDataGridView, MOPEmployeeSummaryBindingSource.AddNew())
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(0).Value = MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(1).Value = MOPBankSummaryDataGridView.CurrentRow.Cells(1).Value
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(2).Value = MOPBankSummaryDataGridView.CurrentRow.Cells(2).Value


            End If
            MOPBankSummaryBindingSource.MoveNext()
        Next


        Dim RowCount2 As Integer = MOPCreditSummaryDataGridView.RowCount + 1

        MOPCreditSummaryBindingSource.MoveFirst()
        For i As Integer = 1 To Val(RowCount2) - 1
            ' Credit summary rows are appended last, so the employee summary lists MOP rows, then
            ' bank rows, then credit rows.
            If MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value <> "<Default>" Then


                SelectNewRow(MOPEmployeeSummaryDataGridView, MOPEmployeeSummaryBindingSource.AddNew())
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(0).Value = MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(1).Value = MOPCreditSummaryDataGridView.CurrentRow.Cells(1).Value
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(2).Value = MOPCreditSummaryDataGridView.CurrentRow.Cells(2).Value

            End If
            ' This advance sits outside the If, so a skipped "<Default>" row still moves the
            ' position forward.
            MOPCreditSummaryBindingSource.MoveNext()
        Next
    End Sub
#End Region


End Class
