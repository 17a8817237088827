' Event handlers for the menu form's buttons, link labels and menu items, each of which opens
' another form through its My.Forms default instance, mostly as an MDI child of MdiMainFrm, and
' then usually hides the panel or frame it was chosen from. Because default instances are shared,
' MainTransaction2, RecPayFrm and RecPayPartyFrm each serve several menu entries, and the handlers
' tell the uses apart only by the caption and label text they set. Before reusing one of these,
' the handler checks that it is not already visible, so an open voucher is never retitled under
' the user. Whether a transaction form opens docked or maximized depends on the main frame's
' Uinterface text.
Partial Public Class MenueFrm
    Inherits System.Windows.Forms.Form

    Private Sub inquirybtn_Click(sender As Object, e As EventArgs) Handles inquirybtn.Click
        My.Forms.InquiryMgmt.MdiParent = My.Forms.MdiMainFrm
        My.Forms.InquiryMgmt.Show()
        ' The panel is hidden only after the form is shown, so the menu closes once the new window
        ' is open.
        Panel1.Visible = False
    End Sub

    Private Sub PhysicalStockBTN_Click(sender As Object, e As EventArgs) Handles PhysicalStockBTN.Click
        ' MainTransaction2 is one shared default instance, so opening it again while visible would
        ' only replace the caption of the voucher the user is working on.
        If My.Forms.MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else

            ' When the interface text is "DordaFen ERP" or empty, the voucher opens as an MDI
            ' child sized from the main frame. Any other text opens it maximized, and this handler
            ' does not set MdiParent in that case.
            If My.Forms.MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or My.Forms.MdiMainFrm.Uinterface.Text = "" Then

                Me.Cursor = Cursors.WaitCursor
                My.Forms.MainTransaction2.MdiParent = My.Forms.MdiMainFrm
                ' The child is sized from the main frame with fixed margins; a 1366 by 768 frame
                ' gives a 1291 by 643 voucher.
                My.Forms.MainTransaction2.Width = My.Forms.MdiMainFrm.Width - 75
                My.Forms.MainTransaction2.Height = My.Forms.MdiMainFrm.Height - 125
                My.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen

                My.Forms.MainTransaction2.Show()
                ' The caption is set after Show, so anything the form does while first showing
                ' runs before it carries this title.
                My.Forms.MainTransaction2.TittleHead.Text = "Physical Stock"
                Me.Cursor = Cursors.Default
            Else

                Me.Cursor = Cursors.WaitCursor
                My.Forms.MainTransaction2.WindowState = FormWindowState.Maximized
                My.Forms.MainTransaction2.Show()
                My.Forms.MainTransaction2.TittleHead.Text = "Physical Stock"

                ' Only the maximized branch hides SalesSubMenue; the MDI branch leaves it open.
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    Private Sub ZrtpBtn_Click(sender As Object, e As EventArgs) Handles ZrtpBtn.Click
        My.Forms.ZReportFrm.MdiParent = My.Forms.MdiMainFrm
        My.Forms.ZReportFrm.Show()
    End Sub

    Private Sub alertLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles alertLink.LinkClicked
        My.Forms.Reminders.MdiParent = My.Forms.MdiMainFrm
        My.Forms.Reminders.Show()
        ' Each link in nhraframe hides the frame after it has acted, as this one does.
        nhraframe.Visible = False
    End Sub

    Private Sub LinkLabel10_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        ' Unlike the other links, this one opens no form; it only puts a fixed search term into
        ' SearchText2.
        SearchText2.Text = "ADVERSE EVENT"
        nhraframe.Visible = False
    End Sub
    Private Sub LinkLabel12_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        My.Forms.ProductListFrm.MdiParent = My.Forms.MdiMainFrm
        My.Forms.ProductListFrm.Show()
        nhraframe.Visible = False
    End Sub

    Private Sub LinkLabel13_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        My.Forms.ProjectDashboard.MdiParent = My.Forms.MdiMainFrm
        My.Forms.ProjectDashboard.Show()
        nhraframe.Visible = False
    End Sub

    ''' <summary>
    ''' Does the same as LinkLabel13, so both links bring up the one ProjectDashboard instance.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        My.Forms.ProjectDashboard.MdiParent = My.Forms.MdiMainFrm
        My.Forms.ProjectDashboard.Show()
        nhraframe.Visible = False
    End Sub

    Private Sub LinkLabel14_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        If My.Forms.MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or My.Forms.MdiMainFrm.Uinterface.Text = "" Then
            My.Forms.NewItemFrm.MdiParent = My.Forms.MdiMainFrm
            My.Forms.NewItemFrm.Show()
            nhraframe.Visible = False
        Else
            ' ShowDialog returns only when the form closes, so in this branch the caption is set
            ' before the dialog is shown.
            My.Forms.NewItemFrm.Button27.Text = "Safety Notice"
            ' ShowDialog blocks this handler until the form closes, so nhraframe stays visible
            ' behind the dialog until then.
            My.Forms.NewItemFrm.ShowDialog()
            nhraframe.Visible = False
        End If
        ' This runs in both branches. In the MDI branch Show returns at once, so the caption
        ' changes while the form is already on screen. In the dialog branch it runs only after the
        ' dialog has closed.
        My.Forms.NewItemFrm.Button27.Text = "Safety Notice"
    End Sub
    Private Sub ordermgmtbtn_Click(sender As Object, e As EventArgs) Handles ordermgmtbtn.Click
        ' This handler gives KOTfrm no MdiParent and hides its selection controls before showing
        ' it.
        My.Forms.KOTfrm.SelectBtn.Visible = False
        My.Forms.KOTfrm.ComboBox2.Visible = False
        ' Columns(10) is the eleventh column, so the grid must already have at least eleven
        ' columns when this runs.
        My.Forms.KOTfrm.OrderMgmtDataGridView.Sort(My.Forms.KOTfrm.OrderMgmtDataGridView.Columns(10), System.ComponentModel.ListSortDirection.Ascending)
        My.Forms.KOTfrm.Show()
        Panel1.Visible = False
    End Sub
    ''' <summary>
    ''' Matches the physical stock handler except for the caption. Both use the one MainTransaction2
    ''' instance, so the visibility guard also keeps these two vouchers from being open at the same
    ''' time.
    ''' </summary>
    Private Sub ProformaInvBtn_Click(sender As Object, e As EventArgs) Handles ProformaInvBtn.Click

        If My.Forms.MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else

            If My.Forms.MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or My.Forms.MdiMainFrm.Uinterface.Text = "" Then

                Me.Cursor = Cursors.WaitCursor
                My.Forms.MainTransaction2.MdiParent = My.Forms.MdiMainFrm
                My.Forms.MainTransaction2.Width = My.Forms.MdiMainFrm.Width - 75
                My.Forms.MainTransaction2.Height = My.Forms.MdiMainFrm.Height - 125
                My.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen

                My.Forms.MainTransaction2.Show()
                My.Forms.MainTransaction2.TittleHead.Text = "Proforma Invoice"
                Me.Cursor = Cursors.Default
            Else

                Me.Cursor = Cursors.WaitCursor
                My.Forms.MainTransaction2.WindowState = FormWindowState.Maximized
                My.Forms.MainTransaction2.Show()
                My.Forms.MainTransaction2.TittleHead.Text = "Proforma Invoice"

                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            End If
        End If

    End Sub


    Private Sub ExpiryDashBtn_Click(sender As Object, e As EventArgs) Handles ExpiryDashBtn.Click
        My.Forms.ExpiryDashboard.MdiParent = My.Forms.MdiMainFrm
        My.Forms.ExpiryDashboard.Show()
        ' Hides dashpnl, the panel this button is chosen from.
        dashpnl.Visible = False
    End Sub

    Private Sub WalkinCustBtn_Click(sender As Object, e As EventArgs) Handles WalkinCustBtn.Click
        My.Forms.PartyList.MdiParent = My.Forms.MdiMainFrm
        ' Unlike most handlers here, this one leaves every panel as it is.
        My.Forms.PartyList.Show()
    End Sub


    Private Sub ReceiptToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptToolStripMenuItem.Click
        ' RecPayFrm serves both Receipt and Payment, which differ only in the TittleHead text set
        ' below, so the guard stops one menu choice from retitling a voucher opened by the other.
        If My.Forms.RecPayFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            My.Forms.RecPayFrm.MdiParent = My.Forms.MdiMainFrm
            My.Forms.RecPayFrm.Show()
            My.Forms.RecPayFrm.TittleHead.Text = "Receipt"

            CohPnl.Visible = False
        End If
    End Sub

    Private Sub ReceiptFromCustomersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptFromCustomersToolStripMenuItem.Click
        If My.Forms.RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            My.Forms.RecPayPartyFrm.MdiParent = My.Forms.MdiMainFrm
            My.Forms.RecPayPartyFrm.Show()
            My.Forms.RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"
            ' ActLBL is cleared so that this plain receipt never keeps the text left by the
            ' discount or write-off handlers, which use the same form.
            My.Forms.RecPayPartyFrm.ActLBL.Text = ""
            CohPnl.Visible = False
        End If
    End Sub

    Private Sub PaymentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaymentToolStripMenuItem.Click
        If My.Forms.RecPayFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            My.Forms.RecPayFrm.MdiParent = My.Forms.MdiMainFrm
            My.Forms.RecPayFrm.Show()
            ' Same flow as the receipt handler; only the caption differs.
            My.Forms.RecPayFrm.TittleHead.Text = "Payment"

            CohPnl.Visible = False
        End If
    End Sub

    Private Sub PaymentToSuppliersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaymentToSuppliersToolStripMenuItem.Click
        If My.Forms.RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            My.Forms.RecPayPartyFrm.MdiParent = My.Forms.MdiMainFrm
            My.Forms.RecPayPartyFrm.Show()
            My.Forms.RecPayPartyFrm.TittleHead.Text = "Payment (Suppliers)"
            ' Cleared for the same reason as in the customer receipt handler, as the discount
            ' received handler also sets this label.
            My.Forms.RecPayPartyFrm.ActLBL.Text = ""
            CohPnl.Visible = False
        End If
    End Sub

    Private Sub DiscountAllowedToCustomersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiscountAllowedToCustomersToolStripMenuItem.Click
        If My.Forms.RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            My.Forms.RecPayPartyFrm.MdiParent = My.Forms.MdiMainFrm
            My.Forms.RecPayPartyFrm.Show()
            My.Forms.RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"
            ' RecPayPartyFrm's mode is the pair of caption and ActLBL: "Receipt (Customers)" with
            ' empty text is a plain receipt, with "Discount Allowed" a discount, and with "Write
            ' Off" a write-off. "Payment (Suppliers)" is paired with empty text or "Discount
            ' Received".
            My.Forms.RecPayPartyFrm.ActLBL.Text = "Discount Allowed"
            CohPnl.Visible = False
        End If
    End Sub

    Private Sub DiscountReceivedFromSuppliersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiscountReceivedFromSuppliersToolStripMenuItem.Click
        If My.Forms.RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            My.Forms.RecPayPartyFrm.MdiParent = My.Forms.MdiMainFrm
            My.Forms.RecPayPartyFrm.Show()
            My.Forms.RecPayPartyFrm.TittleHead.Text = "Payment (Suppliers)"
            My.Forms.RecPayPartyFrm.ActLBL.Text = "Discount Received"
            CohPnl.Visible = False
        End If
    End Sub

    Private Sub WriteOffUncollectableBillsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WriteOffUncollectableBillsToolStripMenuItem.Click
        If My.Forms.RecPayPartyFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            My.Forms.RecPayPartyFrm.MdiParent = My.Forms.MdiMainFrm
            My.Forms.RecPayPartyFrm.Show()
            My.Forms.RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"
            ' A write-off reuses the customer receipt caption and differs from a receipt only in
            ' this label.
            My.Forms.RecPayPartyFrm.ActLBL.Text = "Write Off"
            CohPnl.Visible = False
        End If
    End Sub

    Private Sub NorranixBtn_Click(sender As Object, e As EventArgs) Handles NorranixBtn.Click
        ' Any text other than exactly "Enable", empty text included, shows the licence message and
        ' returns before NorranixRpt is shown.
        If My.Forms.MdiMainFrm.NorranixTxt.Text <> "Enable" Then
            MsgBox("Norranix Report is an add-on module and requires a separate license. Please contact the DordaFen team to activate this feature.")
            Exit Sub
        End If

        My.Forms.NorranixRpt.MdiParent = My.Forms.MdiMainFrm
        My.Forms.NorranixRpt.Show()
        nhraframe.Visible = False
    End Sub


End Class
