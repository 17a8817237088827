' Appends the indirect-expense summary and the net-profit section to the vertical profit and loss
' grid. inDirectExpenses derives indirect expense debit and credit from the grid's column totals
' and the other category text boxes, writes summary rows, stores the net figure in IndirectExpTxt
' and then calls NetProfit. NetProfit reads GrossProfitTxt, IndirectIncTxt and IndirectExpTxt, so
' those must already hold values; it appends the final rows, enables further options and runs the
' preview handler.
Imports System.Data.SqlClient
Imports System.Drawing.Color
Imports System.Drawing.Printing

Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

    Private Sub inDirectExpenses()
        Dim tempDrtot As String = 0
        ' RowCount is read once when the loop starts, so the rows this method appends later are
        ' not included in the total.
        For i = 0 To PandLVerticalTBLDataGridView.RowCount - 1
            tempDrtot += PandLVerticalTBLDataGridView.Rows(i).Cells(6).Value
        Next
        ' Indirect expense is the remainder: whatever debit is left after direct income, direct
        ' expense and indirect income. For example, a column total of 1000 minus 200, 300 and 100
        ' gives 400. Val turns blank or non-numeric text into 0.
        Dim tempDRfinalTot As String = tempDrtot - (Val(DirectIncDrTXT.Text) + Val(DirectExpDrTxt.Text) + Val(IndirectIncDrTxt.Text))

        IndirectExpDrTxt.Text = tempDRfinalTot

        Dim tempcrtot As String = 0
        For i = 0 To PandLVerticalTBLDataGridView.RowCount - 1
            tempcrtot += PandLVerticalTBLDataGridView.Rows(i).Cells(7).Value
        Next
        ' The credit side uses the same remainder rule on column 7.
        Dim tempcrfinalTot As String = tempcrtot - (Val(DirectIncCrTXT.Text) + Val(DirectExpCrTxt.Text) + Val(IndirectIncCrTxt.Text))

        IndirectExpCrTxt.Text = tempcrfinalTot

        ' Each row is added through the binding source and then labelled via CurrentRow, so the
        ' label goes to whichever row MonoGrid.SelectNewRow leaves current.
        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "Net Indirect Expenses"

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total Dr : " & Val(tempDRfinalTot)

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total Cr : " & Val(tempcrfinalTot)

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        ' Net is debit minus credit, so 400 and 150 give 250.
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total : " & (Val(tempDRfinalTot) - Val(tempcrfinalTot))

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "

        ' NetProfit reads this value as the amount to subtract, so it must be set before the call
        ' below.
        IndirectExpTxt.Text = Val(tempDRfinalTot) - Val(tempcrfinalTot)

        NetProfit()

    End Sub


    Private Sub NetProfit()
        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        With PandLVerticalTBLDataGridView.CurrentRow
            .Cells(2).Value = "NET PROFIT"
            .DefaultCellStyle.BackColor = Teal
            .DefaultCellStyle.ForeColor = White
        End With

        ' The amounts go in column 6, the same column this file sums for debits.
        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "          Gross Profit"
        PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = GrossProfitTxt.Text

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "          Add: Indirect Income"
        PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = IndirectIncTxt.Text

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "          Less: Indirect Expenses"
        PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = IndirectExpTxt.Text

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "          Net Profit"
        ' Gross profit plus indirect income minus indirect expense, so 5000 + 250 - 400 gives
        ' 4850.
        PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = Val(GrossProfitTxt.Text) + Val(IndirectIncTxt.Text) - Val(IndirectExpTxt.Text)
        NetProfitTxt.Text = Val(PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value)

        ' These controls are enabled only once a net profit has been written.
        BSRadio.Enabled = True
        Panel2.Enabled = True
        Panel3.Enabled = True

        ' Calls the preview click handler directly, passing Nothing for both sender and event
        ' arguments.
        PandLPreviewBtn_Click(Nothing, Nothing)
    End Sub


End Class
End Namespace
