' A form for choosing a stored transaction, viewing its detail lines, and marking those lines as
' "Imported" before saving them back. On load, the table adapters are pointed at the connection
' string held in Form1.DTConText and the lookup tables are filled into DordaFenDBDataSet. Toolbar
' buttons fill the header and detail tables by criteria typed into their text boxes. Entering a
' cell in the header grid reloads and filters the detail grid to that row's invoice and colours
' each detail line by its status in column 62. SelectAllBtn marks lines as imported, and the save
' button writes both tables back through the TableAdapterManager.
Partial Public Class KOTfrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validate pushes any pending control edit into its row, and EndEdit commits the current row
    ''' of each binding source. UpdateAll only sends changes already in the dataset, so without
    ''' these steps a line still being edited would not be saved.
    ''' </summary>
    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TransactionSingleTBLBindingSource.EndEdit()
        Me.TransactionsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub ImportingFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter's connection string is set before its Fill, which connects using it.
        ' TransactionsTBL and TransactionSingleTBL are only pointed at the database here and are
        ' filled later by the toolbar buttons and CellEnter.
        Me.KOTStatusTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.KOTStatusTBLTableAdapter.Fill(Me.DordaFenDBDataSet.KOTStatusTBL)
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Only ledger heads whose type is "Employee" are loaded.
        Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, "Employee")
        Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
        ' The branch comes from the main MDI form's label and feeds the CellEnter queries and
        ' filters.
        BranchCombo.Text = MdiMainFrm.branchlbl.Text

        ' Both grids stay hidden, and re-import stays disabled, until a query or a row selection
        ' gives them something to show.
        Me.TransactionSingleTBLDataGridView.Visible = False
        Me.TransactionsTBLDataGridView1.Visible = False
        Me.ImportAgainBtn.Enabled = False
    End Sub

    Private Sub DeliveryNoteBtn_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ImpQotBtn_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SalesOrderBtn_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub JobcardBtn_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ReceiptNoteBtn_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub PurchaseOrderBtn_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SalesBtn_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ImportingFrm_Activated(sender As Object, e As EventArgs)
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Closes this form without saving, so unsaved status changes stay only in the dataset.
        Me.Close()
    End Sub

    Private Sub FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Click
        Try
            ' Errors from the query are shown in a message box instead of propagating.
            Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, MSVoucherTypeToolStripTextBox.Text, MSParytToolStripTextBox.Text, MSBranchToolStripTextBox.Text, MSProcessStatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TransactionSingleTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellEnter
        Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Reloads the detail table for the selected voucher name (cell 1), the party shown on
        ' MainTransaction2 and the chosen branch.
        Me.TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMBranch(Me.DordaFenDBDataSet.TransactionsTBL, CStr(TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value), MainTransaction2.PartyMain.Text, BranchCombo.Text)
        ' Single quotes are doubled so the filter parses, for example Bob's becomes Bob''s.
        VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and VoucherBranch ='" & BranchCombo.Text.Replace("'", "''") & "'"
        ' Narrows the detail rows to one invoice using the invoice number in cell 2, the voucher
        ' in cell 1 and the branch in cell 4.
        TransactionsTBLBindingSource.Filter = "MInvNo = '" & Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value).Replace("'", "''") & "'and MVoucherName ='" & Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value).Replace("'", "''") & "'and MBranch ='" & Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(4).Value).Replace("'", "''") & "'"
        Me.TransactionsTBLDataGridView1.Visible = True

        Me.ImportAgainBtn.Enabled = True
        ' Moving the binding source moves the grid's CurrentRow, so the loop visits each row in
        ' turn. With 3 rows, RCount is 4 and I2 runs 1 to 3.
        Dim RCount As Integer = TransactionsTBLDataGridView1.RowCount + 1
        TransactionsTBLBindingSource.MoveFirst()
        For I2 As Integer = 1 To Val(RCount) - 1
            Dim ITM As String = CStr(TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value)
            ' Column 62 holds the line's status. Imported lines turn pink, and all others are
            ' reset to white.
            If ITM = "Imported" Then
                TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = Color.Pink
            Else
                TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If

            TransactionsTBLBindingSource.MoveNext()
        Next
        ' Each new selection clears the checkbox and hides re-import until the box is ticked
        ' again.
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
        ' Uses the same row walk as CellEnter. Lines not already marked get "Imported" written
        ' into column 62, and the change stays in the dataset until the save button runs
        ' UpdateAll.
        Dim RCount As Integer = TransactionsTBLDataGridView1.RowCount + 1
        TransactionsTBLBindingSource.MoveFirst()
        For I2 As Integer = 1 To Val(RCount) - 1
            Dim ITM As String = CStr(TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value)
            If ITM <> "Imported" Then
                TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value = "Imported"
            End If

            TransactionsTBLBindingSource.MoveNext()
        Next
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' ImportAgainBtn is visible only while the checkbox is ticked.
        If CheckBox1.Checked = True Then
            ImportAgainBtn.Visible = True
        Else
            ImportAgainBtn.Visible = False
        End If

    End Sub
End Class
