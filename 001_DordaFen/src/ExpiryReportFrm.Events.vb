' Shows batches by expiry or packing date, with each batch's stock balance in the chosen branch.
' Load points the three table adapters at the connection text from Form1, fills the tables, binds
' the branch list and starts Timer1, whose single tick runs ViewReport_Click; Button6 starts the
' timer again. Entering a batch cell filters the transaction grid to that batch and branch and
' sums its in and out columns into the stock boxes. Panel2 drags the form, and SearchText2 filters
' batches by the chosen search mode.
Partial Class ExpiryReportFrm

    Private Sub ExpiryReportFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection strings must be set before the Fill calls below so that every table loads
        ' from the database named by Form1.
        BatchHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl)
        BatchHeadTableAdapter.Fill(DordaFenDBDataSet.BatchHead)
        TransactionsTBLTableAdapter.Fill(DordaFenDBDataSet.TransactionsTBL)
        ' Bound here, once the form has its binding context: on Mono a combo bound in
        ' InitializeComponent before it has one never lists the branches.
        BranchCmb.DisplayMember = "BranchName"
        BranchCmb.DataSource = BranchHeadTblBindingSource
        ItemSearchModeComboBox.Text = "Batch Code Search"
        ' Preselects the main form's branch. The combo can be changed only while the main form's
        ' branch label is enabled.
        BranchCmb.Text = MdiMainFrm.branchlbl.Text
        If MdiMainFrm.branchlbl.Enabled = True Then BranchCmb.Enabled = True Else BranchCmb.Enabled = False
        StockClassCmb.Text = "Expiry Date"
        ' One tick of Timer1 loads the report.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Validate commits the focused control's edit and EndEdit commits the current batch row, so
    ''' UpdateAll sees it when it writes every changed table of the data set.
    ''' </summary>
    Private Sub BatchHeadBindingNavigatorSaveItem_Click(sender As Object, e As System.EventArgs) Handles BatchHeadBindingNavigatorSaveItem.Click
        Validate()
        BatchHeadBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(DordaFenDBDataSet)
    End Sub

    Private Sub BatchHeadDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BatchHeadDataGridView.CellContentClick
    End Sub

    Private Sub BatchHeadDataGridView_CellEnter(sender As System.Object, e As DataGridViewCellEventArgs) Handles BatchHeadDataGridView.CellEnter
        ' The transaction grid then lists only rows with this batch's item code (cell 0) and batch
        ' code (cell 2) in the selected branch, so the sums below cover just this batch.
        TransactionsTBLBindingSource.Filter = "MItemCode = '" + BatchHeadDataGridView.CurrentRow.Cells(0).Value + "'and MBranch ='" + BranchCmb.Text + "'and MBatchCode ='" + BatchHeadDataGridView.CurrentRow.Cells(2).Value + "'"
        Dim stockIn As String
        stockIn = "0"
        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            stockIn = CStr(stockIn + TransactionsTBLDataGridView.Rows(i).Cells(29).Value)
        Next
        StkInTxt.Text = stockIn
        Dim stockOut As String
        stockOut = "0"
        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            stockOut = CStr(stockOut + TransactionsTBLDataGridView.Rows(i).Cells(30).Value)
        Next
        StkOutTxt.Text = stockOut
        AvailableQtyTxt.Text = CStr(Val(StkInTxt.Text) - Val(StkOutTxt.Text))
        ' Inward voucher types add the entered quantity and outward types subtract it: with 100
        ' in, 30 out and 5 entered, Purchase gives 75 and Sales gives 65. Any other voucher type
        ' leaves AvailableQtyEntered as it was.
        If MdiMainFrm.VoucherTypeTextBox.Text = "Purchase" Or MdiMainFrm.VoucherTypeTextBox.Text = "Receipt Note" Or MdiMainFrm.VoucherTypeTextBox.Text = "Stock Adjustment IN" Or MdiMainFrm.VoucherTypeTextBox.Text = "Opening Stock" Or MdiMainFrm.VoucherTypeTextBox.Text = "Sales Return" Then
            AvailableQtyEntered.Text = CStr(Val(StkInTxt.Text) - Val(StkOutTxt.Text) + Val(EnterdQty.Text))
        End If
        If MdiMainFrm.VoucherTypeTextBox.Text = "Sales" Or MdiMainFrm.VoucherTypeTextBox.Text = "Job Card" Or MdiMainFrm.VoucherTypeTextBox.Text = "Stock Adjustment OUT" Or MdiMainFrm.VoucherTypeTextBox.Text = "Delivery Note" Or MdiMainFrm.VoucherTypeTextBox.Text = "Purchase Return" Or MdiMainFrm.VoucherTypeTextBox.Text = "Stock Transfer" Then
            AvailableQtyEntered.Text = CStr(Val(StkInTxt.Text) - Val(StkOutTxt.Text) - Val(EnterdQty.Text))
        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Close()
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Timer1.Enabled = True
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' Stores the cursor's offset from the form's corner. For example, form Left 100 and cursor
        ' X 150 give mousex 50, and MouseMove keeps that offset so the form follows the cursor.
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub Panel2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag = True Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Refresh()
    End Sub

    Private Sub SearchText2_TextChanged(sender As System.Object, e As System.EventArgs) Handles SearchText2.TextChanged
        ' The chosen mode picks the column, and the text may match anywhere in it. A mode that is
        ' not listed leaves the filter unchanged, and any error from the filter expression is
        ' ignored.
        Try
            If ItemSearchModeComboBox.Text = "Item Name Search" Then
                BatchHeadBindingSource.Filter = "BatchItemName Like '%" + SearchText2.Text + "%'"
            End If
            If ItemSearchModeComboBox.Text = "Item Code Search" Then
                BatchHeadBindingSource.Filter = "BatchItemCode Like '%" + SearchText2.Text + "%'"
            End If
            If ItemSearchModeComboBox.Text = "Barcode Scan" Then
                BatchHeadBindingSource.Filter = "BatchItemBarcode Like '%" + SearchText2.Text + "%'"
            End If
            If ItemSearchModeComboBox.Text = "Def Language Search" Then
                BatchHeadBindingSource.Filter = "BatchItemNameOlang Like '%" + SearchText2.Text + "%'"
            End If
            If ItemSearchModeComboBox.Text = "Batch Code Search" Then
                BatchHeadBindingSource.Filter = "BatchCode Like '%" + SearchText2.Text + "%'"
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Load and Refresh start the timer; one tick loads the report.
        Timer1.Enabled = False
        ViewReport_Click(sender, e)
    End Sub
End Class
