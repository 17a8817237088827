' Drives a sales dashboard's drill-down views and voucher shortcuts. Each count-backed view button
' runs only when its count label parses above zero. It then points a table adapter at the
' connection string in Form1.DTConText and fills a typed dataset table for the branch in
' MdiMainFrm.branchlbl. It shows either the transaction panel or the journal panel docked to fill,
' recolors the header, totals a grid column into a label and sets a title. The ageing buttons
' first turn todaypic into a date window held in DateTimePicker1 and DateTimePicker2. Add and
' double-click handlers reuse shared forms as MDI children of MdiMainFrm.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Namespace Global.DordaFen
Partial Public Class SalesProcessDashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Val reads the leading number of the count label and gives 0 for empty or non-numeric text,
    ''' so such a label falls through to the "There is no data" message. The fill selects delivery
    ''' notes with status "Partially Imported" for the current branch into TransactionSingleTBL. The
    ''' total below reads the grid right after the fill, so it relies on the grid reflecting the
    ''' refilled table.
    ''' </summary>
    Private Sub partialdnbtn_Click(sender As Object, e As EventArgs) Handles partialdnbtn.Click
        If Val(partialdn.Text) > 0 Then
            ' The connection string is copied in before each fill, so the query goes to whichever
            ' database Form1.DTConText names at click time.
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, "Partially Imported", MdiMainFrm.branchlbl.Text, "Delivery Note")
            transactionpnl.Visible = True
            journalpnl.Visible = False
            transactionpnl.Dock = System.Windows.Forms.DockStyle.Fill
            ' DarkRed marks the delivery-note view, while the ledger views use DarkSlateGray or
            ' Crimson on their own header labels and on Button7.
            TittleLBL.BackColor = Color.DarkRed
            TotalLBL2.BackColor = Color.DarkRed
            BlankLBL.BackColor = Color.DarkRed
            Button7.BackColor = Color.DarkRed
            Dim Strdat As String
            Dim k As String
            Dim x As Integer
            ' Strdat holds the running total of column 5 as text, starting at "0". When a cell
            ' holds a number, + converts the text to Double, adds, and the sum is stored back as
            ' text: cells 10.5 and 4 give "0", "10.5", "14.5".
            Strdat = 0
            For x = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                Strdat = Strdat + TransactionSingleTBLDataGridView.Rows(x).Cells(5).Value
            Next
            TotalLBL2.Text = Strdat
            ' The format pattern is built from the decimal-places text in MdiMainFrm. If that text
            ' were N2 the pattern is {0:N2}, and 1234.5 becomes "1,234.50" under a culture that
            ' groups digits with commas.
            k = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ' CDbl parses the label text back to Double with the current culture before it is
            ' formatted.
            TotalLBL2.Text = String.Format(k, CDbl(TotalLBL2.Text))
            ' Removing commas strips the group separators, so the example ends as "1234.50".
            TotalLBL2.Text = TotalLBL2.Text.Replace(",", String.Empty)
            TittleLBL.Text = "Partially Pending Delivery Notes"
        Else

            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' The three filters come straight from the toolstrip text boxes, and any failure, including
    ''' database errors, is shown in a message box rather than raised. The connection string is not
    ''' reassigned here, so the adapter uses whatever it last held.
    ''' </summary>
    Private Sub FillByLedStatusLedBranchLedVoucherTypeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedStatusLedBranchLedVoucherTypeToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(Me.DordaFenDBDataSet.LedgerMainTBL, Me.LedStatusToolStripTextBox.Text, Me.LedBranchToolStripTextBox.Text, Me.LedVoucherTypeToolStripTextBox.Text)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the delivery-note view but on the ledger: status "Settled" and voucher type
    ''' "Sales". The journal panel is shown in place of the transaction panel, and the total comes
    ''' from column 7 of the ledger grid.
    ''' </summary>
    Private Sub settledview_Click(sender As Object, e As EventArgs) Handles settledview.Click
        If Val(settledcount.Text) > 0 Then
            LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(Me.DordaFenDBDataSet.LedgerMainTBL, "Settled", MdiMainFrm.branchlbl.Text, "Sales")
            transactionpnl.Visible = False
            journalpnl.Visible = True
            journalpnl.Dock = System.Windows.Forms.DockStyle.Fill
            jontittle.BackColor = Color.DarkSlateGray
            jontottal.BackColor = Color.DarkSlateGray
            Button7.BackColor = Color.DarkSlateGray
            Dim Strdat As String
            Dim k As String
            Dim x As Integer
            Strdat = 0
            For x = 0 To LedgerMainTBLDataGridView.RowCount - 1
                Strdat = Strdat + LedgerMainTBLDataGridView.Rows(x).Cells(7).Value
            Next
            jontottal.Text = Strdat
            k = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            jontottal.Text = String.Format(k, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)
            jontittle.Text = "Settled Invoices"
        Else
            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' Matches the settled view except for the "Non Settled" status filter, the title, and the
    ''' nonsettlecount gate.
    ''' </summary>
    Private Sub nonsettledview_Click(sender As Object, e As EventArgs) Handles nonsettledview.Click
        If Val(nonsettlecount.Text) > 0 Then
            LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(Me.DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Sales")
            transactionpnl.Visible = False
            journalpnl.Visible = True
            journalpnl.Dock = System.Windows.Forms.DockStyle.Fill
            jontittle.BackColor = Color.DarkSlateGray
            jontottal.BackColor = Color.DarkSlateGray
            Button7.BackColor = Color.DarkSlateGray
            Dim Strdat As String
            Dim k As String
            Dim x As Integer
            Strdat = 0
            For x = 0 To LedgerMainTBLDataGridView.RowCount - 1
                Strdat = Strdat + LedgerMainTBLDataGridView.Rows(x).Cells(7).Value
            Next
            jontottal.Text = Strdat
            k = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            jontottal.Text = String.Format(k, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)
            jontittle.Text = "Non Settled Invoices"
        Else
            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' Date variant of the toolstrip filter. The two date boxes go in as text, so errors from
    ''' converting them or running the query surface in the message box.
    ''' </summary>
    Private Sub FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, Me.LedStatusToolStripTextBox1.Text, Me.LedBranchToolStripTextBox1.Text, Me.LedVoucherTypeToolStripTextBox1.Text, Me.LedDateToolStripTextBox.Text, Me.LedDate2ToolStripTextBox.Text)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ninetyoneview_Click(sender As Object, e As EventArgs) Handles ninetyoneview.Click
        If Val(ninetyoneabove.Text) > 0 Then
            ' Both pickers are reset to todaypic before offsetting, so each bound is measured from
            ' today and not from the previous view's window. Here the window runs from today minus
            ' 50000 days (about 137 years, an effectively open start) to today minus 91 days.
            DateTimePicker1.Value = todaypic.Value
            DateTimePicker2.Value = todaypic.Value
            DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-50000)
            DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-91)
            LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Non-settled sales ledger rows are filtered by branch, with the two picker values as
            ' the date range. The rest repeats the non-settled view with Crimson headers.
            LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Sales", DateTimePicker1.Value, DateTimePicker2.Value)
            transactionpnl.Visible = False
            journalpnl.Visible = True
            journalpnl.Dock = System.Windows.Forms.DockStyle.Fill
            jontittle.BackColor = Color.Crimson
            jontottal.BackColor = Color.Crimson
            Button7.BackColor = Color.Crimson
            Dim Strdat As String
            Dim k As String
            Dim x As Integer
            Strdat = 0
            For x = 0 To LedgerMainTBLDataGridView.RowCount - 1
                Strdat = Strdat + LedgerMainTBLDataGridView.Rows(x).Cells(7).Value
            Next
            jontottal.Text = Strdat
            k = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            jontottal.Text = String.Format(k, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)
            jontittle.Text = "Non Settled Invoices - 91 Days Above"
        Else
            MsgBox("There is no data")
        End If
    End Sub

    Private Sub sixtyonebtn_Click(sender As Object, e As EventArgs) Handles sixtyonebtn.Click
        If Val(sixtyonetoninety.Text) > 0 Then
            DateTimePicker1.Value = todaypic.Value
            DateTimePicker2.Value = todaypic.Value
            ' Window is today minus 90 days to today minus 61 days, starting one day after the
            ' 91-days-above window ends.
            DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-90)
            DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-61)
            LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Sales", DateTimePicker1.Value, DateTimePicker2.Value)
            transactionpnl.Visible = False
            journalpnl.Visible = True
            journalpnl.Dock = System.Windows.Forms.DockStyle.Fill
            jontittle.BackColor = Color.Crimson
            jontottal.BackColor = Color.Crimson
            Button7.BackColor = Color.Crimson
            Dim Strdat As String
            Dim k As String
            Dim x As Integer
            Strdat = 0
            For x = 0 To LedgerMainTBLDataGridView.RowCount - 1
                Strdat = Strdat + LedgerMainTBLDataGridView.Rows(x).Cells(7).Value
            Next
            jontottal.Text = Strdat
            k = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            jontottal.Text = String.Format(k, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)
            jontittle.Text = "Non Settled Invoices - 61 to 90 Days"
        Else
            MsgBox("There is no data")
        End If
    End Sub

    Private Sub thirtyonebtn_Click(sender As Object, e As EventArgs) Handles thirtyonebtn.Click
        If Val(thirtyonetosixty.Text) > 0 Then
            DateTimePicker1.Value = todaypic.Value
            DateTimePicker2.Value = todaypic.Value
            ' Window is today minus 60 days to today minus 31 days, adjoining the 61-to-90 window.
            DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-60)
            DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-31)
            LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Sales", DateTimePicker1.Value, DateTimePicker2.Value)
            transactionpnl.Visible = False
            journalpnl.Visible = True
            journalpnl.Dock = System.Windows.Forms.DockStyle.Fill
            jontittle.BackColor = Color.Crimson
            jontottal.BackColor = Color.Crimson
            Button7.BackColor = Color.Crimson
            Dim Strdat As String
            Dim k As String
            Dim x As Integer
            Strdat = 0
            For x = 0 To LedgerMainTBLDataGridView.RowCount - 1
                Strdat = Strdat + LedgerMainTBLDataGridView.Rows(x).Cells(7).Value
            Next
            jontottal.Text = Strdat
            k = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            jontottal.Text = String.Format(k, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)
            jontittle.Text = "Non Settled Invoices - 31 to 60 Days"
        Else
            MsgBox("There is no data")
        End If
    End Sub

    Private Sub zerobtn_Click(sender As Object, e As EventArgs) Handles zerobtn.Click
        If Val(zerotothirty.Text) > 0 Then
            DateTimePicker1.Value = todaypic.Value
            DateTimePicker2.Value = todaypic.Value
            DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-30)
            ' AddDays(-0) leaves the end at today, so the window is today minus 30 days to today.
            DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-0)
            LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Sales", DateTimePicker1.Value, DateTimePicker2.Value)
            transactionpnl.Visible = False
            journalpnl.Visible = True
            journalpnl.Dock = System.Windows.Forms.DockStyle.Fill
            jontittle.BackColor = Color.Crimson
            jontottal.BackColor = Color.Crimson
            Button7.BackColor = Color.Crimson
            Dim Strdat As String
            Dim k As String
            Dim x As Integer
            Strdat = 0
            For x = 0 To LedgerMainTBLDataGridView.RowCount - 1
                Strdat = Strdat + LedgerMainTBLDataGridView.Rows(x).Cells(7).Value
            Next
            jontottal.Text = Strdat
            k = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            jontottal.Text = String.Format(k, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)
            jontittle.Text = "Non Settled Invoices - 0 to 30 Days"
        Else
            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' The invoice number text is converted to Nullable(Of Integer) before the call. Empty or
    ''' non-numeric text throws a cast exception, which the Catch shows instead of running the
    ''' query.
    ''' </summary>
    Private Sub FillByMVoucherNameMPartyMInvNoMBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMInvNoMBranch(Me.DordaFenDBDataSet.TransactionsTBL, Me.MVoucherNameToolStripTextBox.Text, Me.MPartyToolStripTextBox.Text, CType(Me.MInvNoToolStripTextBox.Text, System.Nullable(Of Integer)), Me.MBranchToolStripTextBox.Text)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TransactionSingleTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Entering a cell in the header grid loads that row's detail lines into TransactionsTBL, keyed
    ''' by voucher name in column 2, invoice number in column 3 and the branch. On Error GoTo allout
    ''' skips any failure, such as no current row while the grid is empty or being refilled, and
    ''' leaves the detail table as it was.
    ''' </summary>
    Private Sub TransactionSingleTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellEnter
        On Error GoTo allout
        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionsTBLTableAdapter.FillByMVoucherNameMInvNoMBranch(Me.DordaFenDBDataSet.TransactionsTBL, TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value, TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value, MdiMainFrm.branchlbl.Text)

allout:
    End Sub

    ''' <summary>
    ''' Button7 only closes the dashboard; the view handlers recolor it to match the active panel
    ''' header.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' One-shot timer: the calculation runs first and the timer is disabled afterwards. If
    ''' CalcBtn_Click throws, the timer stays enabled and the next tick tries again.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        CalcBtn_Click(sender, e)
        Timer1.Enabled = False
    End Sub

    Private Sub TotalLBL_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub qotadd_Click(sender As Object, e As EventArgs) Handles qotadd.Click
        ' MainTransaction2 is one shared form instance, so a visible one is left alone and the
        ' user is asked to close it rather than having its voucher replaced.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")

        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            ' Sized from the MDI parent: a 1400 by 900 parent gives a 1325 by 775 child. The title
            ' is written only after Show.
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Quotation"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The sales order, delivery note and sales invoice shortcuts repeat the quotation steps and
    ''' differ only in the TittleHead text.
    ''' </summary>
    Private Sub salesorderadd_Click(sender As Object, e As EventArgs) Handles salesorderadd.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")

        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Sales Order"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub dnadd_Click(sender As Object, e As EventArgs) Handles dnadd.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")

        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Delivery Note"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub invoiceadd_Click(sender As Object, e As EventArgs) Handles invoiceadd.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")

        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            ' Invoices use the title "Sales", the same voucher type string that the ledger views
            ' filter on.
            MainTransaction2.TittleHead.Text = "Sales"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Receipts use the shared RecPayFrm with the same visibility check, but keep that form's own
    ''' size and start position.
    ''' </summary>
    Private Sub addreceipt_Click(sender As Object, e As EventArgs) Handles addreceipt.Click
        If RecPayFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")

        Else
            Me.Cursor = Cursors.WaitCursor
            RecPayFrm.MdiParent = MdiMainFrm
            RecPayFrm.Show()
            RecPayFrm.TittleHead.Text = "Receipt"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub TransactionSingleTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TransactionSingleTBLDataGridView.DoubleClick
        ' RowCount is compared with the text "0", which late binding converts to a number. The
        ' voucher type and number come from columns 2 and 3. An open voucher is not replaced.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        ElseIf (TransactionSingleTBLDataGridView.RowCount <> "0") Then
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            ' Show comes before the title and TempVcno are written, so the voucher values arrive
            ' after the form has loaded.
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value
            MainTransaction2.TempVcno.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value
        Else

        End If
    End Sub

    Private Sub TransactionsTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Double-clicking the detail grid reads the row count and current row of
    ''' TransactionSingleTBLDataGridView. It therefore opens the header voucher selected there, not
    ''' anything taken from the clicked detail row.
    ''' </summary>
    Private Sub TransactionsTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TransactionsTBLDataGridView.DoubleClick
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        ElseIf (TransactionSingleTBLDataGridView.RowCount <> "0") Then
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value
            MainTransaction2.TempVcno.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value
        Else

        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LedgerMainTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMainTBLDataGridView.CellContentClick

    End Sub

    Private Sub LedgerMainTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerMainTBLDataGridView.DoubleClick


        ' A permission check runs before the statement form opens. con21 receives the current
        ' connection string, is closed if left open, and is reopened for a fresh query.
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Looks up the PView setting on the Statement Of Accounts voucher for the user group in
        ' MdiMainFrm.UsergroupLBL. The user group is bound as a parameter; the voucher name is a
        ' literal.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Statement Of Accounts'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UsergroupLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim asd As String
        Dim dr21 = cmd21.ExecuteReader
        ' Only the first row is read. With no matching row asd stays Nothing, which VB compares as
        ' an empty string, so the check below passes and access is granted.
        If dr21.Read Then
            asd = dr21.Item(0).ToString()
        End If
        con21.Close()
        ' Only the exact text "Block" denies access; any other PView value allows it.
        If asd = "Block" Then
            MsgBox("User permission denied.")
        Else
            ' On the POS package the message is followed by closing this dashboard itself, not
            ' just by refusing the action.
            If MdiMainFrm.PackageLBL.Text = "POS" Then
                MsgBox("For accessing this feature, Required to upgrade your package.")
                Me.Close()
            Else
                StatementOfAccSelectorFRm.MdiParent = MdiMainFrm
                StatementOfAccSelectorFRm.Show()
                ' Column 3 of the current ledger row goes into the selector's search box, written
                ' after Show so that the form is already loaded.
                StatementOfAccSelectorFRm.LrdSrchTxt.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(3).Value
            End If
        End If
    End Sub
End Class
End Namespace
