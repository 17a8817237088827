' Switches this sales dashboard to show proforma invoices for the current branch, filtered by
' process status, and opens related child forms inside the main MDI window. Each view handler
' points the table adapter's connection at a connection string held in another form's text box. It
' then fills the shared dataset table, sums an amount column into a total label and shows the
' transaction panel. The attach handler reads the current row of whichever panel is visible, so a
' panel must be shown first.
Partial Public Class SalesProcessDashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies document name and number from fixed column positions of the visible grid; if both
    ''' panels were visible, the journal block runs second and its values win.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If transactionpnl.Visible = True Then
            AttachDocFrm.MdiParent = MdiMainFrm
            AttachDocFrm.HeadTxt.Text = "Transactions"
            AttachDocFrm.DocNameTxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value
            AttachDocFrm.DocNoTxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value
            AttachDocFrm.Show()
        End If
        If journalpnl.Visible = True Then
            AttachDocFrm.MdiParent = MdiMainFrm
            AttachDocFrm.HeadTxt.Text = "Transactions"
            ' The ledger grid keeps name and number one column earlier than the transaction grid.
            AttachDocFrm.DocNameTxt.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
            AttachDocFrm.DocNoTxt.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value
            AttachDocFrm.Show()
        End If
    End Sub

    Private Sub PIView_Click(sender As Object, e As EventArgs) Handles PIView.Click
        ' Val yields 0 for blank or non-numeric text, so an empty count shows the no-data message.
        If Val(qotcount.Text) > 0 Then
            ' The connection string must be set before the fill, or the adapter queries whatever
            ' connection it last held.
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, "Non Imported", MdiMainFrm.branchlbl.Text, "Proforma Invoice")

            transactionpnl.Visible = True
            journalpnl.Visible = False

            transactionpnl.Dock = DockStyle.Fill
            TittleLBL.BackColor = Color.DarkGreen
            TotalLBL2.BackColor = Color.DarkGreen
            BlankLBL.BackColor = Color.DarkGreen
            Button7.BackColor = Color.DarkGreen

            Dim amtSUM As String
            amtSUM = 0
            ' Adds column 5 of every row; numeric cells 100 and 250.5 give 350.5.
            For i = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                amtSUM = amtSUM + TransactionSingleTBLDataGridView.Rows(i).Cells(5).Value
            Next
            TotalLBL2.Text = amtSUM
            Dim DS As String
            ' Builds a composite format from the decimal-places box; with "N2", 1234.5 becomes
            ' "1,234.50", and the next Replace strips separators to "1234.50".
            DS = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            TotalLBL2.Text = String.Format(DS, CDbl(TotalLBL2.Text))
            TotalLBL2.Text = TotalLBL2.Text.Replace(",", String.Empty)
            TittleLBL.Text = "Pending Proforma Invoice"
        Else
            MsgBox("There is no data")
        End If
    End Sub

    Private Sub PiviewP_Click(sender As Object, e As EventArgs) Handles PiviewP.Click
        ' Same flow as the pending view, but with the partial count and the "Partially Imported"
        ' status.
        If Val(qotpartial.Text) > 0 Then
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, "Partially Imported", MdiMainFrm.branchlbl.Text, "Proforma Invoice")

            transactionpnl.Visible = True
            journalpnl.Visible = False

            transactionpnl.Dock = DockStyle.Fill
            TittleLBL.BackColor = Color.DarkGreen
            TotalLBL2.BackColor = Color.DarkGreen
            BlankLBL.BackColor = Color.DarkGreen
            Button7.BackColor = Color.DarkGreen

            Dim amtSUM As String
            amtSUM = 0
            For i = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                amtSUM = amtSUM + TransactionSingleTBLDataGridView.Rows(i).Cells(5).Value
            Next
            TotalLBL2.Text = amtSUM
            Dim DS As String
            DS = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            TotalLBL2.Text = String.Format(DS, CDbl(TotalLBL2.Text))
            TotalLBL2.Text = TotalLBL2.Text.Replace(",", String.Empty)
            TittleLBL.Text = "Partially Pending Proforma Invoice"
        Else
            MsgBox("There is no data")

        End If
    End Sub

    Private Sub PiViewAdd_Click(sender As Object, e As EventArgs) Handles PiViewAdd.Click
        ' Only one voucher form may be open at a time.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        MainTransaction2.MdiParent = MdiMainFrm
        ' Sizes the voucher 75 pixels narrower and 125 shorter than the MDI parent.
        MainTransaction2.Width = MdiMainFrm.Width - 75
        MainTransaction2.Height = MdiMainFrm.Height - 125
        MainTransaction2.StartPosition = FormStartPosition.CenterScreen
        MainTransaction2.Show()
        MainTransaction2.TittleHead.Text = "Proforma Invoice"
        Me.Cursor = Cursors.Default
    End Sub
End Class
