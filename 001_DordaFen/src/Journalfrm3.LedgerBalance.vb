' Computes ledger balances from the database and routes the user to related forms. Each balance
' handler refills the ledger table for a chosen ledger and narrows it by date range and branch
' through the binding source filter. It then sums two grid columns and shows their difference on a
' button. A timer defers loading after the voucher number changes, and closing the form clears
' connection pools and re-enables the menu form's timer.
Imports System.Data.SqlClient

Partial Public Class Journalfrm3
    Inherits System.Windows.Forms.Form

    Friend WithEvents BillAsignedPNL As System.Windows.Forms.Panel
    Friend WithEvents loadclicktimer As System.Windows.Forms.Timer

    Private Sub BalanceBtn_Click(sender As Object, e As EventArgs) Handles BalanceBtn.Click
        Cursor = Cursors.WaitCursor

        ' The adapter takes its connection string from text held on the main MDI form, so that
        ' text must be set before any fill runs.
        LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        LedgerMainTBLTableAdapter.FillByLedLedgerName(DordaFenDBDataSet.LedgerMainTBL, PayFromCombo.Text)
        ' Single quotes in the ledger and branch names are doubled so they cannot end the filter's
        ' string literals; the date picker texts go in as they are.
        LedgerMainTBLBindingSource.Filter = "LedDate >= '" & DateTimePicker1.Text & "'and LedDate <='" & DateTimePicker2.Text & "'and LedLedgerName ='" & PayFromCombo.Text.Replace("'", "''") & "'and LedBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        Dim i As String
        i = 0
        ' The grid is read after the filter is set, so these sums cover only the rows it then
        ' shows; with no rows both sums stay 0.
        For j As Integer = 0 To LedgerMainTBLDataGridView1.RowCount - 1
            i += LedgerMainTBLDataGridView1.Rows(j).Cells(1).Value
        Next
        Dim r As String
        r = 0
        For co As Integer = 0 To LedgerMainTBLDataGridView1.RowCount - 1
            r += LedgerMainTBLDataGridView1.Rows(co).Cells(2).Value
        Next
        ' Balance is the column 1 total minus the column 2 total: rows of 100 and 50 in column 1
        ' and 30 in column 2 give 120.
        Button13.Text = CDbl(i) - CDbl(r)
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same balance calculation as BalanceBtn_Click, but it uses LedgerCombo and shows the result
    ''' on Button2.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Cursor = Cursors.WaitCursor

        LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, LedgerCombo.Text)
        LedgerMainTBLBindingSource.Filter = "LedDate >= '" & DateTimePicker1.Text & "'and LedDate <='" & DateTimePicker2.Text & "'and LedLedgerName ='" & LedgerCombo.Text.Replace("'", "''") & "'and LedBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        Dim i As String
        i = 0
        For j As Integer = 0 To LedgerMainTBLDataGridView1.RowCount - 1
            i += LedgerMainTBLDataGridView1.Rows(j).Cells(1).Value
        Next
        Dim r As String
        r = 0
        For co As Integer = 0 To LedgerMainTBLDataGridView1.RowCount - 1
            r += LedgerMainTBLDataGridView1.Rows(co).Cells(2).Value
        Next
        Button2.Text = CDbl(i) - CDbl(r)
        Cursor = Cursors.Default
    End Sub

    Private Sub LedgerVoucherTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerVoucherTBLDataGridView.DoubleClick
        ' Returns when no row is current, so the cell reads below always have a row.
        If LedgerVoucherTBLDataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' The edit form is opened as an MDI child, with dates taken from this form and the date
        ' and cheque fields locked. Only cells 8, 9, 12 and 13 of the selected row are copied into
        ' it.
        JournalEditFrm.MdiParent = MdiMainFrm
        JournalEditFrm.Show()
        JournalEditFrm.VCDate.Enabled = False
        JournalEditFrm.PostingDate.Enabled = False
        JournalEditFrm.VCDate.Value = VCDate.Value
        JournalEditFrm.PostingDate.Value = PostingDate.Value
        JournalEditFrm.ChqNoTxt.Enabled = False
        JournalEditFrm.PayFromCombo.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
        JournalEditFrm.LedgerCombo.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
        JournalEditFrm.DescriptionTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
        JournalEditFrm.AmountTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value


    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Me.Close()
        ' Clears every pooled SqlClient connection in the process, not only this form's.
        SqlConnection.ClearAllPools()
        MenueFrm.Timer1.Enabled = True

    End Sub


    Private Sub LedgerVoucherTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerVoucherTBLDataGridView.CellContentClick

    End Sub

    Private Sub LedgerVoucherTBLDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles LedgerVoucherTBLDataGridView.DataError

        ' Context is a flag set, so one error can raise several message boxes.
        If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then
            MessageBox.Show("Commit error")
        End If
        If (e.Context And DataGridViewDataErrorContexts.CurrentCellChange) <> 0 Then
            MessageBox.Show("Cell change")
        End If
        If (e.Context And DataGridViewDataErrorContexts.Parsing) <> 0 Then
            MessageBox.Show("parsing error")
        End If
        If (e.Context And DataGridViewDataErrorContexts.LeaveControl) <> 0 Then
            MessageBox.Show("leave control error")
        End If

        ' Only constraint errors mark the row and cell and stop the exception; other errors keep
        ' whatever ThrowException value they arrived with.
        If (TypeOf (e.Exception) Is ConstraintException) Then
            Dim view As DataGridView = DirectCast(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

            MsgBox("error")
            e.ThrowException = False
        End If

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        BillAsignedPNL.Visible = False
    End Sub


    Private Sub loadclicktimer_Tick(sender As Object, e As EventArgs) Handles loadclicktimer.Tick
        ' Runs the load once, then stops the timer so it does not repeat until the voucher number
        ' changes again.
        LoadBtn_Click(sender, e)
        loadclicktimer.Enabled = False
    End Sub

    Private Sub VcNoTxt_TextChanged(sender As Object, e As EventArgs) Handles VcNoTxt.TextChanged
        ' A non-empty voucher number starts the timer, so loading happens on a later tick rather
        ' than inside the keystroke handler.
        If VcNoTxt.Text <> "" Then
            loadclicktimer.Enabled = True
        End If
    End Sub


    Private Sub VCActivity_Click(sender As Object, e As EventArgs) Handles VCActivity.Click
        VoucherActivity.MdiParent = MdiMainFrm
        VoucherActivity.Show()

    End Sub


End Class
