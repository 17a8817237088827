Partial Class ItemWiseTransactionReport

    ''' <summary>
    ''' Shows the columns of the report grid that the current row of the settings grid
    ''' (CLTraItmRptDataGridView, same column order) marks "Show"; columns 49 to 55 stay hidden.
    ''' </summary>
    Private Sub ColumnsBtn_Click(sender As Object, e As EventArgs) Handles ColumnsBtn.Click
        For i As Integer = 0 To TransactionsTBLDataGridView.Columns.Count - 1
            Dim setting As Object = Nothing
            If CLTraItmRptDataGridView.CurrentRow IsNot Nothing AndAlso i < CLTraItmRptDataGridView.CurrentRow.Cells.Count Then
                setting = CLTraItmRptDataGridView.CurrentRow.Cells(i).Value
            End If
            Dim isVisible As Boolean = setting IsNot Nothing AndAlso Not IsDBNull(setting) AndAlso setting.ToString().Trim().ToUpper() = "SHOW"
            If i >= 49 AndAlso i <= 55 Then isVisible = False
            TransactionsTBLDataGridView.Columns(i).Visible = isVisible
        Next
    End Sub

End Class
