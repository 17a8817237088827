' Handles the closing and preview choice and the ledger grid of a bill-wise settlement form. The
' close button either opens a journal print preview or skips it, then passes the voucher name back
' to the menu form and closes. Three radio buttons refill the ledger table through the table
' adapter for the party and the current branch, with non-settled, settled or all entries.
' Double-clicking a grid row opens the matching voucher form, but only for rows of the current
' branch.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports DordaFen.MdiMainFrm
Imports System.Drawing.Printing

Partial Public Class BillWiseSettle02
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' Any runtime error jumps to the label at the end and ends the handler silently, so no
        ' message is shown and later steps are skipped.
        On Error GoTo es
        ' The label text is compared exactly, so any other text takes the Else branch.
        If printpermission.Text = "Show Print Preview" Then


            JournalPrintFrm.VcNameTxt.Text = VcNameTxt.Text
            JournalPrintFrm.VcNoTxt.Text = VcNoTxt.Text

            ' ShowDialog blocks until the preview closes, so the voucher name is written back and
            ' this form is closed only after that.
            JournalPrintFrm.ShowDialog()

            MenueFrm.VouvhrTemp.Text = backvouchername.Text


            Me.Close()
        Else

            MenueFrm.VouvhrTemp.Text = backvouchername.Text

            Me.Close()

            ' Only this branch clears the connection pools and restarts the menu timer; the
            ' preview path does neither.
            SqlConnection.ClearAllPools()

            MenueFrm.Timer1.Enabled = True

        End If

es:

    End Sub

    Private Sub partytype_Click(sender As Object, e As EventArgs) Handles partytype.Click


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub printmodetxt_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub LedgerMainTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerMainTBLDataGridView.DoubleClick

        On Error GoTo er
        ' Any error in this handler, such as having no current row, jumps to the end and shows the
        ' error message. Column 2 holds the voucher type; types not listed in either check open nothing.
        If LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value = "Sales" Or LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value = "Cash Memo" Or LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value = "Service Register" Or LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value = "POS" Or LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value = "Sales Return" Or LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value = "Purchase" Or LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value = "Purchase Return" Or LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value = "Local Purchase" Then
            ' Column 3 must equal the branch label on the main form; otherwise a message is shown
            ' and nothing opens.
            If LedgerMainTBLDataGridView.CurrentRow.Cells(3).Value = MdiMainFrm.branchlbl.Text Then
                MainTransaction2.MdiParent = MdiMainFrm
                ' The size is derived from the main form, for example a main form 1366 wide gives
                ' a voucher form 1291 wide.
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                ' The title comes from column 1 and the voucher number from column 5, both set
                ' after the form is shown.
                MainTransaction2.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
                MainTransaction2.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")
                Exit Sub
            End If

        End If

        ' This check runs even after the first one has matched, but one type value cannot be in
        ' both lists, so at most one form opens.
        If LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value = "Journal" Or LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value = "Opening" Then
            If LedgerMainTBLDataGridView.CurrentRow.Cells(3).Value = MdiMainFrm.branchlbl.Text Then
                Journalfrm3.MdiParent = MdiMainFrm
                Journalfrm3.Show()
                Journalfrm3.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
                Journalfrm3.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")
                Exit Sub


            End If
        End If
        Exit Sub
er:
        MsgBox(Err.Description)

    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged

        ' The connection string is copied from the main form before every fill, so the fill uses
        ' its current value. CheckedChanged also fires when a button is unchecked, so switching
        ' buttons runs two fills.
        LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ' Passes five voucher types and the "Non Settled" status, along with the party and branch,
        ' to the adapter query.
        Me.LedgerMainTBLTableAdapter.AllNonSettled(Me.DordaFenDBDataSet.LedgerMainTBL, partynametxt.Text, MdiMainFrm.branchlbl.Text, "Receipt", "Payment", "Journal", "Sales Return", "Purchase Return", "Non Settled")

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.LedgerMainTBLTableAdapter.FillByAllSettled(Me.DordaFenDBDataSet.LedgerMainTBL, partynametxt.Text, MdiMainFrm.branchlbl.Text, "Receipt", "Payment", "Journal", "Sales Return", "Purchase Return", "Settled")

    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ' Passes seven voucher types, including the customer and supplier variants, and no settled
        ' status.
        Me.LedgerMainTBLTableAdapter.FillByAll(Me.DordaFenDBDataSet.LedgerMainTBL, partynametxt.Text, MdiMainFrm.branchlbl.Text, "Receipt", "Payment", "Journal", "Sales Return", "Purchase Return", "Receipt (Customers)", "Payment (Suppliers)")

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub NarrationTXT_TextChanged(sender As Object, e As EventArgs) Handles NarrationTXT.TextChanged

    End Sub

    Private Sub FillByAllToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByAllToolStripButton.Click
        Try
            ' This fill takes every argument from the tool strip boxes and does not reset the
            ' connection string; any failure is shown as a message box.
            Me.LedgerMainTBLTableAdapter.FillByAll(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox2.Text, LedBranchToolStripTextBox2.Text, LedVoucherTypeToolStripTextBox.Text, LedVoucherType2ToolStripTextBox.Text, LedVoucherType3ToolStripTextBox.Text, LedVoucherType4ToolStripTextBox.Text, LedVoucherType5ToolStripTextBox.Text, LedVoucherType6ToolStripTextBox.Text, LedVoucherType7ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub


End Class
