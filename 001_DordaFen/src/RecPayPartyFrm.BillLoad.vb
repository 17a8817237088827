' Loads the ledger entries of the party picked in the voucher grid, colours each entry by its
' settlement status, and shows the sum of their outstanding column as a formatted total. The timer
' tick does all of this once and then switches itself off. The other handlers show or hide detail
' columns and reset the partial-payment panel. They also open the voucher activity window, run a
' status-filtered fill from toolbar text boxes, and lock search, add and navigation controls while
' a settled total is nonzero. The Alter checkbox decides both whether only non-settled entries are
' loaded and whether navigation controls take part in that locking.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Partial Public Class RecPayPartyFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Outstanding2LBL As System.Windows.Forms.Label
    Friend WithEvents DetailsChk As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These toolbar text boxes supply, in order, the ledger name, branch, seven voucher types and
    ''' status passed to FillByAllStatus.
    ''' </summary>
    Friend WithEvents LedLedgerNameToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedBranchToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedVoucherTypeToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedVoucherType2ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedVoucherType3ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedVoucherType4ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedVoucherType5ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedVoucherType6ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedVoucherType7ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedStatusToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox

    ''' <summary>
    ''' Reads the current row of the voucher grid, so it needs a row to be selected when the grid is
    ''' not empty.
    ''' </summary>
    Private Sub billloadtimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles billloadtimer.Tick
        Dim Tots As String
        Dim formt As String

        Dim Row As Integer 'determines the row
        If LedgerVoucherTBLDataGridView.RowCount <> 0 Then
            'if there are no rows in the grid it does not run the loops and if condition that follows.

            If Alter.Checked = True Then 'It Filters All transactions regardless of the status
                ' The party name comes from column 8 for customer receipts and column 9 for
                ' supplier payments. With any other label text no fill happens, and the ledger
                ' grid keeps whatever it held before.
                If VoucherTypeLabel1.Text = "Receipt (Customers)" Then
                    ' The connection string is set again before each fill, so it always takes the
                    ' main form's current text.
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text ' connecting to the database
                    Me.LedgerMainTBLTableAdapter.FillByAll(Me.DordaFenDBDataSet.LedgerMainTBL, LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value, MdiMainFrm.branchlbl.Text, "Receipt", "Payment", "Journal", "Sales Return", "Purchase Return", "Receipt (Customers)", "Payment (Suppliers)")

                End If
                If VoucherTypeLabel1.Text = "Payment (Suppliers)" Then
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text ' connecting to the database
                    Me.LedgerMainTBLTableAdapter.FillByAll(Me.DordaFenDBDataSet.LedgerMainTBL, LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value, MdiMainFrm.branchlbl.Text, "Receipt", "Payment", "Journal", "Sales Return", "Purchase Return", "Receipt (Customers)", "Payment (Suppliers)")

                End If

            Else ' It filters out non settled vouchers

                If VoucherTypeLabel1.Text = "Receipt (Customers)" Then
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text ' connecting to the database
                    ' Same seven voucher types as the unfiltered fill, plus the status value "Non
                    ' Settled".
                    Me.LedgerMainTBLTableAdapter.FillByAllStatus(Me.DordaFenDBDataSet.LedgerMainTBL, LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value, MdiMainFrm.branchlbl.Text, "Receipt", "Payment", "Journal", "Sales Return", "Purchase Return", "Receipt (Customers)", "Payment (Suppliers)", "Non Settled")
                End If
                If VoucherTypeLabel1.Text = "Payment (Suppliers)" Then
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text ' connecting to the database
                    Me.LedgerMainTBLTableAdapter.FillByAllStatus(Me.DordaFenDBDataSet.LedgerMainTBL, LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value, MdiMainFrm.branchlbl.Text, "Receipt", "Payment", "Journal", "Sales Return", "Purchase Return", "Receipt (Customers)", "Payment (Suppliers)", "Non Settled")
                End If
            End If

            Dim Rowcnt As Integer 'determines the row 
            Rowcnt = 0
            For Rowcnt = 0 To (LedgerMainTBLDataGridView.RowCount - 1)

                ' Column 16 holds the status. Any value other than "Settled", empty included, gets
                ' the non-settled colour. The colour is taken from the swatch control's BackColor
                ' and applied as the text colour.
                If LedgerMainTBLDataGridView.Rows(Rowcnt).Cells(16).Value = "Settled" Then
                    'determines if the current value in the cell state if it is settled then it fills the datagriedview
                    'with settled coleor backgroun.
                    LedgerMainTBLDataGridView.Rows(Rowcnt).DefaultCellStyle.ForeColor = SettledColor.BackColor

                Else

                    LedgerMainTBLDataGridView.Rows(Rowcnt).DefaultCellStyle.ForeColor = nonsettledcolor.BackColor

                End If
            Next


        End If
        ' Tots is a String, so each addition converts it to a number and stores the result back as
        ' text. For example, "0" plus 12.5 gives "12.5", and adding 7.5 then gives "20". The sum
        ' runs even when the voucher grid is empty and covers whatever rows the ledger grid holds.
        Tots = 0
        For Row = 0 To (LedgerMainTBLDataGridView.RowCount - 1)
            Tots = Tots + LedgerMainTBLDataGridView.Rows(Row).Cells(15).Value
        Next
        Outstanding2LBL.Text = Tots
        ' The pattern is built from the company decimal-places text. If that text were N2, 1234.5
        ' would format as "1,234.50" and then become "1234.50" once the group separator is removed
        ' on the next line.
        formt = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Outstanding2LBL.Text = String.Format(formt, CDbl(Outstanding2LBL.Text))
        Outstanding2LBL.Text = Outstanding2LBL.Text.Replace(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        ' Turning the timer off makes each enable produce exactly one load.
        billloadtimer.Enabled = False
    End Sub

    Private Sub PartialTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartialTxt.TextChanged
    End Sub

    ''' <summary>
    ''' Hides the partial-payment panel and puts the partial amount back to "0".
    ''' </summary>
    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Panel2.Visible = False

        PartialTxt.Text = "0"

    End Sub

    Private Sub VCActivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        VoucherActivity.MdiParent = MdiMainFrm
        VoucherActivity.Show()
    End Sub

    ''' <summary>
    ''' Columns 1, 7, 8 and 14 are shown or hidden together, following the checkbox.
    ''' </summary>
    Private Sub DetailsChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If DetailsChk.Checked Then
            LedgerMainTBLDataGridView.Columns(1).Visible = True
            LedgerMainTBLDataGridView.Columns(7).Visible = True
            LedgerMainTBLDataGridView.Columns(8).Visible = True
            LedgerMainTBLDataGridView.Columns(14).Visible = True
        Else
            LedgerMainTBLDataGridView.Columns(1).Visible = False
            LedgerMainTBLDataGridView.Columns(7).Visible = False
            LedgerMainTBLDataGridView.Columns(8).Visible = False
            LedgerMainTBLDataGridView.Columns(14).Visible = False
        End If
    End Sub

    Private Sub FillByAllStatusToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Any failure of the fill is shown as a message box instead of being raised further.
            Me.LedgerMainTBLTableAdapter.FillByAllStatus(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox4.Text, LedBranchToolStripTextBox3.Text, LedVoucherTypeToolStripTextBox3.Text, LedVoucherType2ToolStripTextBox3.Text, LedVoucherType3ToolStripTextBox3.Text, LedVoucherType4ToolStripTextBox3.Text, LedVoucherType5ToolStripTextBox3.Text, LedVoucherType6ToolStripTextBox1.Text, LedVoucherType7ToolStripTextBox1.Text, LedStatusToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SettledTot_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Val reads only a leading number, so empty or non-numeric text counts as 0 and unlocks
        ' the controls. A value such as "150.00" locks them.
        If Val(SettledTot.Text) <> 0 Then
            SearchText2.Enabled = False
            AddBtn.Enabled = False
            ' When Alter is checked, the load, voucher-number and move buttons are left as they
            ' are in both branches.
            If Alter.Checked = False Then
                LoadBtn.Enabled = False
                VcNoTxt.Enabled = False
                MoveForwordBtn.Enabled = False
                MoveBackBtn.Enabled = False

            End If

        Else
            SearchText2.Enabled = True
            AddBtn.Enabled = True
            If Alter.Checked = False Then
                LoadBtn.Enabled = True
                VcNoTxt.Enabled = True
                MoveForwordBtn.Enabled = True
                MoveBackBtn.Enabled = True
            End If
        End If
    End Sub
End Class
