' Saves pending transaction edits from the bound grid back to the database.
Partial Class NetProfitAnalysisFrm

    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
        Validate()
        ' EndEdit commits the row still being edited, so UpdateAll includes it.
        TransactionsTBLBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(DordaFenDBDataSet)
    End Sub

End Class
