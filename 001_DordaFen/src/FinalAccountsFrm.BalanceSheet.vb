' Builds a balance sheet in the AccTBtbl grid from the ledger-head grid, after first running the
' profit and loss handler. Liabilities and Capital heads are copied in first, then a Net Profit
' row and a teal Total Liabilities row. Assets heads follow, then a Closing Stock row and a teal
' Total Assets row. Each head's signed balance goes into one of the two amount columns according
' to its sign. Totals are summed over the whole grid, so the asset total has to take out the
' liability section again.
Imports Microsoft
Partial Public Class FinalAccountsFrm
    Inherits System.Windows.Forms.Form

    Private Sub Bsheet_Click(sender As Object, e As EventArgs) Handles Bsheet.Click
        ' PLBtn_Click runs first, and the Net Profit and Closing Stock rows later read
        ' NetProfitTxt and ClosingStk as they stand after it.
        PLBtn_Click(sender, e)
        Cursor = Cursors.WaitCursor
        ' Empties the grid by removing the first record Rows.Count-1 times, so the last grid row
        ' is not counted; any error during removal jumps to L0 and ends the clearing, not the
        ' method.
        On Error GoTo L0
        For a As Integer = 0 To AccTBtblDataGridView.Rows.Count - 2
            AccTBtblBindingSource.RemoveAt(0)
        Next
L0:
        ' Turns error handling back off, so later failures are raised instead of jumping to L0.
        On Error GoTo 0
        AccTBtblDataGridView.Columns(6).Visible = True
        Dim ListCount As Integer = LedgerHeadTblDataGridView.RowCount + 1
        Dim i As Integer
        Dim Debit_Sum, Credit_Sum As String
        ' The loop runs RowCount times and reads CurrentRow, so the binding source is rewound here
        ' and advanced by MoveNext on each pass.
        LedgerHeadTblBindingSource.MoveFirst()


        For i = 1 To Val(ListCount) - 1
            Dim Test, Test1, From, Repl As String
            Test = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
            Test1 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
            Test = Microsoft.VisualBasic.Left(Test, 1)

            ' A leading minus marks a credit balance, and Replace strips every '-'. So '-250'
            ' becomes '250' in column 5 with '0' in column 4, while an unsigned '250' goes to
            ' column 4.
            If Test = "-" Then
                From = Test1
                Repl = Replace(From, "-", "", , , vbBinaryCompare)
                Test1 = Repl
            End If

            If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Liabilities" Or
               LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Capital" Then
                ' Heads whose balance text is exactly "0" get no row.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then


                    SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                    If Test = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = Test1
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = Test1
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
            End If
            LedgerHeadTblBindingSource.MoveNext()
        Next
        SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Net Profit"
        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
        AccTBtblDataGridView.CurrentRow.Cells(5).Value = NetProfitTxt.Text

        Dim Debit_Amt1, Credit_Amt1 As String
        Debit_Amt1 = 0
        ' Sums columns 4 and 5 over every grid row, including the Net Profit row just added, to
        ' give the liability-side totals.
        For a As Integer = 0 To AccTBtblDataGridView.RowCount - 1
            Debit_Amt1 = Debit_Amt1 + AccTBtblDataGridView.Rows(a).Cells(4).Value
        Next
        Debit_Sum = Debit_Amt1
        Credit_Amt1 = 0
        For a As Integer = 0 To AccTBtblDataGridView.RowCount - 1
            Credit_Amt1 = Credit_Amt1 + AccTBtblDataGridView.Rows(a).Cells(5).Value
        Next
        Credit_Sum = Credit_Amt1

        SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Total Liabilities"

        AccTBtblDataGridView.CurrentRow.Cells(4).Value = Val(Debit_Amt1)
        AccTBtblDataGridView.CurrentRow.Cells(5).Value = Val(Credit_Amt1)
        ' Column 6 on this row holds credit minus debit, e.g. credit 900 and debit 150 give 750.
        AccTBtblDataGridView.CurrentRow.Cells(6).Value = Val(Credit_Amt1) - Val(Debit_Amt1)


        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""


        LedgerHeadTblBindingSource.MoveFirst()
        Dim ListCount1 As Integer = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()

        For i = 1 To Val(ListCount1) - 1
            Dim Test3, Test4, From, Repl As String
            Test3 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
            Test4 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
            Test3 = Microsoft.VisualBasic.Left(Test3, 1)
            If Test3 = "-" Then
                From = Test4
                Repl = Replace(From, "-", "", , , vbBinaryCompare)
                Test4 = Repl
            End If
            ' The second pass over the same ledger rows picks only Assets heads and uses the same
            ' sign rule.
            If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Assets" Then
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                    If Test3 = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = Test4
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = Test4
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
            End If
            LedgerHeadTblBindingSource.MoveNext()
        Next

        SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Closing Stock"
        AccTBtblDataGridView.CurrentRow.Cells(4).Value = ClosingStk.Text
        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"


        Dim Debit_Amt2, Credit_Amt2 As String
        Debit_Amt2 = 0
        ' These sums again cover the whole grid, so they include the liability rows and the Total
        ' Liabilities row, which repeats those same sums.
        For a As Integer = 0 To AccTBtblDataGridView.RowCount - 1
            Debit_Amt2 = Debit_Amt2 + AccTBtblDataGridView.Rows(a).Cells(4).Value
        Next
        Debit_Sum = Debit_Amt2

        Credit_Amt2 = 0
        For a As Integer = 0 To AccTBtblDataGridView.RowCount - 1
            Credit_Amt2 = Credit_Amt2 + AccTBtblDataGridView.Rows(a).Cells(5).Value
        Next
        Credit_Sum = Credit_Amt2

        SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Total Assets"

        ' Subtracting the liability sums twice leaves only the asset section. With liability
        ' debits 100 and asset debits 300, Debit_Amt2 is 100+100+300 = 500, and 500-100-100 = 300.
        ' Column 6 below is debit minus credit, the reverse of the liability total.
        AccTBtblDataGridView.CurrentRow.Cells(4).Value = Val(Debit_Amt2) - Val(Debit_Amt1) - Val(Debit_Amt1)
        AccTBtblDataGridView.CurrentRow.Cells(5).Value = Val(Credit_Amt2) - Val(Credit_Amt1) - Val(Credit_Amt1)
        AccTBtblDataGridView.CurrentRow.Cells(6).Value = AccTBtblDataGridView.CurrentRow.Cells(4).Value - AccTBtblDataGridView.CurrentRow.Cells(5).Value

        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        ' Rewinds the ledger position and enables ViewReport once the grid is complete.
        LedgerHeadTblBindingSource.MoveFirst()
        ViewReport.Enabled = True
        Cursor = Cursors.Default
    End Sub

End Class
