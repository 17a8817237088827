' Extends the journal form: typing a voucher number arms a timer whose tick runs the load button's
' handler once. Grid data errors are reported by context, and constraint failures are flagged on
' the row. A voucher activity window opens inside the main MDI frame.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Partial Public Class JournalAdvFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents loadclictimer As System.Windows.Forms.Timer

    Private Sub LedgerVoucherTBLDataGridView_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles LedgerVoucherTBLDataGridView.DataError
        ' Context is a set of flags, so one error can show more than one of these messages.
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


        ' Only constraint violations are marked on the row and cell and kept from being rethrown;
        ' other exceptions leave ThrowException as it stands.
        If (TypeOf (e.Exception) Is ConstraintException) Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"
            MsgBox("error")
            e.ThrowException = False
        End If
    End Sub
    Private Sub loadclictimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles loadclictimer.Tick
        LoadBtn_Click(sender, e)
        ' Switching the timer off after the load means each arming gives a single load rather than
        ' a repeating one.
        loadclictimer.Enabled = False
    End Sub
    Private Sub VcNoTxt_TextChanged(sender As Object, e As EventArgs) Handles VcNoTxt.TextChanged
        ' An empty box arms nothing, while any non-empty text, even one typed digit, starts the
        ' timer.
        If VcNoTxt.Text = "" Then
        Else
            loadclictimer.Enabled = True
        End If
    End Sub

    Private Sub VCActivity_Click(sender As Object, e As EventArgs) Handles VCActivity.Click
        VoucherActivity.MdiParent = MdiMainFrm
        VoucherActivity.Show()
    End Sub

End Class
