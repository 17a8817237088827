' Loads branch and voucher-setting tables into one shared dataset, using the connection string
' taken from Form1's text box, and saves edits to that dataset back to the database.
Partial Public Class VoucherDefault
    Inherits System.Windows.Forms.Form

    Private Sub VoucherSettingTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles VoucherSettingTBLBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit any pending edit into the dataset first; without them,
        ' UpdateAll would skip the row still being edited.
        Me.Validate()
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub VoucherDefault_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter's connection string is set before its Fill call, so it reads from the
        ' database that Form1 specifies.
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
    End Sub

End Class
