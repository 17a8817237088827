' Event handlers for the sales dashboard form. Buttons load LedgerMainTBL rows for "Sales"
' vouchers into the journal panel and total them: settled, non-settled, or non-settled within an
' age window. Double-clicking a grid opens a voucher or a statement-of-accounts selector, and
' other buttons open blank voucher entry forms. The dashboard handlers copy the connection string
' from Form1.DTConText into the table adapter before filling, and filter by the branch in
' MdiMainFrm.branchlbl. The aged views share DateTimePicker1 and DateTimePicker2 as a date window
' measured from todaypic.
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports QRCoder
Imports System.Drawing.Imaging
Partial Public Class SalesProcessDashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toolstrip query button: passes the raw text of the three toolstrip boxes as status, branch
    ''' and voucher type. Any failure, such as a database error, is shown as a message box instead
    ''' of propagating.
    ''' </summary>
    Private Sub FillByLedStatusLedBranchLedVoucherTypeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByLedStatusLedBranchLedVoucherTypeToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(Me.DordaFenDBDataSet.LedgerMainTBL, LedStatusToolStripTextBox.Text, LedBranchToolStripTextBox.Text, LedVoucherTypeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub settledview_Click(sender As Object, e As EventArgs) Handles settledview.Click
        'INV
        If Val(settledcount.Text) > 0 Then
            ' The adapter connection is re-pointed at the current connection text on every load,
            ' before the fill runs.
            LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(DordaFenDBDataSet.LedgerMainTBL, "Settled", MdiMainFrm.branchlbl.Text, "Sales")

            ' Swaps the transaction panel for the journal panel and docks it to fill the form, so
            ' the filled ledger grid takes the whole view.
            transactionpnl.Visible = False
            journalpnl.Visible = True
            journalpnl.Dock = DockStyle.Fill

            ' DarkSlateGray marks the full settled and non-settled lists; the aged views below use
            ' Crimson instead.
            jontittle.BackColor = Color.DarkSlateGray
            jontottal.BackColor = Color.DarkSlateGray
            Button7.BackColor = Color.DarkSlateGray

            ' The running total is held in a String, and each cell value is added to it with
            ' Visual Basic's late-bound + operator.
            Dim sum As String = 0
            ' Reads the grid rather than the table, so the total depends on
            ' LedgerMainTBLDataGridView showing the rows just filled; column index 7 is the one
            ' summed.
            For i As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                sum += LedgerMainTBLDataGridView.Rows(i).Cells(7).Value
            Next
            jontottal.Text = sum

            ' Builds a composite format from the company decimal setting. For example, the text N2
            ' gives "{0:N2}", which turns 1234.5 into "1,234.50".
            Dim DecFomattConp As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            jontottal.Text = String.Format(DecFomattConp, CDbl(jontottal.Text))
            ' Strips thousands separators after formatting, so the example above is displayed as
            ' "1234.50".
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)
            jontittle.Text = "Settled Invoices"
        Else
            MsgBox("There is no data")
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the settled view, but loads rows whose status is "Non Settled".
    ''' </summary>
    Private Sub nonsettledview_Click(sender As Object, e As EventArgs) Handles nonsettledview.Click
        'INV
        If Val(nonsettlecount.Text) > 0 Then
            LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Sales")

            transactionpnl.Visible = False
            journalpnl.Visible = True
            journalpnl.Dock = DockStyle.Fill

            jontittle.BackColor = Color.DarkSlateGray
            jontottal.BackColor = Color.DarkSlateGray
            Button7.BackColor = Color.DarkSlateGray

            Dim sum As String = 0
            For i As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                sum += LedgerMainTBLDataGridView.Rows(i).Cells(7).Value
            Next
            jontottal.Text = sum

            Dim DecFomattConp As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            jontottal.Text = String.Format(DecFomattConp, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)
            jontittle.Text = "Non Settled Invoices"
        Else
            MsgBox("There is no data")
        End If

    End Sub

    ''' <summary>
    ''' Toolstrip query adding a date range; the two date boxes are passed as text to the
    ''' date-filtered fill.
    ''' </summary>
    Private Sub FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, LedStatusToolStripTextBox1.Text, LedBranchToolStripTextBox1.Text, LedVoucherTypeToolStripTextBox1.Text, LedDateToolStripTextBox.Text, LedDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Aged bucket for non-settled sales older than 90 days; it runs only when the ninetyoneabove
    ''' count is positive.
    ''' </summary>
    Private Sub ninetyoneview_Click(sender As Object, e As EventArgs) Handles ninetyoneview.Click
        If Val(ninetyoneabove.Text) > 0 Then
            ' Both pickers are reset to todaypic first, so the offsets below are measured from
            ' todaypic and not from a window left by an earlier click.
            DateTimePicker1.Value = todaypic.Value
            DateTimePicker2.Value = todaypic.Value
            ' Going back 50000 days (about 137 years) makes the lower bound effectively open. The
            ' window is therefore every date up to 91 days before todaypic.
            DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-50000)
            DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-91)

            LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Filters on the window held in the two pickers, so they must be set before this call.
            LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Sales",
                                    DateTimePicker1.Value, DateTimePicker2.Value)

            transactionpnl.Visible = False
            journalpnl.Visible = True
            journalpnl.Dock = DockStyle.Fill

            ' Crimson distinguishes the overdue age buckets from the DarkSlateGray full lists.
            jontittle.BackColor = Color.Crimson
            jontottal.BackColor = Color.Crimson
            Button7.BackColor = Color.Crimson


            Dim sum As String = 0
            For i As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                sum += LedgerMainTBLDataGridView.Rows(i).Cells(7).Value
            Next
            jontottal.Text = sum

            Dim DecFomattConp As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            jontottal.Text = String.Format(DecFomattConp, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)
            jontittle.Text = "Non Settled Invoices - 91 Days Above"
        Else
            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' Window from 90 to 61 days before todaypic. For example, an invoice dated 75 days earlier
    ''' falls inside it, while one dated 91 days earlier belongs to the bucket above.
    ''' </summary>
    Private Sub sixtyonebtn_Click(sender As Object, e As EventArgs) Handles sixtyonebtn.Click
        If Val(sixtyonetoninety.Text) > 0 Then
            DateTimePicker1.Value = todaypic.Value
            DateTimePicker2.Value = todaypic.Value
            DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-90)
            DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-61)

            LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Sales",
                                    DateTimePicker1.Value, DateTimePicker2.Value)

            transactionpnl.Visible = False
            journalpnl.Visible = True
            journalpnl.Dock = DockStyle.Fill

            jontittle.BackColor = Color.Crimson
            jontottal.BackColor = Color.Crimson
            Button7.BackColor = Color.Crimson

            Dim sum As String = 0
            For i As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                sum += LedgerMainTBLDataGridView.Rows(i).Cells(7).Value
            Next
            jontottal.Text = sum

            Dim DecFomattConp As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            jontottal.Text = String.Format(DecFomattConp, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)
            jontittle.Text = "Non Settled Invoices - 61 to 90 Days"
        Else
            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' Window from 60 to 31 days before todaypic; an invoice 45 days old is counted here.
    ''' </summary>
    Private Sub thirtyonebtn_Click(sender As Object, e As EventArgs) Handles thirtyonebtn.Click
        If Val(thirtyonetosixty.Text) > 0 Then
            DateTimePicker1.Value = todaypic.Value
            DateTimePicker2.Value = todaypic.Value
            DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-60)
            DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-31)

            LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Sales",
                                    DateTimePicker1.Value, DateTimePicker2.Value)

            transactionpnl.Visible = False
            journalpnl.Visible = True
            journalpnl.Dock = DockStyle.Fill

            jontittle.BackColor = Color.Crimson
            jontottal.BackColor = Color.Crimson
            Button7.BackColor = Color.Crimson

            Dim sum As String = 0
            For i As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                sum += LedgerMainTBLDataGridView.Rows(i).Cells(7).Value
            Next
            jontottal.Text = sum

            Dim DecFomattConp As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            jontottal.Text = String.Format(DecFomattConp, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)
            jontittle.Text = "Non Settled Invoices - 31 to 60 Days"
        Else
            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' Window from 30 days before todaypic up to todaypic itself; AddDays(0) keeps the upper bound
    ''' on todaypic.
    ''' </summary>
    Private Sub zerobtn_Click(sender As Object, e As EventArgs) Handles zerobtn.Click
        If Val(zerotothirty.Text) > 0 Then
            DateTimePicker1.Value = todaypic.Value
            DateTimePicker2.Value = todaypic.Value
            DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-30)
            DateTimePicker2.Value = DateTimePicker2.Value.AddDays(0)

            LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Sales",
                                    DateTimePicker1.Value, DateTimePicker2.Value)

            transactionpnl.Visible = False
            journalpnl.Visible = True
            journalpnl.Dock = DockStyle.Fill

            jontittle.BackColor = Color.Crimson
            jontottal.BackColor = Color.Crimson
            Button7.BackColor = Color.Crimson

            Dim sum As String = 0
            For i As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                sum += LedgerMainTBLDataGridView.Rows(i).Cells(7).Value
            Next
            jontottal.Text = sum

            Dim DecFomattConp As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            jontottal.Text = String.Format(DecFomattConp, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)
            jontittle.Text = "Non Settled Invoices - 0 to 30 Days"
        Else
            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' CInt on the invoice number text throws for empty or non-numeric input; the Catch shows that
    ''' message instead of running the query.
    ''' </summary>
    Private Sub FillByMVoucherNameMPartyMInvNoMBranchToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMInvNoMBranch(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox.Text, MPartyToolStripTextBox.Text, CInt(MInvNoToolStripTextBox.Text), MBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub TransactionSingleTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' On Error GoTo L0 makes any failure, such as no current row or a database error, silently
    ''' skip the reload.
    ''' </summary>
    Private Sub TransactionSingleTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellEnter
        On Error GoTo L0
        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Loads the transaction lines for the voucher in the current row: cell 2 gives the voucher
        ' name and cell 3 the invoice number, limited to the active branch.
        TransactionsTBLTableAdapter.FillByMVoucherNameMInvNoMBranch(DordaFenDBDataSet.TransactionsTBL, TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value, TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value, MdiMainFrm.branchlbl.Text)
L0:
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        Me.Close()
    End Sub


    ''' <summary>
    ''' One-shot timer: it runs the calculation handler once, then disables itself so later ticks do
    ''' nothing.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        CalcBtn_Click(sender, e)
        Timer1.Enabled = False
    End Sub

    Private Sub TotalLBL_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' MainTransaction2 is a single shared form instance, so only one voucher can be open at a
    ''' time; a visible instance blocks the request.
    ''' </summary>
    Private Sub qotadd_Click(sender As Object, e As EventArgs) Handles qotadd.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        ' Sizes the voucher 75 pixels narrower and 125 pixels shorter than the MDI parent. The
        ' heading is written after Show; the four "add" handlers differ only in this heading text.
        MainTransaction2.MdiParent = MdiMainFrm
        MainTransaction2.Width = MdiMainFrm.Width - 75
        MainTransaction2.Height = MdiMainFrm.Height - 125
        MainTransaction2.StartPosition = FormStartPosition.CenterScreen
        MainTransaction2.Show()
        MainTransaction2.TittleHead.Text = "Quotation"
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub salesorderadd_Click(sender As Object, e As EventArgs) Handles salesorderadd.Click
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
        MainTransaction2.TittleHead.Text = "Sales Order"
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub dnadd_Click(sender As Object, e As EventArgs) Handles dnadd.Click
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
        MainTransaction2.TittleHead.Text = "Delivery Note"
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub invoiceadd_Click(sender As Object, e As EventArgs) Handles invoiceadd.Click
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
        MainTransaction2.TittleHead.Text = "Sales"
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Receipt entry uses RecPayFrm with the same single-instance check, but keeps that form's own
    ''' size.
    ''' </summary>
    Private Sub addreceipt_Click(sender As Object, e As EventArgs) Handles addreceipt.Click
        If RecPayFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        RecPayFrm.MdiParent = MdiMainFrm
        RecPayFrm.Show()
        RecPayFrm.TittleHead.Text = "Receipt"
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TransactionSingleTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TransactionSingleTBLDataGridView.DoubleClick
        ' RowCount is compared with the string "0" through implicit conversion, so an empty grid
        ' does nothing on double-click.
        If TransactionSingleTBLDataGridView.RowCount = "0" Then
        Else
            ' Opens the selected existing voucher. The heading comes from cell 2 (voucher name)
            ' and TempVcno from cell 3 (number). Unlike the add buttons, there is no check for an
            ' already visible voucher.
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value
            MainTransaction2.TempVcno.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value
        End If

    End Sub

    Private Sub TransactionsTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Reads the current row of TransactionSingleTBLDataGridView, not of the grid that was
    ''' double-clicked. The voucher opened is therefore the one selected in the single-transaction
    ''' grid.
    ''' </summary>
    Private Sub TransactionsTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TransactionsTBLDataGridView.DoubleClick
        If TransactionSingleTBLDataGridView.RowCount = "0" Then
        Else
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value
            MainTransaction2.TempVcno.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value
        End If

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub LedgerMainTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMainTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Before opening the statement-of-accounts selector, looks up the user's "Statement Of
    ''' Accounts" view permission in UsrPrmiss.
    ''' </summary>
    Private Sub LedgerMainTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerMainTBLDataGridView.DoubleClick


        con21.ConnectionString = Form1.DTConText.Text
        ' The shared connection is closed first if already open, so Open does not fail on a
        ' connection left open elsewhere.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Statement Of Accounts'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        ' The query runs once here without using its result, and again below through the reader
        ' that is actually read.
        cmd21.ExecuteNonQuery()
        Dim PValues As String
        Dim reader As SqlDataReader = cmd21.ExecuteReader

        ' Only the first matching row is read. If the user has no row, PValues stays Nothing,
        ' which is not "Block", so access continues.
        If reader.Read Then
            PValues = reader.Item(0).ToString
        End If
        ' Closing the connection also ends the open reader.
        con21.Close()
        If PValues = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        Else
            ' The "POS" package closes this whole dashboard, not just the request, after the
            ' message.
            If MdiMainFrm.PackageLBL.Text = "POS" Then
                MsgBox("For accessing this feature, Required to upgrade your package.")
                Me.Close()
                Exit Sub
            End If
            StatementOfAccSelectorFRm.MdiParent = MdiMainFrm
            StatementOfAccSelectorFRm.Show()
            ' Passes cell 3 of the current ledger row to the selector's search box after the
            ' selector is shown.
            StatementOfAccSelectorFRm.LrdSrchTxt.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(3).Value
        End If

    End Sub

    Private Sub FillByMVoucherNameMInvNoMBranchToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByMVoucherNameMInvNoMBranchToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameMInvNoMBranch(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox1.Text, CInt(MInvNoToolStripTextBox1.Text), MBranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub refreshBtn_Click(sender As Object, e As EventArgs) Handles refreshBtn.Click
        ' Counts down because disposing a child control removes it from Me.Controls. Counting up
        ' would shift the indexes and skip controls.
        For i As Integer = Me.Controls.Count - 1 To 0 Step -1
            Me.Controls(i).Dispose()
        Next
        ' After the controls are disposed and the collection cleared, InitializeComponent rebuilds
        ' the designer layout. The load handler then refills it, so the form returns to its
        ' just-opened state.
        Me.Controls.Clear()
        InitializeComponent()
        SalesProcessDashboard_Load(e, e)
    End Sub

End Class
