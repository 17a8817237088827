' Handles the grid and filter events of the import form, working on the DordaFenDBDataSet tables
' through their table adapters and binding sources. Toolbar buttons fill TransactionSingleTBL or
' TransactionsTBL from the typed-in filter values. Entering a cell in the single-transaction grid
' loads the matching detail rows, narrows both binding sources to the selected row, and colours
' each detail row by the status in column 62. SelectAllBtn then marks every detail row "Imported".
' CheckBox1 decides whether ImportAgainBtn is shown.
Partial Public Class ImportingFrm
    Inherits System.Windows.Forms.Form

    Private Sub TransactionSingleTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellContentClick

    End Sub

    Private Sub TransactionsTBLDataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView1.CellContentClick

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub ImportingFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ' Runs on every activation, so the shape again spans the whole form from its top-left
        ' corner.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()


    End Sub

    Private Sub FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Click
        Try
            ' Any exception from the fill is shown in a message box instead of propagating out of
            ' the click handler.
            Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, MSVoucherTypeToolStripTextBox.Text, MSParytToolStripTextBox.Text, MSBranchToolStripTextBox.Text, MSProcessStatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub TransactionSingleTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellEnter
        ' The connection string is reset from Form1's text box before every fill, so the adapter
        ' uses whatever that box holds at the moment of cell entry.
        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Only the voucher name comes from the selected row. The party and branch come from other
        ' forms' controls.
        TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMBranch(DordaFenDBDataSet.TransactionsTBL, CStr(TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value), MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)

        ' Appending an empty string gives Replace a String to work on. Doubling single quotes
        ' keeps the filter expression valid, so O'Brien becomes 'O''Brien'.
        VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & (TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value & "").Replace("'", "''") & "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        ' Narrows the detail grid to the invoice number (cell 2), voucher name (cell 1) and branch
        ' (cell 4) of the selected row.
        TransactionsTBLBindingSource.Filter = "MInvNo = '" & (TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value & "").Replace("'", "''") & "'and MVoucherName ='" & (TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value & "").Replace("'", "''") & "'and MBranch ='" & (TransactionSingleTBLDataGridView.CurrentRow.Cells(4).Value & "").Replace("'", "''") & "'"

        TransactionsTBLDataGridView1.Visible = True


        ProcessBtn.Enabled = True
        ImportAgainBtn.Enabled = True
        Dim n As Integer
        ' n is RowCount+1 and the loop runs to n-1, so it runs once per grid row. Moving the
        ' binding source makes CurrentRow follow each row in turn.
        n = TransactionsTBLDataGridView1.RowCount + 1
        TransactionsTBLBindingSource.MoveFirst()
        For x = 1 To Val(n) - 1
            ' Rows whose column 62 reads "Imported" turn pink, and all other rows turn white.
            Select Case CStr(TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value)
                Case "Imported"
                    TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = Color.Pink
                Case Else
                    TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End Select
            TransactionsTBLBindingSource.MoveNext()
        Next
        ' If the box was checked, unchecking it fires CheckedChanged, which hides the button. The
        ' next line still hides it when the box was already unchecked and no event fires.
        CheckBox1.Checked = False
        ImportAgainBtn.Visible = False


    End Sub

    Private Sub FillByMSVoucherTypeMSParytMSBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSVoucherTypeMSParytMSBranchToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, MSVoucherTypeToolStripTextBox1.Text, MSParytToolStripTextBox1.Text, MSBranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub FillByMVoucherNameMPartyMBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMVoucherNameMPartyMBranchToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMBranch(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox1.Text, MPartyToolStripTextBox1.Text, MBranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ShowItemsBtn_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub SelectAllBtn_Click(sender As Object, e As EventArgs) Handles SelectAllBtn.Click

        Dim n As Integer
        n = TransactionsTBLDataGridView1.RowCount + 1
        TransactionsTBLBindingSource.MoveFirst()
        ' Walks the rows the same way as the cell-enter handler and leaves the binding source on
        ' the last row.
        For x = 1 To Val(n) - 1
            Select Case CStr(TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value)
                Case "Imported"

                Case Else
                    ' Writes the status through the grid cell, so only rows not already marked are
                    ' changed.
                    TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value = "Imported"
            End Select

            TransactionsTBLBindingSource.MoveNext()
        Next

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' ImportAgainBtn is visible only while the box is checked.
        If CheckBox1.Checked Then
            ImportAgainBtn.Visible = True
        Else
            ImportAgainBtn.Visible = False
        End If
    End Sub
End Class
