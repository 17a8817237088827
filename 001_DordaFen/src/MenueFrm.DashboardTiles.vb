' Handlers on the main menu form that open voucher windows, dashboards and lists as children of
' MdiMainFrm and toggle the menu's own panels. Ten voucher tiles share one voucher form,
' MainTransaction2, and tell it apart only by the title text written into its TittleHead label
' after it is shown. A guard on that form's Visible flag keeps a second voucher type from
' replacing one already open. The nhraframe panel works as a pop-up menu: nhrabtn opens it and
' hides the other panels, and each link or button inside it does its job and then hides the frame.
' A timer makes the bell picture blink, and clicking the bell opens the reminders window.
Imports System.Drawing.Drawing2D
Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports Microsoft.Reporting.WinForms
Imports System.Security.Cryptography


Partial Public Class MenueFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the shared voucher form as a Purchase voucher. The other voucher tiles below repeat
    ''' these steps and differ only in the title they write and in whether CohPnl is also hidden.
    ''' </summary>
    Private Sub PurchaseBtn3_Click(sender As Object, e As EventArgs) Handles PurchaseBtn3.Click
        ' MainTransaction2 is one form reused for every voucher type, so while it is visible a new
        ' click would only retitle the open voucher. The user is asked to close it first and
        ' nothing else changes.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            ' With the caption "DordaFen ERP" or empty, the voucher opens as an MDI child a fixed
            ' margin smaller than the parent. For example, a 1366 x 768 parent gives 1291 x 643.
            ' With any other caption it is maximized instead.
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                ' The wait cursor is set on this menu form, not on the voucher. With no Try block
                ' around these steps, the default cursor comes back only after Show and the title
                ' assignment finish.
                Me.Cursor = Cursors.WaitCursor
                ' The parent is assigned before the size and Show, so the voucher opens inside the
                ' main MDI window rather than as a separate top-level window.
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                ' The title is written after Show. On a first show the form's Load event runs
                ' inside Show, so any Load code still sees the previous title text.
                MainTransaction2.TittleHead.Text = "Purchase"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            Else
                ' This branch sets no MdiParent and no size. The voucher is maximized and keeps
                ' whatever parent it already had.
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the Purchase tile, with the voucher titled "Quotation".
    ''' </summary>
    Private Sub QuotationBtn3_Click(sender As Object, e As EventArgs) Handles QuotationBtn3.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            ' Same caption test and margins as the Purchase tile. A 1920 x 1080 parent, for
            ' example, gives a 1845 x 955 voucher.
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Quotation"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Quotation"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Purchase tile, titled "Sales Return". This one also hides CohPnl, so that
    ''' panel is gone once the voucher opens.
    ''' </summary>
    Private Sub SalesRtnBtn3_Click(sender As Object, e As EventArgs) Handles SalesRtnBtn3.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Sales Return"
                SalesSubMenue.Visible = False
                ' CohPnl is hidden in both branches, so the panel state after the click does not
                ' depend on the caption.
                CohPnl.Visible = False
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Sales Return"
                SalesSubMenue.Visible = False
                CohPnl.Visible = False
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Purchase tile, titled "Purchase Return". CohPnl is left as it was.
    ''' </summary>
    Private Sub PurchaseRtnBtn3_Click(sender As Object, e As EventArgs) Handles PurchaseRtnBtn3.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase Return"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase Return"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Purchase tile, titled "Production".
    ''' </summary>
    Private Sub ProductionBtn3_Click(sender As Object, e As EventArgs) Handles ProductionBtn3.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Production"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Production"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Purchase tile, titled "Delivery Note". Like Sales Return, it also hides
    ''' CohPnl in both branches.
    ''' </summary>
    Private Sub DeliveryNoteBtn3_Click(sender As Object, e As EventArgs) Handles DeliveryNoteBtn3.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Delivery Note"
                SalesSubMenue.Visible = False
                CohPnl.Visible = False
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Delivery Note"
                SalesSubMenue.Visible = False
                CohPnl.Visible = False
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Purchase tile, titled "Receipt Note". CohPnl is not touched.
    ''' </summary>
    Private Sub ReceiptNoteBtn3_Click(sender As Object, e As EventArgs) Handles ReceiptNoteBtn3.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Receipt Note"
                SalesSubMenue.Visible = False

                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Receipt Note"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Purchase tile, titled "Job Card".
    ''' </summary>
    Private Sub JobcardBtn3_Click(sender As Object, e As EventArgs) Handles JobcardBtn3.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Job Card"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Job Card"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Purchase tile, titled "Sales Order".
    ''' </summary>
    Private Sub SalesOrderBtn3_Click(sender As Object, e As EventArgs) Handles SalesOrderBtn3.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Sales Order"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Sales Order"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Purchase tile, titled "Purchase Order".
    ''' </summary>
    Private Sub PurchaseOrderBtn3_Click(sender As Object, e As EventArgs) Handles PurchaseOrderBtn3.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase Order"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase Order"
                SalesSubMenue.Visible = False
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the separate JournalAdvFrm form with its own open-voucher guard. It skips the caption
    ''' test and the sizing, so it always becomes an MDI child at its own size.
    ''' </summary>
    Private Sub JournalAdvBtn3_Click(sender As Object, e As EventArgs) Handles JournalAdvBtn3.Click
        If JournalAdvFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        Else
            Me.Cursor = Cursors.WaitCursor
            ' Unlike MainTransaction2, this form is made a child in every case. Its title is also
            ' written after Show, and CohPnl is hidden as with the sales-side vouchers.
            JournalAdvFrm.MdiParent = MdiMainFrm
            JournalAdvFrm.Show()
            JournalAdvFrm.TittleHead.Text = "JournalAdv"
            CohPnl.Visible = False
            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Opens the GST analysis window as an MDI child. There is no Visible guard, so a second click
    ''' calls Show again on the same form.
    ''' </summary>
    Private Sub gstanalysbtn_Click(sender As Object, e As EventArgs) Handles gstanalysbtn.Click
        GSTanalysisFrm.MdiParent = MdiMainFrm
        GSTanalysisFrm.Show()

    End Sub

    ''' <summary>
    ''' Opens the all-branches transaction dashboard and hides dashpnl on this menu, so the menu's
    ''' dashboard panel does not remain visible beside the new window.
    ''' </summary>
    Private Sub TransactionAllBranchesBtn_Click(sender As Object, e As EventArgs) Handles TransactionAllBranchesBtn.Click
        TransactionsAllBranchesDashboard.MdiParent = MdiMainFrm
        TransactionsAllBranchesDashboard.Show()
        dashpnl.Visible = False

    End Sub

    ''' <summary>
    ''' Opens the area list as an MDI child and leaves this form's panels unchanged.
    ''' </summary>
    Private Sub areabtn_Click(sender As Object, e As EventArgs) Handles areabtn.Click
        AreaList.MdiParent = MdiMainFrm
        AreaList.Show()
    End Sub

    ''' <summary>
    ''' Wired to bellPic, the picture that belltimer makes blink. A click only reaches it during the
    ''' ticks when the picture is visible.
    ''' </summary>
    Private Sub ReminderPic_Click(sender As Object, e As EventArgs) Handles bellPic.Click
        Reminders.MdiParent = MdiMainFrm
        Reminders.Show()
    End Sub

    ''' <summary>
    ''' Each tick flips bellPic's visibility, so one full on-off blink takes two ticks. With a 500
    ''' ms interval, for example, the bell blinks once per second.
    ''' </summary>
    Private Sub belltimer_Tick(sender As Object, e As EventArgs) Handles belltimer.Tick
        If bellPic.Visible = True Then
            bellPic.Visible = False
        Else
            bellPic.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Toggles the nhraframe pop-up. A click while it is open only hides it and does not bring back
    ''' the panels it hid when it opened.
    ''' </summary>
    Private Sub nhrabtn_Click(sender As Object, e As EventArgs) Handles nhrabtn.Click
        If nhraframe.Visible = True Then
            nhraframe.Visible = False

        Else
            ' Hides the other menu panels before showing the frame, so the frame is the only one
            ' of these panels on screen. dashpnl is set twice with the same value, and the second
            ' set has no further effect.
            CohPnl.Visible = False
            dashpnl.Visible = False
            Panel1.Visible = False
            dashpnl.Visible = False
            Panel2.Visible = False
            nhraframe.Visible = True
        End If


    End Sub

    ''' <summary>
    ''' From here on, each action inside nhraframe hides the frame after it runs, so the pop-up
    ''' closes once a choice is made.
    ''' </summary>
    Private Sub importationbtn_Click(sender As Object, e As EventArgs) Handles importationbtn.Click
        PurchaseProcessDashboard.MdiParent = MdiMainFrm
        PurchaseProcessDashboard.Show()
        nhraframe.Visible = False


    End Sub

    ''' <summary>
    ''' Opens the sales process dashboard as an MDI child and closes the pop-up.
    ''' </summary>
    Private Sub DistributionBtn_Click(sender As Object, e As EventArgs) Handles DistributionBtn.Click
        SalesProcessDashboard.MdiParent = MdiMainFrm
        SalesProcessDashboard.Show()
        nhraframe.Visible = False

    End Sub

    ''' <summary>
    ''' Opens the project dashboard, not a form named after the button, and closes the pop-up.
    ''' </summary>
    Private Sub ServiceMgmt_Click(sender As Object, e As EventArgs) Handles ServiceMgmt.Click
        ProjectDashboard.MdiParent = MdiMainFrm
        ProjectDashboard.Show()
        nhraframe.Visible = False

    End Sub


    ''' <summary>
    ''' Opens the product list. LinkLabel6 opens the same form, so both links lead to one shared
    ''' window.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ProductListFrm.MdiParent = MdiMainFrm
        ProductListFrm.Show()
        nhraframe.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the batch list as an MDI child and closes the pop-up.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        BatchList.MdiParent = MdiMainFrm
        BatchList.Show()
        nhraframe.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the advanced voucher search as an MDI child and closes the pop-up.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        AdvVoucherSearchFrm.MdiParent = MdiMainFrm
        AdvVoucherSearchFrm.Show()
        nhraframe.Visible = False
    End Sub

    ''' <summary>
    ''' TransactionReportSelector is shared between Sales and Purchase reports, and Label1 carries
    ''' the mode. The label is set before Show, so on a first show the form's Load already sees the
    ''' chosen mode.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        TransactionReportSelector.Label1.Text = "Sales"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()
        nhraframe.Visible = False
    End Sub

    ''' <summary>
    ''' Same selector form as LinkLabel4, switched to Purchase. If the selector is already open,
    ''' this relabels the open window.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        TransactionReportSelector.Label1.Text = "Purchase"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()
        nhraframe.Visible = False
    End Sub

    ''' <summary>
    ''' Same target as LinkLabel1; both links show the one product list form.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        ProductListFrm.MdiParent = MdiMainFrm
        ProductListFrm.Show()
        nhraframe.Visible = False
    End Sub

    ''' <summary>
    ''' Opens no window. It only writes the register name into SearchText2 on this form, so whatever
    ''' reacts to that box's text decides what follows.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        SearchText2.Text = "RECALL REGISTER"
        nhraframe.Visible = False

    End Sub

    ''' <summary>
    ''' Same as LinkLabel7, with the expiry register name written into SearchText2.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        SearchText2.Text = "EXPIRY REGISTER"
        nhraframe.Visible = False

    End Sub

    ''' <summary>
    ''' Same as LinkLabel7, with the damage register name written into SearchText2.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        SearchText2.Text = "DAMAGE REGISTER"
        nhraframe.Visible = False

    End Sub


    ''' <summary>
    ''' Opens the expiry report form as an MDI child and closes the pop-up.
    ''' </summary>
    Private Sub expiryreport_Click(sender As Object, e As EventArgs) Handles expiryreport.Click
        ExpiryReportFrm.MdiParent = MdiMainFrm
        ExpiryReportFrm.Show()
        nhraframe.Visible = False
    End Sub

    ''' <summary>
    ''' Process.Start with a web address hands it to the shell, which opens it in the default
    ''' browser. The pop-up closes whether or not the page loads.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        System.Diagnostics.Process.Start("https://erp-vendor.example/nhra/")
        nhraframe.Visible = False
    End Sub

    Private Sub nhraframe_Paint(sender As Object, e As PaintEventArgs) Handles nhraframe.Paint

    End Sub

    ''' <summary>
    ''' Clicking an empty spot of the frame, where no link or button sits, closes the pop-up just as
    ''' a second click on nhrabtn does.
    ''' </summary>
    Private Sub nhraframe_Click(sender As Object, e As EventArgs) Handles nhraframe.Click
        nhraframe.Visible = False
    End Sub
End Class
