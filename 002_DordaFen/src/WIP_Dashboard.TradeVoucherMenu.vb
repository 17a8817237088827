' Drives the WIP dashboard's project grid and its transaction menu. Entering a grid cell copies
' that row's WIP reference, customer and description into labels, then refills vouchers,
' transactions, ledger lines and notes for that WIP and the current branch. It also rebuilds the
' ledger's running balance. WIPLabel, set on cell entry, gates the right-click menu and the
' Transactions button. Each menu item first checks the tender/shift condition, then refuses if the
' shared voucher form is already open. Otherwise it opens the voucher form with a title and the
' selected WIP reference.
Namespace Global.DordaFen
Partial Public Class WIP_Dashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only right clicks on data rows open the menu; header clicks arrive with RowIndex -1 and are
    ''' ignored. WIPLabel stays empty until a cell has been entered, so a right click made before
    ''' that shows the prompt instead.
    ''' </summary>
    Private Sub ProjectHeadDataGridView_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles ProjectHeadDataGridView.CellMouseClick

        If e.Button = MouseButtons.Right Then
            If Not e.RowIndex < 0 Then
                If WIPLabel.Text = "" Then
                    MsgBox("Please select a WIP")
                Else
                    ' Control.MousePosition is in screen coordinates, which is what this Show
                    ' overload expects, so the menu appears at the cursor.
                    ContextMenuStrip4.Show(Control.MousePosition.X, Control.MousePosition.Y)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every cell change, including moves within the same row, so all four tables are
    ''' refetched each time the user moves across a row.
    ''' </summary>
    Private Sub ProjectHeadDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ProjectHeadDataGridView.CellEnter

        ' Column 0 holds the WIP reference, column 3 the customer and column 2 the description.
        ' Convert.ToString turns Nothing or DBNull into an empty string, which blocks the loading
        ' below.
        WIPLabel.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(0).Value)
        CutomerLBL.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(3).Value)
        DescriptionLBL.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(2).Value)


        ' The delete button is enabled on any cell entry, even when the WIP reference turns out
        ' empty.
        DeleteBtn.Enabled = True

        If WIPLabel.Text <> "" Then
            If ProjectHeadDataGridView.RowCount <> 0 Then

                SummaryGrid.Visible = True
                LedgerMainTBLDataGridView.Visible = True


                ' Each adapter takes its connection string from Form1's text box just before
                ' filling, so all four fills use the connection currently shown there. The branch
                ' filter always comes from the main frame's branch label.
                Me.LedgerVoucherTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.LedgerVoucherTBLTableAdapter.FillByPB(Me.DordaFenDBDataSet.LedgerVoucherTBL, ProjectHeadDataGridView.CurrentRow.Cells(0).Value, MdiMainFrm.branchlbl.Text)

                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' The parameter order differs between adapters: this fill takes branch then WIP,
                ' while FillByPB and FillByWIPNoBranch take WIP then branch.
                Me.TransactionSingleTBLTableAdapter.FillByMSBranchMSWIPRef(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, ProjectHeadDataGridView.CurrentRow.Cells(0).Value)

                Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' The ledger name passed here is the customer column (cell 3), so the ledger lines
                ' are filtered by customer ledger, branch and WIP together.
                Me.LedgerMainTBLTableAdapter.FillByLedgerBranchWIPRef(Me.DordaFenDBDataSet.LedgerMainTBL, Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(3).Value), MdiMainFrm.branchlbl.Text, ProjectHeadDataGridView.CurrentRow.Cells(0).Value)

                Me.WIPNotesTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.WIPNotesTableAdapter.FillByWIPNoBranch(Me.DordaFenDBDataSet.WIPNotes, ProjectHeadDataGridView.CurrentRow.Cells(0).Value, MdiMainFrm.branchlbl.Text)

                ' Sorting on column 0 must come before CalculateLedgerBalance, because the balance
                ' accumulates in the grid's display order. Re-sorting later leaves column 14
                ' showing balances from the old order.
                LedgerMainTBLDataGridView.Sort(Me.LedgerMainTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                CopyToSummaryGrid()
                SummaryGrid.Sort(Me.SummaryGrid.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                CalculateLedgerBalance()

            Else
                ' Hiding the grids does not clear the tables, so data from the previously selected
                ' WIP stays in the dataset.
                SummaryGrid.Visible = False
                LedgerMainTBLDataGridView.Visible = False

            End If

        End If

    End Sub

    Private Sub MoveLbl_Click(sender As Object, e As EventArgs) Handles MoveLbl.Click

    End Sub

    ''' <summary>
    ''' This toolbar filter fills the ledger from its own text boxes rather than the selected row.
    ''' It does not set the connection string, so it reuses whichever one was last assigned.
    ''' Failures are shown as a message box instead of propagating.
    ''' </summary>
    Private Sub FillByLedgerBranchWIPRefToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedgerBranchWIPRefToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedgerBranchWIPRef(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox.Text, LedBranchToolStripTextBox.Text, ProjectOrWIPRefToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes a running balance into column 14: each row adds its debit (column 12) and subtracts
    ''' its credit (column 13). For example, rows of 100/0, 0/30 and 20/50 give 100, 70 and 40.
    ''' </summary>
    Private Sub CalculateLedgerBalance()

        Dim ledBalance As Decimal = 0

        For Each dr As DataGridViewRow In Me.LedgerMainTBLDataGridView.Rows

            ' The placeholder row for new entries has no data and must not receive a balance.
            If dr.IsNewRow Then Continue For

            ' A VB local declared inside a loop keeps its value between iterations unless
            ' reinitialised. The zeroing below stops a previous row's amount carrying into a row
            ' whose cell is empty.
            Dim debitAmount, creditAmount As Decimal

            debitAmount = 0
            creditAmount = 0

            If dr.Cells(12).Value IsNot Nothing AndAlso
            Not IsDBNull(dr.Cells(12).Value) Then
                ' TryParse uses the current culture and leaves the amount at 0 when the text does
                ' not parse, so bad values count as zero rather than raising an error.
                Decimal.TryParse(dr.Cells(12).Value.ToString, debitAmount)
            End If

            If dr.Cells(13).Value IsNot Nothing AndAlso
            Not IsDBNull(dr.Cells(13).Value) Then
                Decimal.TryParse(dr.Cells(13).Value.ToString, creditAmount)
            End If

            ledBalance += (debitAmount - creditAmount)

            ' The computed value overwrites whatever column 14 held after the fill.
            dr.Cells(14).Value = ledBalance

        Next
    End Sub

    ''' <summary>
    ''' Applies the same gate as the grid's right click. Because the button was just clicked, the
    ''' cursor position places the menu near the button.
    ''' </summary>
    Private Sub TransactionsBtn_Click(sender As Object, e As EventArgs) Handles TransactionsBtn.Click
        If WIPLabel.Text = "" Then
            MsgBox("Please select a WIP")
        Else
            ContextMenuStrip4.Show(Control.MousePosition.X, Control.MousePosition.Y)
        End If
    End Sub

    ''' <summary>
    ''' Each voucher menu handler below has this same shape. When tender is "Allow", no shift is
    ''' open and the Z report is not already visible, the Z report opens modally and no voucher
    ''' opens, so the user must choose the item again. VB's And evaluates all three conditions.
    ''' </summary>
    Private Sub SalesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesToolStripMenuItem.Click

        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
        Else
            ' MainTransaction2 is a single shared form instance, so only one voucher of any type
            ' can be open at a time.
            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
            Else
                ' The interface setting decides the layout. With "DordaFen ERP" or an empty value,
                ' the voucher opens as an MDI child sized 75 by 125 pixels smaller than the main
                ' frame. Any other value opens it maximized, without MdiParent being set here.
                If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                    Me.Cursor = Cursors.WaitCursor
                    ' MdiParent is assigned before Show so the form opens inside the main frame.
                    ' With a 1366×768 frame, for example, the voucher becomes 1291×643.
                    MainTransaction2.MdiParent = MdiMainFrm
                    MainTransaction2.Width = MdiMainFrm.Width - 75
                    MainTransaction2.Height = MdiMainFrm.Height - 125
                    MainTransaction2.StartPosition = FormStartPosition.CenterScreen

                    ' Show raises the voucher's Load before the title and project reference are
                    ' assigned. Code in its Load still sees their previous values.
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Sales"
                    MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                    Me.Cursor = Cursors.Default
                    ' Timer1 is enabled only after the voucher has been shown and labelled.
                    Timer1.Enabled = True
                Else
                    Me.Cursor = Cursors.WaitCursor
                    ' WindowState is set before Show so the form appears maximized from the start.
                    MainTransaction2.WindowState = FormWindowState.Maximized
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Sales"
                    MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                    Me.Cursor = Cursors.Default
                    Timer1.Enabled = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Follows the same flow as the Sales item, but titles the voucher "Cash Memo".
    ''' </summary>
    Private Sub CashMemoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CashMemoToolStripMenuItem.Click

        ' If the Z report opens here, the cash memo is not opened by this click.
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
        Else
            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
            Else

                If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then

                    Me.Cursor = Cursors.WaitCursor
                    ' Setting MdiParent on this path and not on the maximized path means the other
                    ' branch inherits any parent assigned by an earlier open.
                    MainTransaction2.MdiParent = MdiMainFrm
                    MainTransaction2.Width = MdiMainFrm.Width - 75
                    MainTransaction2.Height = MdiMainFrm.Height - 125
                    MainTransaction2.StartPosition = FormStartPosition.CenterScreen

                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Cash Memo"
                    MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                    Me.Cursor = Cursors.Default
                    Timer1.Enabled = True
                Else
                    Me.Cursor = Cursors.WaitCursor
                    MainTransaction2.WindowState = FormWindowState.Maximized
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Cash Memo"
                    MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                    Me.Cursor = Cursors.Default
                    Timer1.Enabled = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Follows the same flow, titling the voucher "Service Register" and passing the selected WIP
    ''' reference.
    ''' </summary>
    Private Sub ServiceRegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServiceRegisterToolStripMenuItem.Click

        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()

        Else
            ' The open-voucher check applies regardless of which voucher type is currently open.
            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
            Else
                If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then

                    Me.Cursor = Cursors.WaitCursor
                    MainTransaction2.MdiParent = MdiMainFrm
                    MainTransaction2.Width = MdiMainFrm.Width - 75
                    MainTransaction2.Height = MdiMainFrm.Height - 125
                    MainTransaction2.StartPosition = FormStartPosition.CenterScreen

                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Service Register"
                    MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                    Me.Cursor = Cursors.Default
                    Timer1.Enabled = True
                Else
                    Me.Cursor = Cursors.WaitCursor
                    MainTransaction2.WindowState = FormWindowState.Maximized
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Service Register"
                    MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                    Me.Cursor = Cursors.Default
                    Timer1.Enabled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow, with the title "POS".
    ''' </summary>
    Private Sub POSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles POSToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()

        Else

            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
            Else
                If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                    Me.Cursor = Cursors.WaitCursor
                    MainTransaction2.MdiParent = MdiMainFrm
                    MainTransaction2.Width = MdiMainFrm.Width - 75
                    MainTransaction2.Height = MdiMainFrm.Height - 125
                    MainTransaction2.StartPosition = FormStartPosition.CenterScreen

                    MainTransaction2.Show()
                    ' The title string set after Show is the only thing distinguishing these menu
                    ' items when they reach the voucher form.
                    MainTransaction2.TittleHead.Text = "POS"
                    MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                    Me.Cursor = Cursors.Default
                    Timer1.Enabled = True
                Else
                    Me.Cursor = Cursors.WaitCursor
                    MainTransaction2.WindowState = FormWindowState.Maximized
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "POS"
                    MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                    Me.Cursor = Cursors.Default
                    Timer1.Enabled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow, with the title "Sales Return".
    ''' </summary>
    Private Sub SalesReturnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesReturnToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()

        Else

            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
            Else
                If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                    Me.Cursor = Cursors.WaitCursor
                    MainTransaction2.MdiParent = MdiMainFrm
                    MainTransaction2.Width = MdiMainFrm.Width - 75
                    MainTransaction2.Height = MdiMainFrm.Height - 125
                    ' CenterScreen takes effect only if StartPosition is set before the first Show
                    ' of this form instance.
                    MainTransaction2.StartPosition = FormStartPosition.CenterScreen

                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Sales Return"
                    MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                    Me.Cursor = Cursors.Default
                    Timer1.Enabled = True
                Else
                    Me.Cursor = Cursors.WaitCursor
                    MainTransaction2.WindowState = FormWindowState.Maximized
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Sales Return"
                    MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                    Me.Cursor = Cursors.Default
                    Timer1.Enabled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow, with the title "Purchase".
    ''' </summary>
    Private Sub PurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()

        Else

            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
            Else

                If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                    Me.Cursor = Cursors.WaitCursor
                    MainTransaction2.MdiParent = MdiMainFrm
                    MainTransaction2.Width = MdiMainFrm.Width - 75
                    MainTransaction2.Height = MdiMainFrm.Height - 125
                    MainTransaction2.StartPosition = FormStartPosition.CenterScreen

                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Purchase"
                    ' ProjectRefLbl receives WIPLabel's text as it is at click time, which is the
                    ' last row entered in the grid.
                    MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                    Me.Cursor = Cursors.Default
                    Timer1.Enabled = True
                Else
                    Me.Cursor = Cursors.WaitCursor
                    MainTransaction2.WindowState = FormWindowState.Maximized
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Purchase"
                    MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                    Me.Cursor = Cursors.Default
                    Timer1.Enabled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow, with the title "Local Purchase".
    ''' </summary>
    Private Sub LocalPurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LocalPurchaseToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()

        Else
            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
            Else

                If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                    Me.Cursor = Cursors.WaitCursor
                    MainTransaction2.MdiParent = MdiMainFrm
                    MainTransaction2.Width = MdiMainFrm.Width - 75
                    MainTransaction2.Height = MdiMainFrm.Height - 125
                    MainTransaction2.StartPosition = FormStartPosition.CenterScreen

                    MainTransaction2.Show()
                    ' A change to this title must match whatever the voucher form compares
                    ' TittleHead against, since this text is all it receives about the voucher
                    ' type.
                    MainTransaction2.TittleHead.Text = "Local Purchase"
                    MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                    Me.Cursor = Cursors.Default
                    Timer1.Enabled = True
                Else
                    Me.Cursor = Cursors.WaitCursor
                    MainTransaction2.WindowState = FormWindowState.Maximized
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Local Purchase"
                    MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                    Me.Cursor = Cursors.Default
                    Timer1.Enabled = True
                End If
            End If
        End If
    End Sub

End Class
End Namespace
