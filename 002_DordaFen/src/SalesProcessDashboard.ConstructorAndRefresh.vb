' Members of SalesProcessDashboard that only 001 has (001_DordaFen/src/SalesProcessDashboard.OlderViews.vb and
' its designer), brought into the built 002 copy as a piece of the partial class.
Namespace Global.DordaFen
Partial Class SalesProcessDashboard
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Private Sub FillByMVoucherNameMInvNoMBranchToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByMVoucherNameMInvNoMBranchToolStripButton.Click
        Try
            ' CInt throws on a blank or non-numeric invoice number, and the Catch shows that
            ' message instead.
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameMInvNoMBranch(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox1.Text, CInt(MInvNoToolStripTextBox1.Text), MBranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub refreshBtn_Click(sender As Object, e As EventArgs) Handles refreshBtn.Click
        ' Every control is cleared and rebuilt from the designer, then Load runs again, returning
        ' grids, panels and totals to their start state.
        For i As Integer = Me.Controls.Count - 1 To 0 Step -1
            Me.Controls(i).Dispose()
        Next
        Me.Controls.Clear()
        InitializeComponent()
        SalesProcessDashboard_Load(e, e)
    End Sub
End Class
End Namespace
