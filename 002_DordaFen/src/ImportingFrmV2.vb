' Lists single-transaction rows for a voucher type, party and branch whose status is "Non
' Imported", shows the detail rows for whichever row the user enters, and copies those detail rows
' into MainTransaction2's grid. Before each fill, the adapter's connection string is taken from
' Form1's DTConText box.
Imports System.Data.OleDb
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Namespace Global.DordaFen
Partial Public Class ImportingFrmV2
    Inherits System.Windows.Forms.Form

    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending grid edits into the dataset first, so UpdateAll sees
        ' every change.
        Me.Validate()
        Me.TransactionSingleTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub ImportingFrmV2_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, Me.MSVoucherTypeToolStripTextBox.Text, Me.MSParytToolStripTextBox.Text, Me.MSBranchToolStripTextBox.Text, Me.MSProcessStatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub searchbtn_Click(sender As Object, e As EventArgs) Handles searchbtn.Click

        Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The voucher type comes from ComboBox1, the party from MainTransaction2, and the branch
        ' from MdiMainFrm. The status is fixed to "Non Imported".
        Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, ComboBox1.Text, MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")

    End Sub

    Private Sub FillByMBranchMVoucherNameMInvNoToolStripButton_Click(sender As Object, e As EventArgs)
        Try
            ' CInt throws if the invoice text is not numeric. The Catch shows that message instead
            ' of crashing.
            Me.TransactionsTBLTableAdapter.FillByMBranchMVoucherNameMInvNo(Me.DordaFenDBDataSet.TransactionsTBL, Me.MBranchToolStripTextBox.Text, Me.MVoucherNameToolStripTextBox.Text, CInt(Me.MInvNoToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TransactionSingleTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellContentClick

    End Sub

    Private Sub TransactionSingleTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellEnter

        Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        ' This runs on every cell entry. It refills TransactionsTBL using the current row's cell 1
        ' as voucher name and cell 2 as invoice number.
        Me.TransactionsTBLTableAdapter.FillByMBranchMVoucherNameMInvNo(Me.DordaFenDBDataSet.TransactionsTBL, MdiMainFrm.branchlbl.Text, Me.TransactionSingleTBLDataGridView.CurrentRow.Cells.Item(1).Value, Me.TransactionSingleTBLDataGridView.CurrentRow.Cells.Item(2).Value)

    End Sub

    Private Sub ProcessBtn_Click(sender As Object, e As EventArgs) Handles ProcessBtn.Click

        For Each dr As DataGridViewRow In TransactionsTBLDataGridView1.Rows
            ' Skips the grid's blank new-entry row, which holds no data.
            If Not dr.IsNewRow Then
                ' The array has one slot per column, indexes 0 to Count-1.
                Dim row As Object() = New Object(TransactionsTBLDataGridView1.Columns.Count - 1) {}
                For i As Integer = 0 To row.Length - 1
                    row(i) = dr.Cells(i).Value
                Next
                ' Values are added by position, so the target grid's columns must be in the same
                ' order.
                MainTransaction2.TransactionsTBLDataGridView.Rows.Add(row)
            End If
        Next

    End Sub

End Class
End Namespace
