' Works out indirect income for the vertical profit and loss grid by taking the direct income and
' expense figures out of the column totals. It then appends a labelled summary block to the grid
' and shows the net figure in a text box.
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms


Namespace Global.DordaFen

Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

#Region "In Direct Incom"
    Private Sub inDirectIncome()
        Dim x As String = 0
        ' The sums are taken before any summary rows are appended, so those rows are not part of
        ' the totals.
        For i As Integer = 0 To PandLVerticalTBLDataGridView.RowCount - 1 Step 1
            x = x + PandLVerticalTBLDataGridView.Rows(i).Cells(6).Value
        Next

        ' Val turns blank or non-numeric text into 0. Example: a column 6 sum of 500, with direct
        ' figures of 100 and 150, leaves 250.
        Dim Drtotal As String = x - (Val(DirectIncDrTXT.Text) + Val(DirectExpDrTxt.Text))
        IndirectIncDrTxt.Text = Drtotal


        Dim y As String = 0
        For i As Integer = 0 To PandLVerticalTBLDataGridView.RowCount - 1 Step 1
            y = y + PandLVerticalTBLDataGridView.Rows(i).Cells(7).Value
        Next

        Dim CrTotal As String = y - (Val(DirectIncCrTXT.Text) + Val(DirectExpCrTxt.Text))
        IndirectIncCrTxt.Text = CrTotal


        ' Each label is written through CurrentRow, so it relies on the row just added being the
        ' current one.
        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "
        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "Net Indirect Income"

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total Cr : " & Val(CrTotal)
        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total Dr : " & Val(Drtotal)
        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        ' The net is credit minus debit: 400 − 250 gives 150.
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total : " & (Val(CrTotal) - Val(Drtotal))

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "


        IndirectIncTxt.Text = Val(CrTotal) - Val(Drtotal)

        ScrollTreeViewNodes5()
    End Sub
#End Region

End Class
End Namespace
