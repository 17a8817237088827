Partial Class BarcodeConversion

    Private Sub CompanyTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CompanyTBLBindingNavigatorSaveItem.Click
        Validate()
        CompanyTBLBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(DordaFenDBDataSet)
    End Sub

    ' Mono's image cells cannot show a database null (no logo, no saved picture) as .NET does.
    Private Sub ImageGrids_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles CompanyTBLDataGridView.CellFormatting, ItemHeadTblDataGridView.CellFormatting, BarcodeImageTblDataGridView.CellFormatting
        If IsDBNull(e.Value) AndAlso TypeOf CType(sender, DataGridView).Columns(e.ColumnIndex) Is DataGridViewImageColumn Then
            e.Value = Nothing
            e.FormattingApplied = True
        End If
    End Sub

End Class
