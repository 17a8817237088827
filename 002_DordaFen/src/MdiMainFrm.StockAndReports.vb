' Menu click handlers on the main MDI window that open voucher entry screens, party lists and
' report selectors. The six voucher handlers (sales order, purchase order, opening stock, stock
' adjustment in and out, stock transfer) all drive one shared form instance, MainTransaction2,
' through the same steps: a compulsory-tender gate, a refusal if that form is already visible, a
' layout chosen from Uinterface and MenuStrip1, then Show and a title written to TittleHead. The
' report handlers reuse one TransactionReportSelector and pass the report kind to it through its
' Label1 text. The account statement handler first reads a permission value from UsrPrmiss over
' the shared con21 connection. The customer and supplier handlers pass the party kind through
' VCTemp before showing PartyHead.
Imports System.Data.SqlClient
Imports Microsoft
Imports System.IO.Ports

Namespace Global.DordaFen
Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter

    ''' <summary>
    ''' Opens the shared voucher form titled Sales Order; the other voucher handlers below repeat
    ''' this exact sequence and differ only in the title text.
    ''' </summary>
    Private Sub SalesOrderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesOrderToolStripMenuItem.Click
        ' VB's And does not short-circuit, so all three tests always run. When tender is
        ' compulsory, no shift is recorded and the Z report dialog is not already up, ShowDialog
        ' blocks modally and the handler then exits, so the voucher is not opened even after the
        ' dialog closes; the user must click the menu again.
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        ' Only one MainTransaction2 instance exists, so a second voucher cannot be opened while
        ' one is showing; changing its title here would relabel the open voucher instead.
        If MainTransaction2.Visible Then
            MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Any interface setting other than "DordaFen ERP" or empty takes the maximized path. That
        ' path sets no MdiParent or size, since a maximized window ignores both.
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            ' A visible menu strip selects a windowed child sized from the main window, e.g. a
            ' 1366x768 main window gives a 1291x643 voucher.
            If MenuStrip1.Visible Then
                Me.Cursor = Cursors.WaitCursor
                ' MdiParent is set before Show so the form opens inside this window rather than as
                ' a separate top-level window.
                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                ' The title is written only after Show returns, so anything that runs inside Show,
                ' such as the form's Load event on first display, still sees the previous title.
                MainTransaction2.TittleHead.Text = "Sales Order"
                Me.Cursor = Cursors.Default
            Else
                ' With the menu strip hidden, the voucher fills the MDI client area instead of
                ' floating in it.
                Me.Cursor = Cursors.WaitCursor
                ' The sidebar is collapsed before the MdiClient is measured, so the size read
                ' below reflects whatever layout change this makes.
                CollapseSidebarForTransaction()
                ' Single throws unless this form holds exactly one MdiClient, which it does when
                ' it is an MDI container.
                Dim f As MdiClient = Me.Controls.OfType(Of MdiClient)().Single()
                MainTransaction2.MdiParent = Me
                ' These three panels are hidden only on this path, and none of the handlers here
                ' makes them visible again, so on the shared instance they remain hidden if a
                ' later open takes the menu strip path.
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                ' Width and height copy the client area exactly, and the Manual start position
                ' with location 0,0 pins the voucher to the top-left corner so it covers the whole
                ' area.
                MainTransaction2.Width = f.ClientSize.Width
                MainTransaction2.Height = f.ClientSize.Height
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Sales Order"
                Me.Cursor = Cursors.Default
            End If
        Else
            Me.Cursor = Cursors.WaitCursor
            ' Maximized state is set before Show so the form opens already maximized.
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Sales Order"
            Me.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Same gates and layouts as the sales order handler; only the title differs.
    ''' </summary>
    Private Sub PurchaseOrderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseOrderToolStripMenuItem.Click
        ' Repeats the compulsory-tender gate: the Z report dialog is shown modally and the voucher
        ' is not opened on this click.
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        If MainTransaction2.Visible Then
            MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            If MenuStrip1.Visible Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase Order"
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                ' Sidebar collapse precedes the MdiClient measurement here too, for the same
                ' reason as in the sales order handler.
                CollapseSidebarForTransaction()
                Dim f As MdiClient = Me.Controls.OfType(Of MdiClient)().Single()
                MainTransaction2.MdiParent = Me
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                MainTransaction2.Width = f.ClientSize.Width
                MainTransaction2.Height = f.ClientSize.Height
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase Order"
                Me.Cursor = Cursors.Default
            End If
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Purchase Order"
            Me.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Same sequence as the sales order handler, titled Opening Stock.
    ''' </summary>
    Private Sub OpeningStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpeningStockToolStripMenuItem.Click
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        ' Refuses while any voucher is open, whatever its title, since every voucher uses the same
        ' form.
        If MainTransaction2.Visible Then
            MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            If MenuStrip1.Visible Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Opening Stock"
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                CollapseSidebarForTransaction()
                Dim f As MdiClient = Me.Controls.OfType(Of MdiClient)().Single()
                MainTransaction2.MdiParent = Me
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                MainTransaction2.Width = f.ClientSize.Width
                MainTransaction2.Height = f.ClientSize.Height
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Opening Stock"
                Me.Cursor = Cursors.Default
            End If
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Opening Stock"
            Me.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Same sequence as the sales order handler, titled Stock Adjustment IN.
    ''' </summary>
    Private Sub StockAdjustmentINToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockAdjustmentINToolStripMenuItem.Click
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        If MainTransaction2.Visible Then
            MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            If MenuStrip1.Visible Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Stock Adjustment IN"
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                CollapseSidebarForTransaction()
                ' Throws if no single MdiClient exists, before any change is made to the voucher
                ' form.
                Dim f As MdiClient = Me.Controls.OfType(Of MdiClient)().Single()
                MainTransaction2.MdiParent = Me
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                MainTransaction2.Width = f.ClientSize.Width
                MainTransaction2.Height = f.ClientSize.Height
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Stock Adjustment IN"
                Me.Cursor = Cursors.Default
            End If
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Stock Adjustment IN"
            Me.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Same sequence as the sales order handler, titled Stock Adjustment OUT.
    ''' </summary>
    Private Sub StockAdjustmentOUTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockAdjustmentOUTToolStripMenuItem.Click
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        If MainTransaction2.Visible Then
            MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Any Uinterface value other than the two listed falls through to the maximized layout
        ' below.
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            If MenuStrip1.Visible Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Stock Adjustment OUT"
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                CollapseSidebarForTransaction()
                Dim f As MdiClient = Me.Controls.OfType(Of MdiClient)().Single()
                MainTransaction2.MdiParent = Me
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                MainTransaction2.Width = f.ClientSize.Width
                MainTransaction2.Height = f.ClientSize.Height
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Stock Adjustment OUT"
                Me.Cursor = Cursors.Default
            End If
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Stock Adjustment OUT"
            Me.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Checks the Statement Of Accounts permission for the current user group, then opens the
    ''' statement selector as an MDI child. Unlike the voucher handlers, it has no tender gate and
    ''' no check for an already open voucher.
    ''' </summary>
    Private Sub AccountHeadReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountHeadReportToolStripMenuItem.Click
        'ACCOUNT STATEMENT
        Dim Tempstate As String
        ' The connection string is taken from another form's text box each time, so con21 always
        ' targets whatever that box holds when clicked.
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Statement Of Accounts'"
        ' The lookup key is the text of the user-group label, matched against the PerUserName
        ' column.
        cmd21.Parameters.AddWithValue("@PerUserName", UsergroupLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dirdr2 As SqlDataReader = cmd21.ExecuteReader
        ' Only the first matching row is read. With no row, Tempstate stays Nothing, and in VB
        ' Nothing = "Block" is False, so a missing permission row lets the user in.
        If dirdr2.Read Then
            Tempstate = dirdr2.Item(0).ToString
        End If
        con21.Close()
        ' Only the exact text Block denies access; any other stored value, including an empty one,
        ' allows it.
        If Tempstate = "Block" Then
            MsgBox("User permission denied.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        StatementOfAccSelectorFRm.MdiParent = Me
        StatementOfAccSelectorFRm.Show()
        ' The branch is copied after Show, so the selector ends up showing the current branch
        ' whatever its own startup code set.
        StatementOfAccSelectorFRm.BranchCombo.Text = branchlbl.Text
    End Sub
    ''' <summary>
    ''' VCTemp carries the party kind to PartyHead; it is written before Show, unlike the voucher
    ''' titles, so it is already in place while PartyHead is showing.
    ''' </summary>
    Private Sub CustomerHeadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerHeadToolStripMenuItem.Click
        VCTemp.Text = "Customers"
        PartyHead.MdiParent = Me
        ' If PartyHead is already open, Show does not raise Load again, so switching to Suppliers
        ' only changes VCTemp and whatever PartyHead does with it.
        PartyHead.Show()
    End Sub
    ''' <summary>
    ''' Same shared PartyHead form as the customer handler, with the party kind set to Suppliers.
    ''' </summary>
    Private Sub SupplierHeadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierHeadToolStripMenuItem.Click
        VCTemp.Text = "Suppliers"
        PartyHead.MdiParent = Me
        PartyHead.Show()
    End Sub
    ''' <summary>
    ''' Same sequence as the sales order handler, titled Stock Transfer; like the other vouchers it
    ''' does no permission lookup.
    ''' </summary>
    Private Sub StockTransferToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockTransferToolStripMenuItem.Click
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        ' Applies the same one-open-voucher rule as the other voucher handlers.
        If MainTransaction2.Visible Then
            MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            If MenuStrip1.Visible Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Stock Transfer"
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                CollapseSidebarForTransaction()
                Dim f As MdiClient = Me.Controls.OfType(Of MdiClient)().Single()
                MainTransaction2.MdiParent = Me
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                MainTransaction2.Width = f.ClientSize.Width
                MainTransaction2.Height = f.ClientSize.Height
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Stock Transfer"
                Me.Cursor = Cursors.Default
            End If
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Stock Transfer"
            Me.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Each report handler writes the report kind into the selector's Label1 before showing it; one
    ''' shared selector serves all of them, so a second report click while it is open relabels the
    ''' open selector.
    ''' </summary>
    Private Sub SalesReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Sales"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub
    ''' <summary>
    ''' Same shared selector, labelled Cash Memo.
    ''' </summary>
    Private Sub CashMemoReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashMemoReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Cash Memo"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub
    ''' <summary>
    ''' Same shared selector, labelled Service Register.
    ''' </summary>
    Private Sub ServiceReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServiceReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Service Register"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub
    ''' <summary>
    ''' Same shared selector, labelled POS; these report handlers skip the tender gate that the
    ''' voucher handlers apply.
    ''' </summary>
    Private Sub POSReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles POSReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "POS"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub
    ''' <summary>
    ''' Same shared selector, labelled Sales Return.
    ''' </summary>
    Private Sub SalesReturnReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesReturnReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Sales Return"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub
    ''' <summary>
    ''' Same shared selector, labelled Purchase.
    ''' </summary>
    Private Sub PurchaseReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Purchase"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub
    ''' <summary>
    ''' Same shared selector, labelled Local Purchase.
    ''' </summary>
    Private Sub LocalPurchaseReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocalPurchaseReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Local Purchase"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub
    ''' <summary>
    ''' Same shared selector, labelled Purchase Return.
    ''' </summary>
    Private Sub PurchaseReturnReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseReturnReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Purchase Return"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub
    ''' <summary>
    ''' Same shared selector, labelled Stock Transfer, the same text the stock transfer voucher uses
    ''' as its title.
    ''' </summary>
    Private Sub StockTransferRepoertToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockTransferRepoertToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Stock Transfer"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub
    ''' <summary>
    ''' Same shared selector, labelled Quotation.
    ''' </summary>
    Private Sub QuotationReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuotationReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Quotation"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub
    ''' <summary>
    ''' Same shared selector, labelled Delivery Note.
    ''' </summary>
    Private Sub DeliveryNoteReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeliveryNoteReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Delivery Note"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub
    ''' <summary>
    ''' Same shared selector, labelled Receipt Note.
    ''' </summary>
    Private Sub ReceiptNoteReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptNoteReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Receipt Note"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub
    ''' <summary>
    ''' Same shared selector, labelled Job Card; the label is set before MdiParent and Show, as in
    ''' every report handler here.
    ''' </summary>
    Private Sub JobcardReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JobcardReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Job Card"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

End Class
End Namespace
