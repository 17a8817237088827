' Totals the debit and credit columns of the vertical balance sheet grid, shows both sums in text
' boxes, then appends a block of label rows (spacer, heading, debit total, credit total, net
' total, spacer) to the grid's bound data. The sums are taken before any row is added, so the
' appended rows never count toward the totals.
Imports VB = Microsoft.VisualBasic
Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

#Region "  HEAD 1 "
    Private Sub BSAssets()
        ' Debit total from column 6 of every row present when the loop starts; the result is shown
        ' in AssetDrTxt and reused for the rows below.
        Dim AssetDrBal As String = 0
        For i = 0 To BalanceSheetVerticalTBLDataGridView.RowCount - 1
            AssetDrBal += BalanceSheetVerticalTBLDataGridView.Rows(i).Cells(6).Value
        Next
        AssetDrTxt.Text = AssetDrBal
        '***************************************
        Dim AssetCrBal As String = 0
        For i = 0 To BalanceSheetVerticalTBLDataGridView.RowCount - 1
            AssetCrBal += BalanceSheetVerticalTBLDataGridView.Rows(i).Cells(7).Value
        Next
        AssetCrTxt.Text = AssetCrBal
        '***************************************************************************************
        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "
        '***************************************************************************************
        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "TOTAL ASSETS"
        '***************************************************************************************
        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total Dr : " & CDbl(AssetDrBal)
        '***************************************************************************************
        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total Cr : " & CDbl(AssetCrBal)
        '***************************************************************************************
        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        ' Net is debit minus credit, so debits 500 and credits 200 give "     Total : 300".
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total : " & (CDbl(AssetDrBal) - CDbl(AssetCrBal))
        '***************************************************************************************
        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "
        ScrollTreeViewNodes7()
    End Sub
#End Region
End Class
End Namespace
