' Adds the job card actions to the sales dashboard. Two buttons load pending or partially pending
' job cards of the current branch, and only when their count label is positive. A third button
' opens the shared voucher form to start a new job card. ShowJobCards fills the header grid from
' the company database selected in Form1, then totals and formats the amounts.
Namespace Global.DordaFen
    Partial Class SalesProcessDashboard

        Private Sub Jobcardpview_Click(sender As Object, e As EventArgs) Handles Jobcardpview.Click
            ' A zero, empty or non-numeric count skips the query and shows a message instead.
            If Val(JobCardCountPending.Text) > 0 Then
                ShowJobCards("Non Imported", "Pending Job Card")
            Else
                MsgBox("There is no data")
            End If
        End Sub

        Private Sub JobcardPartView_Click(sender As Object, e As EventArgs) Handles JobcardPartView.Click
            If Val(JobCardCountPartialPending.Text) > 0 Then
                ShowJobCards("Partially Imported", "Partially Pending Job Card")
            Else
                MsgBox("There is no data")
            End If
        End Sub

        ' Lists the branch's job cards of one process status in the transaction panel, as the
        ' proforma invoice views do.
        Private Sub ShowJobCards(status As String, title As String)
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' The caller passes the status, either "Non Imported" or "Partially Imported". Only
            ' "Job Card" vouchers of the branch shown in the main frame are loaded.
            Me.TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, status, MdiMainFrm.branchlbl.Text, "Job Card")

            transactionpnl.Visible = True
            journalpnl.Visible = False

            transactionpnl.Dock = DockStyle.Fill
            TittleLBL.BackColor = Color.DarkGreen
            TotalLBL2.BackColor = Color.DarkGreen
            BlankLBL.BackColor = Color.DarkGreen
            Button7.BackColor = Color.DarkGreen

            Dim amtSUM As String
            amtSUM = 0
            ' Column 5 of each row is added to a total that starts as "0". For example, rows of
            ' 100 and 25.5 give 125.5, and an empty grid gives 0.
            For i = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                amtSUM = amtSUM + TransactionSingleTBLDataGridView.Rows(i).Cells(5).Value
            Next
            TotalLBL2.Text = amtSUM
            Dim DS As String
            ' With a decimal setting of N2, a total of 125.5 is shown as 125.50.
            DS = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            TotalLBL2.Text = String.Format(DS, CDbl(TotalLBL2.Text))
            TotalLBL2.Text = TotalLBL2.Text.Replace(",", String.Empty)
            TittleLBL.Text = title
        End Sub

        Private Sub JobCardAddBtn_Click(sender As Object, e As EventArgs) Handles JobCardAddBtn.Click
            ' The voucher form is one shared instance, so a voucher that is already open is never
            ' replaced.
            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            ' The "Job Card" heading selects the voucher kind and is set after Show.
            MainTransaction2.TittleHead.Text = "Job Card"
            Me.Cursor = Cursors.Default
        End Sub
    End Class
End Namespace
