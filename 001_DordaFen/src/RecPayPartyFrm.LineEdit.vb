' Recalculates a voucher grid row and the bill's net total after a cell edit, and maps keys on the
' form to grid navigation, search focus and button handlers. The edit handler reads CellNoTxt to
' learn which column was edited. Edits to cells 13 and 14 drive cells 15 and 16 forward, while an
' edit to cell 16 is worked back into cell 13. Both paths then total column 16 over every row into
' BillAmountNet. Key handling uses the same CellNoTxt value to choose whether Enter moves to the
' next cell or to SearchText2.
Imports System.Data.SqlClient
Partial Public Class RecPayPartyFrm
    Inherits System.Windows.Forms.Form


    Private Sub LedgerVoucherTBLDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerVoucherTBLDataGridView.CellEndEdit


        If CellNoTxt.Text = "13" Or CellNoTxt.Text = "14" Then

            ' Cell 15 is cell 13 times the percentage in cell 14, and cell 16 adds it back: 200 at
            ' 18 gives 36 and 236.
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = (LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value * LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value) / 100
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value + LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value

            Dim sum As String = 0

            For i As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                sum += LedgerVoucherTBLDataGridView.Rows(i).Cells(16).Value
            Next
            BillAmountNet.Text = sum

            ' The pattern takes its format from MdiMainFrm's decimal-places text, and commas are
            ' then stripped so the total holds only digits and a point.
            Dim format As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            BillAmountNet.Text = String.Format(format, CDbl(BillAmountNet.Text))
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", "")

        End If

        If CellNoTxt.Text = "16" Then
            Dim total As String = LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value
            Dim GST As String = LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value
            Dim GSTTotal As String = Val(GST) + 100
            ' Reverses the forward step: 236 at 18 gives 236 / 118 * 100 = 200 in cell 13, and
            ' cell 15 then becomes 36.
            Dim NetAmounts As String = Val(total) / Val(GSTTotal) * 100

            LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value = Val(NetAmounts)
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = (LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value * LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value) / 100


            Dim sum As String = 0

            For i As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                sum += LedgerVoucherTBLDataGridView.Rows(i).Cells(16).Value
            Next
            BillAmountNet.Text = sum

            Dim format As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            BillAmountNet.Text = String.Format(format, CDbl(BillAmountNet.Text))
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", "")

        End If


    End Sub


    Private Sub RecPayFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown


        ' Enter acts as Tab inside the voucher grid except on column 16, where the check below
        ' sends focus to SearchText2 instead.
        If Me.LedgerHeadTblDataGridView.Visible = False And e.KeyCode = Keys.Enter And Me.LedgerVoucherTBLDataGridView.Focused And CellNoTxt.Text <> "16" Then


            SendKeys.Send("{TAB}")
            e.Handled = True

        End If

        ' While the ledger head list is visible and has rows, Enter is passed to AddBtn_Click.
        If LedgerHeadTblDataGridView.Visible = True And Not LedgerHeadTblDataGridView.RowCount = "0" And e.KeyCode = Keys.Enter Then
            AddBtn_Click(sender, e)
        End If

        If Me.LedgerHeadTblDataGridView.Visible = False And e.KeyCode = Keys.Enter And Me.LedgerVoucherTBLDataGridView.Focused And CellNoTxt.Text = "16" Then
            SearchText2.Focus()
        End If

        If e.Control AndAlso e.KeyCode = Keys.F Then
            SearchText2.Focus()
        End If

        ' Up and Down both move focus to the ledger head list, whichever control had it.
        If e.KeyCode = Keys.Down Then
            LedgerHeadTblDataGridView.Focus()
        End If

        If e.KeyCode = Keys.Up Then
            LedgerHeadTblDataGridView.Focus()
        End If

        If e.KeyCode = Keys.Escape Then
            Button4_Click(sender, e)
        End If


    End Sub


    Private Sub MOPClosBtn_Click(sender As Object, e As EventArgs) Handles MOPClosBtn.Click
        GroupBox2.Visible() = False

    End Sub

End Class
