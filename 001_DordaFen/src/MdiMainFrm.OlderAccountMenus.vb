' Menu and button handlers on the MDI main window open shared form instances for stock, proforma,
' receipt, payment and party vouchers, and for orders, reports and admin tools. Each voucher form
' can hold only one open voucher: if it is visible, the handler refuses and asks the user to close
' it. Otherwise the handler shows the form and then writes the mode into its TittleHead label. The
' party voucher forms also get an ActLBL sub-type. Access to the admin tools is decided from the
' text of UserRollLbl.
Imports System.Data.OleDb
Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel

Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shares the MainTransaction2 instance with the Proforma Invoice handler, so only one of those
    ''' two vouchers can be open at a time.
    ''' </summary>
    Private Sub PhysicalStockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PhysicalStockToolStripMenuItem.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")

        Else
            ' Blank text or "DordaFen ERP" gives a window sized from the main form. Any other text
            ' maximizes the voucher instead.
            If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                ' The child is sized from the main window. For example, a 1366 by 768 frame gives
                ' a 1291 by 643 voucher, which leaves room for the frame's menus and borders.
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                ' The mode title is set after Show, so anything the form does while loading still
                ' sees the title text it had before.
                MainTransaction2.TittleHead.Text = "Physical Stock"
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                ' In this branch MdiParent is not set, so the voucher opens as its own maximized
                ' window rather than as an MDI child.
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Physical Stock"

                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    Private Sub OrdersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OrdersToolStripMenuItem.Click
        ' Hides the selection controls so the order form opens for viewing, not for picking.
        KOTfrm.SelectBtn.Visible = False
        KOTfrm.ComboBox2.Visible = False
        ' Sorts by the eleventh column, so the grid must have at least eleven columns or the
        ' Columns indexer throws.
        KOTfrm.OrderMgmtDataGridView.Sort(KOTfrm.OrderMgmtDataGridView.Columns(10), System.ComponentModel.ListSortDirection.Ascending)
        ' No MdiParent is set here, so the order form opens outside the main window.
        KOTfrm.Show()
    End Sub

    Private Sub TendersZReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TendersZReportToolStripMenuItem.Click
        ZReportFrm.MdiParent = Me
        ZReportFrm.Show()

    End Sub

    Private Sub ForceDeleteTransactionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ForceDeleteTransactionsToolStripMenuItem.Click
        ' Only the exact text "Admin" passes this check. The modal dialog blocks the main window
        ' until it is closed.
        If UserRollLbl.Text = "Admin" Then
            FourceDeleteTransactions.ShowDialog()
        Else
            MsgBox("Admins Only")

        End If

    End Sub

    Private Sub UpdateAnywhereSearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateAnywhereSearchToolStripMenuItem.Click
        ' This check works the other way round: only the exact text "User" is refused, so any
        ' other role text, including blank, opens the search.
        If UserRollLbl.Text = "User" Then
            MsgBox("Please Login Admin.")
        Else
            UpdateAnywhereSearch.MdiParent = Me
            UpdateAnywhereSearch.Show()
        End If


    End Sub

    ''' <summary>
    ''' Uses the same steps as Physical Stock on the shared MainTransaction2 instance. Only the
    ''' title text differs, and that text is what separates the two vouchers.
    ''' </summary>
    Private Sub ProformaInvoiceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProformaInvoiceToolStripMenuItem.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")

        Else
            If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Proforma Invoice"
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Proforma Invoice"

                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    Private Sub ExpiryTrackingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExpiryTrackingToolStripMenuItem.Click
        ExpiryDashboard.MdiParent = Me
        ExpiryDashboard.Show()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click

    End Sub

    Private Sub ReceiptToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ReceiptToolStripMenuItem1.Click
        ' Receipt and Payment share RecPayFrm, and the TittleHead text set after Show is what
        ' tells them apart.
        If RecPayFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")

        Else

            Me.Cursor = Cursors.WaitCursor
            RecPayFrm.MdiParent = Me
            RecPayFrm.Show()
            RecPayFrm.TittleHead.Text = "Receipt"
            Me.Cursor = Cursors.Default

        End If

    End Sub

    Private Sub PaymentToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PaymentToolStripMenuItem1.Click
        '---------Open Voucher-------

        If RecPayFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")

        Else

            Me.Cursor = Cursors.WaitCursor
            RecPayFrm.MdiParent = Me
            RecPayFrm.Show()
            RecPayFrm.TittleHead.Text = "Payment"
            Me.Cursor = Cursors.Default

        End If
    End Sub

    Private Sub ReceiptFromCustomersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptFromCustomersToolStripMenuItem.Click

        '-------Open Voucher
        If RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")

        Else
            Me.Cursor = Cursors.WaitCursor
            RecPayPartyFrm.MdiParent = Me
            RecPayPartyFrm.Show()
            RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"
            ' Clearing ActLBL keeps a plain receipt from carrying a discount or write-off label
            ' set earlier on the same instance.
            RecPayPartyFrm.ActLBL.Text = ""
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub PaymentToSuppliersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaymentToSuppliersToolStripMenuItem.Click

        '-------Open Voucher
        If RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")

        Else
            Me.Cursor = Cursors.WaitCursor
            RecPayPartyFrm.MdiParent = Me
            RecPayPartyFrm.Show()
            RecPayPartyFrm.TittleHead.Text = "Payment (Suppliers)"
            RecPayPartyFrm.ActLBL.Text = ""
            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Discount Allowed reuses the customer receipt title. Only the ActLBL text marks it as a
    ''' discount.
    ''' </summary>
    Private Sub DiscountAllowedToCustomersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiscountAllowedToCustomersToolStripMenuItem.Click
        '-------Open Voucher
        If RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")

        Else
            Me.Cursor = Cursors.WaitCursor
            RecPayPartyFrm.MdiParent = Me
            RecPayPartyFrm.Show()
            RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"
            RecPayPartyFrm.ActLBL.Text = "Discount Allowed"
            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Discount Received reuses the supplier payment title, with "Discount Received" as its ActLBL
    ''' sub-type.
    ''' </summary>
    Private Sub DiscountReceivedFromSuppliersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiscountReceivedFromSuppliersToolStripMenuItem.Click

        '-------Open Voucher
        If RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")

        Else
            Me.Cursor = Cursors.WaitCursor
            RecPayPartyFrm.MdiParent = Me
            RecPayPartyFrm.Show()
            RecPayPartyFrm.TittleHead.Text = "Payment (Suppliers)"
            RecPayPartyFrm.ActLBL.Text = "Discount Received"
            Me.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Write Off is also a customer receipt, marked only by its ActLBL text.
    ''' </summary>
    Private Sub WriteOffUnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WriteOffUnToolStripMenuItem.Click
        '-------Open Voucher
        If RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")

        Else
            Me.Cursor = Cursors.WaitCursor
            RecPayPartyFrm.MdiParent = Me
            RecPayPartyFrm.Show()
            RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"
            RecPayPartyFrm.ActLBL.Text = "Write Off"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub AccountsSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountsSummaryToolStripMenuItem.Click
        ' The menu item and the side button open the same summary form, without MdiParent, so it
        ' appears outside the main window.
        AccountsSummaryFrm.Show()
    End Sub

    Private Sub AccountsSummaryBtn_Click(sender As Object, e As EventArgs) Handles AccountsSummaryBtn.Click
        AccountsSummaryFrm.Show()

    End Sub

    Private Sub AccountsSummaryBtn_MouseHover(sender As Object, e As EventArgs) Handles AccountsSummaryBtn.MouseHover
        ' On hover the button widens from its collapsed 13 pixels to 100 so that the full caption
        ' fits.
        AccountsSummaryBtn.Width = 100
        AccountsSummaryBtn.Text = "Acc Summary"
    End Sub

    Private Sub AccountsSummaryBtn_MouseLeave(sender As Object, e As EventArgs) Handles AccountsSummaryBtn.MouseLeave
        ' On leave the button shrinks back to a 13-pixel strip showing only "A", matching the size
        ' the hover handler expands from.
        AccountsSummaryBtn.Width = 13
        AccountsSummaryBtn.Text = "A"
    End Sub
End Class
