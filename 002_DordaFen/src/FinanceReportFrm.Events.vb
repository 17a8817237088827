Namespace Global.DordaFen
    Partial Class FinanceReportFrm

        ' The form's Load (wired in its C# copy; its body as in 001's copy): the branch combo lists the
        ' branches, bound here once the form has its binding context, as Mono needs.
        Private Sub FinanceReportFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
            BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl)
            BranchCombo.DisplayMember = "BranchName"
            BranchCombo.DataSource = BranchHeadTblBindingSource
            ' The three statements' template combos offer the templates of their folders, as the other
            ' report forms' combos do.
            For Each folder In New Dictionary(Of ComboBox, String) From {{pvtemplatescmb, "TrialBalance"}, {PanLTemplateCombo, "ProfitAndLossStatement"}, {BSTemplateCombo, "Balance Sheet"}}
                For Each file As String In IO.Directory.GetFiles(IO.Path.Combine(Environment.CurrentDirectory, "Templates", "Reports", folder.Value))
                    folder.Key.Items.Add(IO.Path.GetFileNameWithoutExtension(file))
                Next
            Next
        End Sub

        Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
            Validate()
            LedgerHeadTblBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DordaFenDBDataSet)
        End Sub

    End Class
End Namespace
