Partial Public Class ProfitBillWiseTransactionReport

    ''' <summary>
    ''' Recomputes each bill's profit from the costing method in CostingCmb, as the item-wise report
    ''' does per line: grand total (13) minus discount (14) minus the bill's last purchase (44),
    ''' average (45) or landed (46) cost total gives the profit (40); the margin (41) is reset to 0.
    ''' </summary>
    Private Function CostingCalc()
        Dim costColumn As Integer = Array.IndexOf(New String() {"Last Purchase Cost", "Average Cost", "Landed Cost"}, CostingCmb.Text)
        If costColumn < 0 Then Return Nothing
        Dim amount = Function(cell As DataGridViewCell) If(IsNumeric(cell.Value), CDec(cell.Value), 0D)
        For I As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            With TransactionSingleTBLDataGridView.Rows(I)
                .Cells(40).Value = amount(.Cells(13)) - amount(.Cells(14)) - amount(.Cells(44 + costColumn))
                .Cells(41).Value = 0
            End With
        Next
        Return Nothing
    End Function
End Class
