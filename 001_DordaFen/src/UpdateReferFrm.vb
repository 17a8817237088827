Public Class UpdateReferFrm
    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TransactionSingleTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub UpdateReferFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This must come before Fill, which reads through this connection.
        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        Me.LedgerMainTBLTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerMainTBL)
        Me.TransactionSingleTBLTableAdapter.Fill(Me.DordaFenDBDataSet.TransactionSingleTBL)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MsgBox("Updation Will Take Few Minutes, Please Wait Untile Finish")
        Dim RwCnt As Integer
        Me.Cursor = Cursors.WaitCursor
        Button2.Enabled = False
        ' The loop runs RowCount times. With 5 rows, RwCnt is 6 and i goes from 1 to 5.
        RwCnt = TransactionSingleTBLDataGridView.RowCount + 1
        TransactionSingleTBLBindingSource.MoveFirst()
        For i As Integer = 1 To Val(RwCnt) - 1
            ' The ledger lines go back to the first before they are filtered: Mono keeps the old
            ' position when the filter leaves fewer lines, and the move from it fails.
            LedgerMainTBLBindingSource.MoveFirst()
            ' Cells 0 to 3 follow the grid's column order: voucher name, type, branch and invoice
            ' number. Quotes are doubled so an apostrophe stays inside the literal; the number column
            ' is compared as a number.
            LedgerMainTBLBindingSource.Filter = "LedVoucherName = '" & Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(0).Value).Replace("'", "''") & "'and LedVoucherType ='" & Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and LedBranch ='" & Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value).Replace("'", "''") & "'and LedVoucherNumber =" & Val(Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value))
            Dim RwleCnt As Integer
            RwleCnt = LedgerMainTBLDataGridView.RowCount + 1
            For le As Integer = 1 To Val(RwleCnt) - 1
                ' An empty reference leaves the ledger row's cheque number as it was.
                If MSReferenceTextBox.Text <> "" Then
                    LedChqNoTextBox.Text = MSReferenceTextBox.Text
                    ' Mono does not pull a bound box into its row when the position moves, as .NET does.
                    WriteBoundBoxes(Me, LedgerMainTBLBindingSource)
                End If


                LedgerMainTBLBindingSource.MoveNext()

            Next
            TransactionSingleTBLBindingSource.MoveNext()
        Next
        ' Commits the last text box edit to its row before only the ledger table is saved.
        Me.Validate()
        LedgerMainTBLBindingSource.EndEdit()
        LedgerMainTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        MsgBox("Updated")
        Me.Cursor = Cursors.Default
        Me.Close()
    End Sub
End Class
