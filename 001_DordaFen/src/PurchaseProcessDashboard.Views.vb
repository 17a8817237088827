' Drill-down handlers for a purchase dashboard. Each view button first checks its count label,
' then reloads a typed dataset table through a table adapter and shows one of two panels. The
' adapter always gets the connection string from Form1.DTConText and the branch from
' MdiMainFrm.branchlbl. Ageing buttons build a date range by offsetting DateTimePicker1 and
' DateTimePicker2 from todaypic, and the handlers then add up one grid column into a total label.
' Entering a cell in the header grid reloads its detail lines. Double-clicks and add buttons open
' the shared MainTransaction2, RecPayFrm or the statement selector as MDI children of MdiMainFrm.
Imports System.Data.SqlClient

Partial Public Class PurchaseProcessDashboard
    Inherits System.Windows.Forms.Form

    Private Sub partialdnbtn_Click(sender As Object, e As EventArgs) Handles partialdnbtn.Click
        ' Val reads leading digits and returns 0 for blank or non-numeric text, so an empty count
        ' label shows the message instead of running the query; "3" gives 3 and the view opens.
        If Val(partialdn.Text) > 0 Then
            ' The connection string is assigned again before every fill, so the adapter follows
            ' whatever Form1.DTConText holds at click time rather than a value fixed at load.
            Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Loads receipt-note headers with status "Partially Imported" for the current branch
            ' into TransactionSingleTBL, which feeds TransactionSingleTBLDataGridView, the grid
            ' summed below.
            Me.TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, "Partially Imported", MdiMainFrm.branchlbl.Text, "Receipt Note")
            ' Only one of the two panels is visible at a time; every view handler sets both flags
            ' so the previous view is hidden.
            transactionpnl.Visible = True
            journalpnl.Visible = False

            transactionpnl.Dock = DockStyle.Fill
            ' The title, total, blank label and the close button Button7 share one colour per
            ' view, so the colour tells which report is open.
            TittleLBL.BackColor = System.Drawing.Color.DarkRed                    'setting tab title color as red
            TotalLBL2.BackColor = System.Drawing.Color.DarkRed
            BlankLBL.BackColor = System.Drawing.Color.DarkRed
            Button7.BackColor = System.Drawing.Color.DarkRed
            ' totval is a String, but adding a numeric cell value makes VB convert it and add
            ' numerically, then store the sum back as text: "0" + 150.5 gives "150.5", then + 49.5
            ' gives "200".
            Dim totval As String = 0
            Dim balfrm As String
            For x = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                ' Column 5 is taken by position, so reordering the grid's columns changes which
                ' value is totalled.
                totval = totval + TransactionSingleTBLDataGridView.Rows(x).Cells(5).Value
            Next
            TotalLBL2.Text = totval
            ' Builds a composite format from the decimal setting; if that box holds N2, the format
            ' is "{0:N2}" and 1234.5 becomes "1,234.50".
            balfrm = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ' CDbl parses the summed text back to a number so the numeric format can apply; text
            ' that does not parse raises an exception here.
            TotalLBL2.Text = String.Format(balfrm, CDbl(TotalLBL2.Text))
            ' Removes thousands separators, so the N2 example ends as "1234.50".
            TotalLBL2.Text = TotalLBL2.Text.Replace(",", String.Empty)

            TittleLBL.Text = "Partially Pending Goods Received Notes"                   'setting tabtitle as report title
        Else
            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' Filter toolbar: status, branch and voucher type are taken as typed, and any adapter error is
    ''' shown as a message box instead of propagating.
    ''' </summary>
    Private Sub FillByLedStatusLedBranchLedVoucherTypeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedStatusLedBranchLedVoucherTypeToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(Me.DordaFenDBDataSet.LedgerMainTBL, LedStatusToolStripTextBox.Text, LedBranchToolStripTextBox.Text, LedVoucherTypeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as the partial-receipt view, but over LedgerMainTBL with status "Settled" and
    ''' voucher type "Purchase", shown in the journal panel.
    ''' </summary>
    Private Sub settledview_Click(sender As Object, e As EventArgs) Handles settledview.Click
        If Val(settledcount.Text) > 0 Then
            Dim totval As String = 0
            Dim balfrm As String

            Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(Me.DordaFenDBDataSet.LedgerMainTBL, "Settled", MdiMainFrm.branchlbl.Text, "Purchase")

            transactionpnl.Visible = False
            journalpnl.Visible = True

            journalpnl.Dock = DockStyle.Fill
            jontittle.BackColor = System.Drawing.Color.DarkSlateGray
            jontottal.BackColor = System.Drawing.Color.DarkSlateGray

            Button7.BackColor = System.Drawing.Color.DarkSlateGray

            ' The ledger views total column 7 of LedgerMainTBLDataGridView, again by position; the
            ' same string-to-number addition applies as in the receipt view.
            For x = 0 To LedgerMainTBLDataGridView.RowCount - 1
                totval = totval + LedgerMainTBLDataGridView.Rows(x).Cells(7).Value
            Next
            jontottal.Text = totval
            ' Same format-then-strip steps as the receipt view, so totals in both panels use the
            ' same decimal setting.
            balfrm = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            jontottal.Text = String.Format(balfrm, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)

            jontittle.Text = "Settled Invoices"                   'setting tabtitle as report title

        Else
            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' Identical to the settled view except for the status filter "Non Settled"; the ageing buttons
    ''' below narrow this same status by date.
    ''' </summary>
    Private Sub nonsettledview_Click(sender As Object, e As EventArgs) Handles nonsettledview.Click
        If Val(nonsettlecount.Text) > 0 Then
            Dim totval As String = 0
            Dim balfrm As String

            Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(Me.DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Purchase")

            transactionpnl.Visible = False
            journalpnl.Visible = True

            journalpnl.Dock = DockStyle.Fill
            jontittle.BackColor = System.Drawing.Color.DarkSlateGray
            jontottal.BackColor = System.Drawing.Color.DarkSlateGray

            Button7.BackColor = System.Drawing.Color.DarkSlateGray

            For x = 0 To LedgerMainTBLDataGridView.RowCount - 1
                totval = totval + LedgerMainTBLDataGridView.Rows(x).Cells(7).Value
            Next
            jontottal.Text = totval
            balfrm = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            jontottal.Text = String.Format(balfrm, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)

            jontittle.Text = "Non Settled Invoices"                   'setting tabtitle as report title

        Else
            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' Date-range filter toolbar; the two date boxes are passed as text, so their format must be
    ''' one the query can convert.
    ''' </summary>
    Private Sub FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, LedStatusToolStripTextBox1.Text, LedBranchToolStripTextBox1.Text, LedVoucherTypeToolStripTextBox1.Text, LedDateToolStripTextBox.Text, LedDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Oldest ageing bucket: non-settled purchases dated from 50000 days back up to 91 days before
    ''' todaypic.
    ''' </summary>
    Private Sub ninetyoneview_Click(sender As Object, e As EventArgs) Handles ninetyoneview.Click
        If Val(ninetyoneabove.Text) > 0 Then
            Dim Dt2 As String
            Dim Dt1 As String
            Dim totval As String = 0
            Dim balfrm As String
            ' Both pickers start from todaypic, so each offset below is measured from the same
            ' base date rather than from the pickers' previous values.
            DateTimePicker1.Value = todaypic.Value
            DateTimePicker2.Value = todaypic.Value

            ' 50000 days is about 137 years, which makes the lower bound open-ended in practice;
            ' the upper bound of minus 91 days meets the 61 to 90 bucket, whose lower bound is
            ' minus 90.
            DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-50000)
            DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-91)

            ' CType turns the Date into text in the current culture's format, so the adapter
            ' receives strings, not Date values.
            Dt1 = CType(Me.DateTimePicker1.Value, String)

            Dt2 = CType(Me.DateTimePicker2.Value, String)
            Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Same status and voucher type as the non-settled view, with the range from Dt1 to Dt2
            ' added.
            Me.LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Purchase", Dt1, Dt2)

            transactionpnl.Visible = False
            journalpnl.Visible = True

            journalpnl.Dock = DockStyle.Fill
            ' The ageing views use Crimson, so they look different from the plain settled and
            ' non-settled views, which use DarkSlateGray.
            jontittle.BackColor = System.Drawing.Color.Crimson                   'setting tab title color as red
            jontottal.BackColor = System.Drawing.Color.Crimson
            Button7.BackColor = System.Drawing.Color.Crimson

            For x = 0 To LedgerMainTBLDataGridView.RowCount - 1
                totval = totval + LedgerMainTBLDataGridView.Rows(x).Cells(7).Value
            Next
            jontottal.Text = totval
            balfrm = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            jontottal.Text = String.Format(balfrm, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)

            jontittle.Text = "Non Settled Invoices - 91 Days Above"                         'setting tabtitle as report title


        Else
            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' Second bucket: the range runs from 90 to 61 days before todaypic; with the 91+ and 31 to 60
    ''' buckets, whole days do not overlap or leave gaps.
    ''' </summary>
    Private Sub sixtyonebtn_Click(sender As Object, e As EventArgs) Handles sixtyonebtn.Click
        If Val(sixtyonetoninety.Text) > 0 Then
            Dim Dt2 As String
            Dim Dt1 As String
            Dim totval As String = 0
            Dim balfrm As String
            DateTimePicker1.Value = todaypic.Value
            DateTimePicker2.Value = todaypic.Value

            ' Example: the start is 90 days before todaypic and the end is 61 days before it, a
            ' span of 30 whole days.
            DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-90)
            DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-61)

            Dt1 = CType(Me.DateTimePicker1.Value, String)

            Dt2 = CType(Me.DateTimePicker2.Value, String)
            Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Purchase", Dt1, Dt2)

            transactionpnl.Visible = False
            journalpnl.Visible = True

            journalpnl.Dock = DockStyle.Fill
            jontittle.BackColor = System.Drawing.Color.Crimson                   'setting tab title color as red
            jontottal.BackColor = System.Drawing.Color.Crimson
            Button7.BackColor = System.Drawing.Color.Crimson

            For x = 0 To LedgerMainTBLDataGridView.RowCount - 1
                totval = totval + LedgerMainTBLDataGridView.Rows(x).Cells(7).Value
            Next
            jontottal.Text = totval
            balfrm = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            jontottal.Text = String.Format(balfrm, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)

            jontittle.Text = "Non Settled Invoices - 61 to 90 Days"                         'setting tabtitle as report title


        Else
            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' Third bucket: the range runs from 60 to 31 days before todaypic, built with the same steps
    ''' as the other ageing views.
    ''' </summary>
    Private Sub thirtyonebtn_Click(sender As Object, e As EventArgs) Handles thirtyonebtn.Click
        If Val(thirtyonetosixty.Text) > 0 Then
            Dim Dt2 As String
            Dim Dt1 As String
            Dim totval As String = 0
            Dim balfrm As String
            DateTimePicker1.Value = todaypic.Value
            DateTimePicker2.Value = todaypic.Value

            DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-60)
            DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-31)

            Dt1 = CType(Me.DateTimePicker1.Value, String)

            Dt2 = CType(Me.DateTimePicker2.Value, String)
            Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Purchase", Dt1, Dt2)

            transactionpnl.Visible = False
            journalpnl.Visible = True

            journalpnl.Dock = DockStyle.Fill
            jontittle.BackColor = System.Drawing.Color.Crimson                   'setting tab title color as red
            jontottal.BackColor = System.Drawing.Color.Crimson
            Button7.BackColor = System.Drawing.Color.Crimson

            For x = 0 To LedgerMainTBLDataGridView.RowCount - 1
                totval = totval + LedgerMainTBLDataGridView.Rows(x).Cells(7).Value
            Next
            jontottal.Text = totval
            balfrm = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            jontottal.Text = String.Format(balfrm, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)

            jontittle.Text = "Non Settled Invoices - 31 to 60 Days"                         'setting tabtitle as report title


        Else
            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' Newest bucket: the range runs from 30 days before todaypic up to todaypic itself.
    ''' </summary>
    Private Sub zerobtn_Click(sender As Object, e As EventArgs) Handles zerobtn.Click
        If Val(zerotothirty.Text) > 0 Then
            Dim Dt2 As String
            Dim Dt1 As String
            Dim totval As String = 0
            Dim balfrm As String
            DateTimePicker1.Value = todaypic.Value
            DateTimePicker2.Value = todaypic.Value

            DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-30)
            ' Adding zero days leaves DateTimePicker2 on todaypic, so the upper bound is the base
            ' date.
            DateTimePicker2.Value = DateTimePicker2.Value.AddDays(0)

            Dt1 = CType(Me.DateTimePicker1.Value, String)

            Dt2 = CType(Me.DateTimePicker2.Value, String)
            Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, "Non Settled", MdiMainFrm.branchlbl.Text, "Purchase", Dt1, Dt2)

            transactionpnl.Visible = False
            journalpnl.Visible = True

            journalpnl.Dock = DockStyle.Fill
            jontittle.BackColor = System.Drawing.Color.Crimson                   'setting tab title color as red
            jontottal.BackColor = System.Drawing.Color.Crimson
            Button7.BackColor = System.Drawing.Color.Crimson

            For x = 0 To LedgerMainTBLDataGridView.RowCount - 1
                totval = totval + LedgerMainTBLDataGridView.Rows(x).Cells(7).Value
            Next
            jontottal.Text = totval
            balfrm = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            jontottal.Text = String.Format(balfrm, CDbl(jontottal.Text))
            jontottal.Text = jontottal.Text.Replace(",", String.Empty)

            jontittle.Text = "Non Settled Invoices - 0 to 30 Days"                         'setting tabtitle as report title


        Else
            MsgBox("There is no data")
        End If
    End Sub

    ''' <summary>
    ''' CType to Integer throws on blank or non-numeric invoice text; the Try turns that into a
    ''' message box before the query runs.
    ''' </summary>
    Private Sub FillByMVoucherNameMPartyMInvNoMBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMInvNoMBranch(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox.Text, MPartyToolStripTextBox.Text, New System.Nullable(Of Integer)(CType(MInvNoToolStripTextBox.Text, Integer)), MBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub TransactionSingleTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Runs each time a cell gains focus, so moving within a row queries again; the detail lines
    ''' for the selected header row are loaded into TransactionsTBL.
    ''' </summary>
    Private Sub TransactionSingleTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellEnter
        ' Any error, such as having no current row while the grid is being filled, jumps to L0 and
        ' is ignored, so the detail grid keeps its previous contents.
        On Error GoTo L0
        Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Columns 2 and 3 of the current header row are passed as the voucher name and number, and
        ' the branch label narrows the result.
        Me.TransactionsTBLTableAdapter.FillByMVoucherNameMInvNoMBranch(Me.DordaFenDBDataSet.TransactionsTBL, TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value, TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value, MdiMainFrm.branchlbl.Text)
L0:
    End Sub

    ''' <summary>
    ''' Button7 closes the dashboard; its colour changes with each view, but its action stays the
    ''' same.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The timer fires CalcBtn_Click once and then disables itself, so it acts as a one-shot
    ''' delayed call.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        CalcBtn_Click(sender, e)
        Timer1.Enabled = False
    End Sub

    Private Sub TotalLBL_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub salesorderadd_Click(sender As Object, e As EventArgs) Handles salesorderadd.Click
        ' MainTransaction2 is the shared default instance, so while it is visible a second voucher
        ' cannot be opened and the user is told to close the first.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            ' Sized 75 pixels narrower and 125 pixels shorter than the main MDI frame, then
            ' centred.
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            ' The heading text is set after Show, so it replaces whatever heading the form
            ' displays when it opens.
            MainTransaction2.TittleHead.Text = "Purchase Order"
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
            ' Same opening steps as the order button; only the heading text differs.
            MainTransaction2.TittleHead.Text = "Receipt Note"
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
            ' Same opening steps again, with the heading "Purchase".
            MainTransaction2.TittleHead.Text = "Purchase"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub addreceipt_Click(sender As Object, e As EventArgs) Handles addreceipt.Click
        ' RecPayFrm uses the same visible-instance guard, but it keeps its own size and position
        ' and gets the heading "Payment".
        If RecPayFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Me.Cursor = Cursors.WaitCursor
            RecPayFrm.MdiParent = MdiMainFrm
            RecPayFrm.Show()
            RecPayFrm.TittleHead.Text = "Payment"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub TransactionSingleTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TransactionSingleTBLDataGridView.DoubleClick
        ' RowCount is compared with the text "0" through VB conversion, so an empty grid does
        ' nothing.
        If TransactionSingleTBLDataGridView.RowCount = "0" Then
        Else
            ' Unlike the add buttons, this has no Visible check, so an already open
            ' MainTransaction2 is reused and its heading and number are replaced.
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value
            ' The voucher name and number come from columns 2 and 3, the same columns the
            ' CellEnter handler uses to load detail lines.
            MainTransaction2.TempVcno.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value


        End If
    End Sub

    Private Sub TransactionsTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellContentClick

    End Sub

    Private Sub TransactionsTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TransactionsTBLDataGridView.DoubleClick
        ' Reads the header grid's count and current row, which is the row whose lines fill this
        ' grid through the CellEnter handler.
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

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LedgerMainTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMainTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Checks the user's Statement Of Accounts permission and the package before opening the
    ''' statement selector for the double-clicked ledger row.
    ''' </summary>
    Private Sub LedgerMainTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerMainTBLDataGridView.DoubleClick
        con21.ConnectionString = Form1.DTConText.Text
        ' Closing first lets Open succeed even if an earlier call left the shared connection open.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Statement Of Accounts'"
        ' The user name is passed as a parameter rather than joined into the SQL text.
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim readrow21 As SqlDataReader
        Dim pri21 As String
        readrow21 = cmd21.ExecuteReader()
        ' Only the first returned row is read; if there is none, pri21 stays Nothing, does not
        ' equal "Block", and access goes ahead.
        If readrow21.Read Then
            pri21 = readrow21.Item(0).ToString
        End If
        con21.Close()

        ' Only the exact value "Block" denies access; any other PView value lets the code
        ' continue.
        If pri21 = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        End If

        Dim shole As String
        shole = MdiMainFrm.PackageLBL.Text
        ' On the "POS" package the dashboard itself closes as well as refusing the feature.
        If shole = "POS" Then
            MsgBox("For accessing this feature, Required to upgrade your package.")
            Me.Close()
            Exit Sub
        End If

        StatementOfAccSelectorFRm.MdiParent = MdiMainFrm
        StatementOfAccSelectorFRm.Show()
        ' Column 3 of the current ledger row is put into the selector's search box after Show, so
        ' the selector opens already filtered to that entry.
        StatementOfAccSelectorFRm.LrdSrchTxt.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(3).Value
    End Sub

    Private Sub FillByMVoucherNameMInvNoMBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMVoucherNameMInvNoMBranchToolStripButton.Click
        Try
            ' Same pattern as the other toolbar fills: invoice text that is not an integer raises
            ' in CType, and the catch shows the message.
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameMInvNoMBranch(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox1.Text, New System.Nullable(Of Integer)(CType(MInvNoToolStripTextBox1.Text, Integer)), MBranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
