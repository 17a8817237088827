' Shows ledger balances on the receipt/payment form, each computed as total debit minus total
' credit for one ledger name within the current branch. ViewStkBtn_Click runs SUM queries directly
' over the shared con and cmd fields and writes the result to QtyDisplay. It takes the ledger name
' from the head grid, or from a voucher grid column chosen by the voucher type. BalanceBtn_Click
' instead fills the dataset through the table adapter, filters it by date range and sums the grid
' rows into Button13. The remaining handlers open MDI child forms, toggle party columns, report
' grid data errors and use a timer to defer loading after a voucher number is typed.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Partial Public Class RecPayFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents LedgerMainTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerMainTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter
    ''' <summary>
    ''' Its text is the ledger name that BalanceBtn_Click loads and filters on.
    ''' </summary>
    Friend WithEvents Accounts As System.Windows.Forms.ComboBox
    Friend WithEvents QtyDisplay As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LedgerMainTBLDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button13 As System.Windows.Forms.Button
    ''' <summary>
    ''' DateTimePicker1 and DateTimePicker2 give the lower and upper dates of the balance filter,
    ''' inserted as their display text.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Party As System.Windows.Forms.CheckBox
    Friend WithEvents LedLedgerNameToolStripTextBox As System.Windows.Forms.ToolStripTextBox

    ''' <summary>
    ''' Only moves the focus to SearchText2.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SearchText2.Focus()

    End Sub
    ''' <summary>
    ''' Has up to three independent blocks, and each block that runs overwrites QtyDisplay. The
    ''' head-grid block runs when that grid is visible, and at most one of the Receipt and Payment
    ''' blocks can run, since both test the same label. So a matching voucher block replaces the
    ''' head-grid figure.
    ''' </summary>
    Private Sub ViewStkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sno As String
        Dim sno1 As String
        Dim sno2 As String
        Dim sno3 As String
        Dim sno4 As String
        Dim sno5 As String
        Cursor = Cursors.WaitCursor
        If LedgerHeadTblDataGridView.Visible = True Then
            ' Any failure in this block, such as having no current row or failing to connect,
            ' jumps to L0 and leaves QtyDisplay as it was.
            On Error GoTo L0
            con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
            ' Closing first keeps Open from being called on an already open connection, which
            ' would throw.
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text

            cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedLedgerName = @LedLedgerName"
            cmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@LedLedgerName", Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
            ' The SELECT runs here with its result discarded, and runs again through ExecuteReader
            ' below to read the sum.
            cmd.ExecuteNonQuery()

            Dim dr As SqlDataReader = cmd.ExecuteReader()
            If dr.Read() Then
                sno = dr.Item(0).ToString()
            End If

            ' The reader is not closed itself. Closing the connection ends it, so the next command
            ' can run on the same connection.
            con.Close()

            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text

            cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedLedgerName = @LedLedgerName"
            cmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@LedLedgerName", Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
            cmd.ExecuteNonQuery()

            Dim dr1 As SqlDataReader = cmd.ExecuteReader()
            If dr1.Read() Then
                sno1 = dr1.Item(0).ToString()
            End If

            con.Close()
            ' Val treats a NULL sum, where no rows matched, as 0. For example, debits of 500 and
            ' 200 with one credit of 150 give 700 - 150 = 550.
            QtyDisplay.Text = Val(sno) - Val(sno1)

L0:
        End If

        ' Takes the ledger name from column 8 of the current voucher row. The Payment block uses
        ' column 9, and otherwise repeats the same debit-minus-credit steps.
        If VoucherTypeLabel1.Text = "Receipt" Then
            On Error GoTo L1
            con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text

            cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedLedgerName = @LedLedgerName"
            cmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@LedLedgerName", Convert.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value))
            cmd.ExecuteNonQuery()

            Dim dr As SqlDataReader = cmd.ExecuteReader()
            If dr.Read() Then
                sno2 = dr.Item(0).ToString()
            End If

            con.Close()

            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text

            cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedLedgerName = @LedLedgerName"
            cmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@LedLedgerName", Convert.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value))
            cmd.ExecuteNonQuery()

            Dim dr1 As SqlDataReader = cmd.ExecuteReader()
            If dr1.Read() Then
                sno3 = dr1.Item(0).ToString()
            End If

            con.Close()
            QtyDisplay.Text = Val(sno2) - Val(sno3)

L1:
        End If
        If VoucherTypeLabel1.Text = "Payment" Then
            On Error GoTo L2
            con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text

            cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedLedgerName = @LedLedgerName"
            cmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@LedLedgerName", Convert.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value))
            cmd.ExecuteNonQuery()

            Dim dr As SqlDataReader = cmd.ExecuteReader()
            If dr.Read() Then
                sno4 = dr.Item(0).ToString()
            End If

            con.Close()

            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text

            cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedLedgerName = @LedLedgerName"
            cmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@LedLedgerName", Convert.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value))
            cmd.ExecuteNonQuery()

            Dim dr1 As SqlDataReader = cmd.ExecuteReader()
            If dr1.Read() Then
                sno5 = dr1.Item(0).ToString()
            End If

            con.Close()
            QtyDisplay.Text = Val(sno4) - Val(sno5)

L2:
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub
    ''' <summary>
    ''' Writes "Suppliers" or "Customers" to MdiMainFrm.VCTemp before PartyHead is shown as an MDI
    ''' child, depending on the voucher type. Any other voucher type does nothing.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        If VoucherTypeLabel1.Text = "Payment" Then
            Cursor = Cursors.WaitCursor
            MdiMainFrm.VCTemp.Text = "Suppliers"
            PartyHead.MdiParent = MdiMainFrm
            PartyHead.Show()
            Cursor = Cursors.Default
        End If
        If VoucherTypeLabel1.Text = "Receipt" Then
            Cursor = Cursors.WaitCursor
            MdiMainFrm.VCTemp.Text = "Customers"
            PartyHead.MdiParent = MdiMainFrm
            PartyHead.Show()
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Loads every row for the Accounts ledger and then narrows the binding source by date, ledger
    ''' and branch. The balance is taken from the rows the grid then shows, with column 1 summed as
    ''' debits and column 2 as credits.
    ''' </summary>
    Private Sub BalanceBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Cursor = Cursors.WaitCursor
        LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, Accounts.Text)
        ' Single quotes in the ledger name are doubled so the filter expression still parses. The
        ' name test repeats the adapter's ledger selection, and the date and branch tests do the
        ' narrowing.
        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'and LedDate <='" + DateTimePicker2.Text + "'and LedLedgerName ='" + Accounts.Text.Replace("'", "''") + "'and LedBranch ='" + MdiMainFrm.branchlbl.Text + "'"
        Dim balpurchaser As String
        Dim purchaseramt As String = 0
        Dim purchaseramt1 As String

        ' For example, column 1 values of 100 and 40 with a column 2 value of 30 give 140 - 30 =
        ' 110 on Button13.
        For i = 0 To LedgerMainTBLDataGridView1.RowCount - 1
            purchaseramt = purchaseramt + LedgerMainTBLDataGridView1.Rows(i).Cells(1).Value
        Next
        balpurchaser = purchaseramt
        purchaseramt1 = 0
        For i = 0 To LedgerMainTBLDataGridView1.RowCount - 1
            purchaseramt1 = purchaseramt1 + LedgerMainTBLDataGridView1.Rows(i).Cells(2).Value
        Next
        purchaseramt1 = purchaseramt1
        Button13.Text = CDbl(balpurchaser) - CDbl(purchaseramt1)

        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shows or hides Panel4 together with voucher grid columns 13 to 15, so they always appear as
    ''' one set.
    ''' </summary>
    Private Sub Party_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Party.Checked Then
            Panel4.Visible = True
            LedgerVoucherTBLDataGridView.Columns(13).Visible = True
            LedgerVoucherTBLDataGridView.Columns(14).Visible = True
            LedgerVoucherTBLDataGridView.Columns(15).Visible = True
        Else
            Panel4.Visible = False
            LedgerVoucherTBLDataGridView.Columns(13).Visible = False
            LedgerVoucherTBLDataGridView.Columns(14).Visible = False
            LedgerVoucherTBLDataGridView.Columns(15).Visible = False
        End If
    End Sub

    Private Sub FillByLedLedgerNameToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' A failing fill is reported in a message box rather than passed up to the caller.
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form first, then clears every SqlClient connection pool, then re-enables
    ''' MenueFrm.Timer1.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Me.Close()
        SqlClient.SqlConnection.ClearAllPools()
        MenueFrm.Timer1.Enabled = True
    End Sub
    Private Sub LedgerVoucherTBLDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles LedgerVoucherTBLDataGridView.DataError
        ' Context is tested flag by flag, so a value that combines several flags shows each
        ' matching message.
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

        ' Only a ConstraintException sets error text on the row and cell and marks the exception
        ' as not to be thrown. Other exceptions get the context messages above.
        If (TypeOf (e.Exception) Is ConstraintException) Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"
            MsgBox("error")
            e.ThrowException = False
        End If
    End Sub

    ''' <summary>
    ''' An empty voucher number does nothing, and any other text starts the deferred load.
    ''' </summary>
    Private Sub VcNoTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VcNoTxt.TextChanged
        If VcNoTxt.Text = "" Then
        Else
            loadclktimer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs the load once and then stops the timer. Enabling a timer that is already running does
    ''' not restart it, so a burst of typing loads one interval after its first change.
    ''' </summary>
    Private Sub loadclktimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadclktimer.Tick
        LoadBtn_Click(sender, e)
        loadclktimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens VoucherActivity as a child of the MDI main form.
    ''' </summary>
    Private Sub VCActivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VCActivity.Click
        VoucherActivity.MdiParent = MdiMainFrm
        VoucherActivity.Show()
    End Sub
End Class
