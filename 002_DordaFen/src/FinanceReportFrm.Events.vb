Namespace Global.DordaFen
    Partial Class FinanceReportFrm

        Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
            Validate()
            LedgerHeadTblBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DordaFenDBDataSet)
        End Sub

    End Class
End Namespace
