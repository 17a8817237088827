Partial Class ClearDataFrm

    Private Sub BatchHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BatchHeadBindingNavigatorSaveItem.Click
        Validate()
        BatchHeadBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(DordaFenDBDataSet)
    End Sub

End Class
