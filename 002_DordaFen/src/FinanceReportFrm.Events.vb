Namespace Global.DordaFen
    Partial Class FinanceReportFrm

        ' The form's Load (wired in its C# copy; its body as in 001's copy): the branch combo lists the
        ' branches, bound here once the form has its binding context, as Mono needs.
        Private Sub FinanceReportFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
            BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl)
            BranchCombo.DisplayMember = "BranchName"
            BranchCombo.DataSource = BranchHeadTblBindingSource
        End Sub

        Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
            Validate()
            LedgerHeadTblBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DordaFenDBDataSet)
        End Sub

    End Class
End Namespace
