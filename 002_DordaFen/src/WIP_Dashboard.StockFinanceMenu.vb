' Menu and button handlers on the WIP dashboard open voucher forms for stock movements, receipts,
' payments and journals. Each form is pre-filled with a title and with this dashboard's WIP
' reference or customer. The stock vouchers all reuse MainTransaction2, and each stock handler
' starts Timer1, whose single tick finishes the setup by running party selection and copying the
' customer in. Receipt and payment handlers reuse RecPayFrm or RecPayPartyFrm, and the variants
' are told apart only by TittleHead and ActLBL. The refresh handlers reload transaction and ledger
' rows for the current branch and WIP reference, and the category combo filters the stage list.
Namespace Global.DordaFen
Partial Public Class WIP_Dashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens MainTransaction2 as a Location Transfer voucher; the four stock handlers below repeat
    ''' this body and differ only in the title text.
    ''' </summary>
    Private Sub LocationTransferToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LocationTransferToolStripMenuItem.Click
        ' VB's And does not short-circuit, so all three tests run. When tender is "Allow", no
        ' shift is entered and ZReportPOS is not already visible, the modal ZReportPOS is shown
        ' and no voucher opens.
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        ' Only one stock voucher can be open at a time, since every stock handler here reuses
        ' MainTransaction2.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            ' An interface text of "DordaFen ERP" or empty places the voucher inside the MDI
            ' frame; any other value shows it maximized with no MdiParent set here.
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                ' Size follows the frame with fixed margins, e.g. a 1400 by 900 frame gives a 1325
                ' by 775 voucher.
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                ' The title and project reference are written after Show, so they change on a form
                ' that is already displayed.
                MainTransaction2.TittleHead.Text = "Location Transfer"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text


                Me.Cursor = Cursors.Default
                ' Party setup is left to Timer1_Tick, which runs after this handler has returned,
                ' rather than being done inline.
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                ' This branch skips the width, height and centring used in the MDI branch.
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Location Transfer"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text


                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Location Transfer handler, with the title "Opening Stock".
    ''' </summary>
    Private Sub OpeningStockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningStockToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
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
                MainTransaction2.TittleHead.Text = "Opening Stock"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text


                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Opening Stock"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text

                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Same flow as the Location Transfer handler, with the title "Stock Adjustment IN".
    ''' </summary>
    Private Sub StockAdjustmentINToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockAdjustmentINToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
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
                MainTransaction2.TittleHead.Text = "Stock Adjustment IN"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text


                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Stock Adjustment IN"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text

                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Same flow as the Location Transfer handler, with the title "Stock Adjustment OUT".
    ''' </summary>
    Private Sub StockAdjustmentOUTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockAdjustmentOUTToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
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
                MainTransaction2.TittleHead.Text = "Stock Adjustment OUT"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text


                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Stock Adjustment OUT"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text


                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Same flow as the Location Transfer handler, with the title "Physical Stock".
    ''' </summary>
    Private Sub PhysicalStockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PhysicalStockToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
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
                MainTransaction2.TittleHead.Text = "Physical Stock"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text


                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Physical Stock"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text


                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens RecPayFrm as a general receipt; unlike the stock vouchers there is no ZReportPOS check
    ''' and no timer step.
    ''' </summary>
    Private Sub ReceiptToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptToolStripMenuItem.Click
        If RecPayFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Me.Cursor = Cursors.WaitCursor
            RecPayFrm.MdiParent = MdiMainFrm
            RecPayFrm.Show()
            RecPayFrm.TittleHead.Text = "Receipt"

            Me.Cursor = Cursors.Default
            ' Pre-fills the search with this dashboard's customer as the last step, after the form
            ' is shown and the cursor restored.
            RecPayFrm.SearchText2.Text = CutomerLBL.Text
        End If
    End Sub

    ''' <summary>
    ''' Opens RecPayPartyFrm for a plain customer receipt.
    ''' </summary>
    Private Sub ReceiptFromCustomersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptFromCustomersToolStripMenuItem.Click
        If RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Me.Cursor = Cursors.WaitCursor
            RecPayPartyFrm.MdiParent = MdiMainFrm
            RecPayPartyFrm.Show()
            RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"
            ' An empty ActLBL marks a plain receipt; the discount and write-off handlers use the
            ' same title and tell themselves apart by setting ActLBL.
            RecPayPartyFrm.ActLBL.Text = ""
            Me.Cursor = Cursors.Default
            RecPayPartyFrm.SearchText2.Text = CutomerLBL.Text
        End If
    End Sub

    ''' <summary>
    ''' Shares the "Receipt (Customers)" title; only ActLBL = "Discount Allowed" separates it from a
    ''' plain receipt.
    ''' </summary>
    Private Sub DiscountAllowedToCustomersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiscountAllowedToCustomersToolStripMenuItem.Click
        If RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Me.Cursor = Cursors.WaitCursor
            RecPayPartyFrm.MdiParent = MdiMainFrm
            RecPayPartyFrm.Show()
            RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"
            RecPayPartyFrm.ActLBL.Text = "Discount Allowed"
            Me.Cursor = Cursors.Default
            RecPayPartyFrm.SearchText2.Text = CutomerLBL.Text
        End If
    End Sub

    ''' <summary>
    ''' Shares the "Receipt (Customers)" title; only ActLBL = "Write Off" separates it from a plain
    ''' receipt.
    ''' </summary>
    Private Sub WriteOffUncollectableBillsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WriteOffUncollectableBillsToolStripMenuItem.Click
        If RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Me.Cursor = Cursors.WaitCursor
            RecPayPartyFrm.MdiParent = MdiMainFrm
            RecPayPartyFrm.Show()
            RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"
            RecPayPartyFrm.ActLBL.Text = "Write Off"
            Me.Cursor = Cursors.Default
            RecPayPartyFrm.SearchText2.Text = CutomerLBL.Text
        End If
    End Sub

    ''' <summary>
    ''' Payment counterpart of the general receipt handler; it uses the same RecPayFrm and differs
    ''' only in the title.
    ''' </summary>
    Private Sub PaymentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaymentToolStripMenuItem.Click
        If RecPayFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Me.Cursor = Cursors.WaitCursor
            RecPayFrm.MdiParent = MdiMainFrm
            RecPayFrm.Show()
            RecPayFrm.TittleHead.Text = "Payment"

            Me.Cursor = Cursors.Default
            RecPayFrm.SearchText2.Text = CutomerLBL.Text
        End If
    End Sub

    ''' <summary>
    ''' Opens RecPayPartyFrm for a plain supplier payment.
    ''' </summary>
    Private Sub PaymentToSuppliersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaymentToSuppliersToolStripMenuItem.Click
        If RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Me.Cursor = Cursors.WaitCursor
            RecPayPartyFrm.MdiParent = MdiMainFrm
            RecPayPartyFrm.Show()
            RecPayPartyFrm.TittleHead.Text = "Payment (Suppliers)"
            ' Clearing ActLBL makes the reused form a plain payment, not the Discount Received
            ' variant.
            RecPayPartyFrm.ActLBL.Text = ""
            Me.Cursor = Cursors.Default
            RecPayPartyFrm.SearchText2.Text = CutomerLBL.Text
        End If
    End Sub

    ''' <summary>
    ''' Shares the "Payment (Suppliers)" title; only ActLBL = "Discount Received" separates it from
    ''' a plain payment.
    ''' </summary>
    Private Sub DiscountReceivedFromSuppliersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiscountReceivedFromSuppliersToolStripMenuItem.Click
        If RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Me.Cursor = Cursors.WaitCursor
            RecPayPartyFrm.MdiParent = MdiMainFrm
            RecPayPartyFrm.Show()
            RecPayPartyFrm.TittleHead.Text = "Payment (Suppliers)"
            RecPayPartyFrm.ActLBL.Text = "Discount Received"
            Me.Cursor = Cursors.Default
            RecPayPartyFrm.SearchText2.Text = CutomerLBL.Text
        End If
    End Sub

    ''' <summary>
    ''' Opens Journalfrm3 as a plain journal. Unlike the Contra handler, it does not write
    ''' TransaMade, so that label keeps whatever value the form already holds.
    ''' </summary>
    Private Sub AccountAdjustmentJournalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountAdjustmentJournalToolStripMenuItem.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Me.Cursor = Cursors.WaitCursor
            Journalfrm3.MdiParent = MdiMainFrm
            Journalfrm3.Show()
            Journalfrm3.TittleHead.Text = "Journal"

            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub FundTransferContraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FundTransferContraToolStripMenuItem.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Me.Cursor = Cursors.WaitCursor
            Journalfrm3.MdiParent = MdiMainFrm
            Journalfrm3.Show()
            Journalfrm3.TittleHead.Text = "Contra"
            ' "ContraCash" in TransaMade marks the contra mode, alongside the "Contra" title.
            Journalfrm3.TransaMade.Text = "ContraCash"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Reloads this WIP's transactions and rebuilds the summary grid from them.
    ''' </summary>
    Private Sub RefreshBtn_Click(sender As Object, e As EventArgs) Handles RefreshBtn.Click
        ' The connection string is copied from Form1.DTConText before every fill, so a change
        ' there takes effect on the next refresh.
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Rows are limited to the frame's current branch and this dashboard's WIP reference.
        TransactionSingleTBLTableAdapter.FillByMSBranchMSWIPRef(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, WIPLabel.Text)
        ' CopyToSummaryGrid runs after the fill so it reads the fresh rows; the sort comes last so
        ' it orders what was just copied.
        CopyToSummaryGrid()
        SummaryGrid.Sort(SummaryGrid.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    ''' <summary>
    ''' Loads ledger rows for the dashboard's customer, the current branch and the WIP reference.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The connection string is taken from Form1.DTConText before filling, as in the refresh
        ' handler.
        LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        LedgerMainTBLTableAdapter.FillByLedgerBranchWIPRef(Me.DordaFenDBDataSet.LedgerMainTBL, CutomerLBL.Text, MdiMainFrm.branchlbl.Text, WIPLabel.Text)
        LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        ' CalculateLedgerBalance runs after the sort, so it sees the rows in ascending order of
        ' the first column.
        CalculateLedgerBalance()
    End Sub

    ''' <summary>
    ''' Works as a one-shot step after a stock voucher opens, because it disables itself on its
    ''' first tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' PartySelectionA runs before PartyMain is set to the dashboard's customer.
        MainTransaction2.PartySelectionA()
        MainTransaction2.PartyMain.Text = CutomerLBL.Text
        ' Without this the tick would repeat and keep resetting the party; each stock handler
        ' re-enables the timer.
        Timer1.Enabled = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' ShowDialog blocks this dashboard until the category dialog is closed.
        WIP_NewCategory.ShowDialog()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Single quotes are doubled so the text stays one literal in the filter expression, e.g.
        ' Men's becomes 'Men''s'. Empty text matches only stages whose category is an empty
        ' string.
        WIPStagesBindingSource.Filter = "WIPCategory = '" & ComboBox1.Text.Replace("'", "''") & "'"
    End Sub

End Class
End Namespace
