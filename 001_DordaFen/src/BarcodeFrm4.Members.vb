Partial Class BarcodeFrm4
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    ' Mono's image cells cannot show a database null (no logo, no saved picture) as .NET does.
    Private Sub ImageGrids_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles CompanyTBLDataGridView.CellFormatting, ItemHeadTblDataGridView.CellFormatting, BarcodeImageTblDataGridView.CellFormatting
        If IsDBNull(e.Value) AndAlso TypeOf CType(sender, DataGridView).Columns(e.ColumnIndex) Is DataGridViewImageColumn Then
            e.Value = Nothing
            e.FormattingApplied = True
        End If
    End Sub

End Class
