' Builds a batch report filtered to a date range on either expiry or packing date. The second
' option first recalculates every batch's stock from the transactions grid, writes the balance and
' an in-stock flag into the batch rows, then filters by the date range plus BatchMRP being 1. A
' timer closes the form once if the current user's permission row reads "Block".
Imports System.ComponentModel

Partial Public Class ExpiryReportFrm
    Inherits System.Windows.Forms.Form

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click


        PictureBox1.Visible = False

        If RadioButton1.Checked = True Then

            If StockClassCmb.Text = "Expiry Date" Then
                ' Both bounds are inclusive, and the dates are compared as the quoted text of the
                ' two date controls.
                Me.BatchHeadBindingSource.Filter = "BatchExpiry >= '" & NewDate.Text & "'and BatchExpiry <='" & DateTimePicker1.Text & "'"
            Else
                Me.BatchHeadBindingSource.Filter = "BatchPackingDate >= '" & NewDate.Text & "'and BatchPackingDate <='" & DateTimePicker1.Text & "'"
            End If
            ' Sorts the filtered rows ascending by the fourth grid column.
            Me.BatchHeadDataGridView.Sort(Me.BatchHeadDataGridView.Columns(3), ListSortDirection.Ascending)

        Else

            ' Every batch is recalculated, also those an earlier view's filter hid.
            Me.BatchHeadBindingSource.RemoveFilter()
            ' The loop runs RowCount times: with 4 rows, RwC is 5 and Z goes from 1 to 4.
            Dim RwC As Integer = Me.BatchHeadDataGridView.RowCount + 1
            Me.BatchHeadBindingSource.MoveFirst()
            Dim Z As Integer
            For Z = 1 To Val(RwC) - 1

                ' Narrows transactions to the current batch's item code, the selected branch and
                ' its batch code, so the loops below read only that batch's movements.
                Me.TransactionsTBLBindingSource.Filter = "MItemCode = '" & Me.BatchHeadDataGridView.CurrentRow.Cells(0).Value & "'and MBranch ='" & Me.BranchCmb.Text & "'and MBatchCode ='" & Me.BatchHeadDataGridView.CurrentRow.Cells(2).Value & "'"

                Dim GT As String
                GT = "0"
                For d = 0 To Me.TransactionsTBLDataGridView.RowCount - 1

                    ' Column 29 values are accumulated as stock in and column 30 values as stock
                    ' out.
                    GT = GT + Me.TransactionsTBLDataGridView.Rows(d).Cells(29).Value

                Next

                StkInTxt.Text = GT
                Dim GT1 As String
                GT1 = "0"
                For d = 0 To Me.TransactionsTBLDataGridView.RowCount - 1

                    GT1 = GT1 + Me.TransactionsTBLDataGridView.Rows(d).Cells(30).Value

                Next

                StkOutTxt.Text = GT1
                AvailableQtyTxt.Text = Val(StkInTxt.Text) - Val(StkOutTxt.Text)

                Me.BatchHeadDataGridView.CurrentRow.Cells(6).Value = Val(StkInTxt.Text) - Val(StkOutTxt.Text)
                ' For example, 10 in and 10 out gives 0, so the flag becomes "0".
                If Val(AvailableQtyTxt.Text) <= 0 Then
                    Me.BatchHeadDataGridView.CurrentRow.Cells(5).Value = "0"
                Else
                    Me.BatchHeadDataGridView.CurrentRow.Cells(5).Value = "1"
                End If

                ' Moving advances CurrentRow, which the next pass reads.
                Me.BatchHeadBindingSource.MoveNext()

            Next

            Me.BatchHeadBindingSource.MoveFirst()
            ' With a single batch no move commits its row, so its stock values are committed here
            ' for the filter below to see them.
            Me.BatchHeadBindingSource.EndEdit()

            If StockClassCmb.Text = "Expiry Date" Then
                Me.BatchHeadBindingSource.Filter = "BatchExpiry >= '" & NewDate.Text & "'and BatchExpiry <='" & DateTimePicker1.Text & "'and BatchMRP ='" & Val(1) & "'"
            Else
                Me.BatchHeadBindingSource.Filter = "BatchPackingDate >= '" & NewDate.Text & "'and BatchPackingDate <='" & DateTimePicker1.Text & "'and BatchMRP ='" & Val(1) & "'"
            End If

            Me.BatchHeadDataGridView.Sort(Me.BatchHeadDataGridView.Columns(3), ListSortDirection.Ascending)

        End If


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Any error jumps to L0, so the timer is disabled and the check runs only once.
        On Error GoTo L0
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='Expiry Report'"

        ' Guards against no permission row matching the user and voucher.
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Me.Close()
        End If
L0:
        Timer2.Enabled = False
    End Sub

End Class
