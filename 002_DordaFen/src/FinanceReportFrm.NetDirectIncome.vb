' Totals the debit and credit columns of the vertical profit and loss grid and shows them in two
' text boxes. It then appends the net direct income summary rows and a teal heading row that opens
' the direct expenses section. Each appended row comes from AddNew on the binding source, and the
' CurrentRow write that follows assumes MonoGrid.SelectNewRow made that row current.
Imports System.Data.SqlClient
Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

    Private Sub NetDirectIncome()
        Dim DiffTot, DebitTot, CreditTot As String

        DebitTot = 0
        ' Both sums run before any AddNew call, so the summary rows appended below are never
        ' counted in the totals.
        For i = 0 To PandLVerticalTBLDataGridView.RowCount - 1 Step 1
            DebitTot = DebitTot + PandLVerticalTBLDataGridView.Rows(i).Cells(6).Value
        Next
        DiffTot = DebitTot
        DirectIncDrTXT.Text = DiffTot

        CreditTot = 0
        For i = 0 To PandLVerticalTBLDataGridView.RowCount - 1 Step 1
            CreditTot = CreditTot + PandLVerticalTBLDataGridView.Rows(i).Cells(7).Value
        Next
        DirectIncCrTXT.Text = CreditTot

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        ' A row holding only spaces in cell 2 acts as a visual spacer.
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "Net Direct Income"

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total Cr : " & Val(CreditTot)

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total Dr : " & Val(DiffTot)

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        ' The subtraction binds tighter than &, so the net is computed before joining the text;
        ' for example, credits 500 and debits 320 give "     Total : 180".
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total : " & Val(CreditTot) - Val(DiffTot)

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "

        'Direct Income Ends

        'Direct expenses

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        With PandLVerticalTBLDataGridView.CurrentRow
            .Cells(2).Value = "DIRECT EXPENSES (COST OF SALES)"
            .DefaultCellStyle.BackColor = Color.Teal
            .DefaultCellStyle.ForeColor = Color.White
        End With

        ScrollTreeViewNodes3()

    End Sub

End Class
End Namespace
