''' <summary>
''' Loads ledger rows into a bound grid over a connection string read from Form1, narrows them by
''' branch, voucher name and voucher number, and writes the user's edits back to the database on
''' save.
''' </summary>
Public Class AccountCheck
    Private Sub LedgerMainTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerMainTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the pending row edit so UpdateAll sees it.
        Me.LedgerMainTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub AccountCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerMainTBLTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerMainTBL)
        TextBox1.Text = MdiMainFrm.branchlbl.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Doubling each apostrophe keeps filter literals intact, so O'Brien becomes 'O''Brien'.
        Me.LedgerMainTBLBindingSource.Filter = "LedBranch = '" + TextBox1.Text.Replace("'", "''") + "'and LedVoucherName ='" + TextBox2.Text.Replace("'", "''") + "'and LedVoucherNumber ='" + TextBox3.Text.Replace("'", "''") + "'"
    End Sub
End Class
