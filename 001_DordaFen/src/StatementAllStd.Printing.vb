' Shows the report viewer in place of the ledger grid and renders the RDLC template chosen in
' ComboBox2, filtered to the selected branch. The template name is saved to a file in the
' application folder. The report heading for that branch is saved to the database before the
' report refreshes.
Imports System.IO

Partial Public Class StatementAllStd
    Inherits System.Windows.Forms.Form

    Private Sub PrintBtn_Click_1(sender As Object, e As EventArgs) Handles PrintBtn.Click

        logopnl.Visible = False
        LedgerAllMainDataGridView.Visible = False
        ReportViewer1.Visible = True
        Panel13.Visible = True

        Dim path As String = My.Application.Info.DirectoryPath


        Dim POSSTDpath As String = path & "\StatementOfAccountsAll.dll"

        Dim chckdeletepath As String = POSSTDpath

        ' Deleting first matters because the writer opens in append mode, so the file ends up
        ' holding only the current template name.
        If System.IO.File.Exists(chckdeletepath) = True Then
            System.IO.File.Delete(chckdeletepath)
        End If
        Dim b3 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(POSSTDpath, True)
        b3.WriteLine(ComboBox2.Text)
        b3.Close()

        ' A template named A resolves to Templates\Reports\StatementOfAccountsAll\A.rdlc under the
        ' application folder.
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\StatementOfAccountsAll\" & ComboBox2.Text + ".rdlc"

        ' Doubling single quotes keeps a branch name such as North's from breaking the filter
        ' string.
        CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text.Replace("'", "''") & "'"
        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text.Replace("'", "''") & "'"

        RptTittleTextBox.Text = MoveLbl.Text
        RptDateFrmAndToTextBox.Text = (StartDate.Text + " To " + EndDate.Text)
        RptBranchTextBox.Text = BranchCombo.Text

        ' Validate pushes pending textbox edits into the binding source, so EndEdit and Update
        ' write them.
        Validate()
        ReportTittleBindingSource.EndEdit()
        ReportTittleTableAdapter.Update(DordaFenDBDataSet)

        ' The filter is set again after the update, before the refresh.
        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text.Replace("'", "''") & "'"
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub LedgerAllMainDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerAllMainDataGridView.CellContentClick

    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        StatementLockFrm.ShowDialog()
    End Sub
End Class
