' Shows grid columns 56–61 and fills each row with cost and unit price raised by the percentage in
' column 26, plus the profit between them.
Partial Public Class ProfitItemWiseTransactionReport

    Dim con21 As New SqlClient.SqlConnection
    Dim cmd21 As SqlClient.SqlCommand

    Private Sub ProfInclVATBtn_Click(sender As Object, e As EventArgs) Handles ProfInclVATBtn.Click
        For i As Integer = 56 To 61
            TransactionsTBLDataGridView.Columns(i).Visible = True
        Next
        For row As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            With TransactionsTBLDataGridView.Rows(row)
                ' Cost 60 at 5 percent gives 60 × 5 / 100 + 60 = 63.
                .Cells(56).Value = .Cells(49).Value * .Cells(26).Value / 100 + .Cells(49).Value
                .Cells(57).Value = .Cells(56).Value * .Cells(27).Value
                .Cells(58).Value = .Cells(28).Value * .Cells(26).Value / 100 + .Cells(28).Value
                .Cells(59).Value = .Cells(58).Value * .Cells(27).Value
                ' With price 100 raised to 105, unit profit is 105 − 63 = 42, and the next line
                ' multiplies it by the quantity.
                .Cells(60).Value = .Cells(58).Value - .Cells(56).Value
                .Cells(61).Value = .Cells(60).Value * .Cells(27).Value
            End With
        Next
    End Sub
End Class
