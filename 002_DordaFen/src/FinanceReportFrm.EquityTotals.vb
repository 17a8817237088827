' Appends the equity section to the vertical balance sheet grid. It adds spacer rows, a
' current-period profit and loss row, and a labelled block of equity Dr, Cr and net totals. Each
' row is added through the binding source and made current by MonoGrid.SelectNewRow before its
' cells are written, so every CurrentRow write lands on the newest row. The equity totals are
' whole-grid column sums less the figures in AssetDrTxt and AssetCrTxt, so those boxes must
' already hold numbers or CDbl fails.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Security.Cryptography
Imports System.Drawing.Printing

Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

    Private Sub BSEquity()
        ' A row whose description cell holds only spaces looks blank in the grid and separates
        ' sections.
        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "


        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "

        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                   PROFIT AND LOSS ACCOUNT - CURRENT PERIOD"
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = 0
        ' Val takes the leading number of the text and gives 0 when there is none, so an empty
        ' net-profit box adds no credit.
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = Val(NetProfitTxt.Text)


        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "

        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "

        Dim EquityCr As String
        Dim EquityDr As String
        Dim Sum As String
        Dim Sum1 As String
        Sum = 0
        ' The loop runs over every grid row, including the profit and loss row just added, so the
        ' net profit is part of the sums.
        For i = 0 To Me.BalanceSheetVerticalTBLDataGridView.RowCount - 1
            Sum = Sum + BalanceSheetVerticalTBLDataGridView.Rows(i).Cells(6).Value
        Next
        EquityDr = Sum
        ' The result is the grid-wide Dr sum less the asset Dr total: for a grid Dr of 9000 and
        ' AssetDrTxt of 6000, EquityDrTxt becomes 3000.
        EquityDrTxt.Text = (CDbl(EquityDr) - CDbl(AssetDrTxt.Text))

        Sum1 = 0
        For j = 0 To Me.BalanceSheetVerticalTBLDataGridView.RowCount - 1
            Sum1 = Sum1 + BalanceSheetVerticalTBLDataGridView.Rows(j).Cells(7).Value
        Next
        EquityCr = Sum1
        EquityCrTxt.Text = (CDbl(EquityCr) - CDbl(AssetCrTxt.Text))

        ' The totals are taken before these label rows exist, so the rows below never feed back
        ' into the sums.
        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "

        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "TOTAL EQUITY / CAPITAL"

        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total Dr : " & CDbl(EquityDrTxt.Text)

        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total Cr : " & CDbl(EquityCrTxt.Text)

        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        ' The total is Dr minus Cr, so a credit-heavy section shows as negative: Dr 3000 and Cr
        ' 5000 give "Total : -2000".
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total : " & (CDbl(EquityDrTxt.Text) - CDbl(EquityCrTxt.Text))

        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "

        ScrollTreeViewNodes8()
    End Sub

End Class
End Namespace
