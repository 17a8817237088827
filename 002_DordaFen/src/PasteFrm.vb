' Loads and saves voucher data for a paste operation, with every table adapter reading from a
' connection string taken from Form1's text box. On load, it fills the user's account rows, then
' the transaction header and single rows for the branch, voucher name and number held in the Copy
' text boxes. Tool strip buttons refill the same tables from their own text boxes. The save button
' writes all pending dataset changes back through the table adapter manager.
Namespace Global.DordaFen
Partial Public Class PasteFrm
    Inherits System.Windows.Forms.Form

    Private Sub UserAcc2BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles UserAcc2BindingNavigatorSaveItem.Click
        ' Validate commits the focused control's edit first, and EndEdit then pushes the current
        ' row into the table. Without both steps, UpdateAll would miss the last typed change.
        Me.Validate()
        Me.UserAcc2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub PasteFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The user name comes from the main form's user label, so the rows follow whoever is shown
        ' as logged in there.
        Me.UserAcc2TableAdapter.FillByUserName(Me.DordaFenDBDataSet.UserAcc2, MdiMainFrm.UserLBL.Text)
        Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Val reads leading digits and gives 0 when there are none, so "12abc" becomes 12 and ""
        ' becomes 0 instead of raising an error.
        Me.TransactionsTBLTableAdapter.FillByMBranchMVoucherNameMInvNo(Me.DordaFenDBDataSet.TransactionsTBL, CopyBranchTextBox.Text, CopyVoucherTextBox.Text, CInt(Val(CopyVoucherNumberTextBox.Text)))
        Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSBranchMSVoucherNameMSInvNo(Me.DordaFenDBDataSet.TransactionSingleTBL, CopyBranchTextBox.Text, CopyVoucherTextBox.Text, CInt(Val(CopyVoucherNumberTextBox.Text)))
    End Sub

    Private Sub UserNameLabel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub FillByUserNameToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByUserNameToolStripButton.Click
        Try
            ' This relies on the connection string that PasteFrm_Load set.
            Me.UserAcc2TableAdapter.FillByUserName(Me.DordaFenDBDataSet.UserAcc2, UserNameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByMBranchMVoucherNameMInvNoToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMBranchMVoucherNameMInvNoToolStripButton.Click
        Try
            ' CInt raises on empty or non-numeric text such as "abc", and the Catch shows that
            ' message instead.
            Me.TransactionsTBLTableAdapter.FillByMBranchMVoucherNameMInvNo(Me.DordaFenDBDataSet.TransactionsTBL, MBranchToolStripTextBox.Text, MVoucherNameToolStripTextBox.Text, CInt(MInvNoToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByMSBranchMSVoucherNameMSInvNoToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSBranchMSVoucherNameMSInvNoToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSBranchMSVoucherNameMSInvNo(Me.DordaFenDBDataSet.TransactionSingleTBL, MSBranchToolStripTextBox.Text, MSVoucherNameToolStripTextBox.Text, CInt(MSInvNoToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Closes without saving, so unsaved edits are dropped.
        Me.Close()
    End Sub
End Class
End Namespace
