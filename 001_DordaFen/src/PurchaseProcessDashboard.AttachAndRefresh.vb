' Opens the shared attachment form for whichever grid is showing, and rebuilds the dashboard from
' scratch. The attach button makes AttachDocFrm a child of MdiMainFrm and fills it from the
' selected row; refresh disposes every control, re-creates them and reruns the load routine.
Imports System.Drawing.Imaging

Partial Public Class PurchaseProcessDashboard
    Inherits System.Windows.Forms.Form

#Region "VIEW RELATED TRANSACTIONS"
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Transaction rows keep the document name and number in cells 2 and 3.
        If transactionpnl.Visible AndAlso TransactionSingleTBLDataGridView.CurrentRow IsNot Nothing Then
            My.Forms.AttachDocFrm.MdiParent = My.Forms.MdiMainFrm
            My.Forms.AttachDocFrm.HeadTxt.Text = "Transactions"
            My.Forms.AttachDocFrm.DocNameTxt.Text = CStr(TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value)
            My.Forms.AttachDocFrm.DocNoTxt.Text = CStr(TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value)
            My.Forms.AttachDocFrm.Show()
        End If

        ' Ledger rows keep them in cells 1 and 2 instead; if both panels are visible, these values
        ' overwrite the transaction ones.
        If journalpnl.Visible AndAlso LedgerMainTBLDataGridView.CurrentRow IsNot Nothing Then
            My.Forms.AttachDocFrm.MdiParent = My.Forms.MdiMainFrm
            My.Forms.AttachDocFrm.HeadTxt.Text = "Transactions"
            My.Forms.AttachDocFrm.DocNameTxt.Text = CStr(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value)
            My.Forms.AttachDocFrm.DocNoTxt.Text = CStr(LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value)
            My.Forms.AttachDocFrm.Show()
        End If
    End Sub
#End Region
    Private Sub refreshBtn_Click(sender As Object, e As EventArgs) Handles refreshBtn.Click
        ' The controls are copied into an array first because Clear empties the collection,
        ' leaving nothing to dispose afterwards.
        Dim oldControls(Me.Controls.Count - 1) As System.Windows.Forms.Control
        Me.Controls.CopyTo(oldControls, 0)
        Me.Controls.Clear()
        For Each oldControl As System.Windows.Forms.Control In oldControls
            oldControl.Dispose()
        Next
        InitializeComponent()
        SalesProcessDashboard_Load(e, e)
    End Sub
End Class
