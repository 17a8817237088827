' Click handlers on the menu form that open the program's other windows, most of them as MDI
' children of MdiMainFrm. Each form is reached through its VB default instance, so repeated clicks
' reuse one window, and the text a handler writes into it (TittleHead, Label1, VCTemp) is the only
' thing that tells one voucher or report kind from another. Voucher buttons all share
' MainTransaction2 and refuse to open while it is visible. The statement-of-accounts button first
' reads the user's permission row from SQL Server, and the voucher-setting search filters a bound
' grid by branch and name.
Imports System.Data.SqlClient

Partial Public Class MenueFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the shared voucher form as a Sales Order; the Purchase Order, Stock Transfer and
    ''' Production buttons below follow the same steps and differ only in the title text.
    ''' </summary>
    Private Sub SalesOrderBtn_Click(sender As Object, e As EventArgs) Handles SalesOrderBtn.Click

        ' Only one voucher can be open at a time, because every voucher button reuses the same
        ' MainTransaction2 instance; without this check, a second click would just retitle the
        ' voucher the user is working on.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        ' A caption of "DordaFen ERP" or an empty caption gives a window set inside the main form
        ' instead of a maximized one. For example, a 1366 x 768 main window gives a 1291 x 643
        ' voucher. Any other caption takes the maximized path below.
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            ' The title is written after Show, so it is set on the instance that is now on screen,
            ' whether or not that instance was just created.
            MainTransaction2.TittleHead.Text = "Sales Order"
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' In the maximized path the voucher is not made an MDI child, and the sales submenu on
        ' this form is hidden; the windowed path above leaves that submenu as it is.
        Me.Cursor = Cursors.WaitCursor
        MainTransaction2.WindowState = FormWindowState.Maximized
        MainTransaction2.Show()
        MainTransaction2.TittleHead.Text = "Sales Order"
        SalesSubMenue.Visible = False
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Same flow as the sales order button, with the title set to Purchase Order.
    ''' </summary>
    Private Sub PurchaseOrderBtn_Click(sender As Object, e As EventArgs) Handles PurchaseOrderBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Purchase Order"
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        MainTransaction2.WindowState = FormWindowState.Maximized
        MainTransaction2.Show()
        MainTransaction2.TittleHead.Text = "Purchase Order"
        SalesSubMenue.Visible = False
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Same flow as the sales order button, with the title set to Stock Transfer.
    ''' </summary>
    Private Sub StockTransferBtn_Click(sender As Object, e As EventArgs) Handles StockTransferBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Stock Transfer"
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        MainTransaction2.WindowState = FormWindowState.Maximized
        MainTransaction2.Show()
        MainTransaction2.TittleHead.Text = "Stock Transfer"
        SalesSubMenue.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Setting MdiParent before Show places the list inside the main window; because this is the
    ''' default instance, a second click shows the same form again rather than a new copy.
    ''' </summary>
    Private Sub ItemHedBtn_Click(sender As Object, e As EventArgs) Handles ItemHedBtn.Click
        ProductListFrm.MdiParent = MdiMainFrm
        ProductListFrm.Show()
    End Sub

    Private Sub CategoryHedBtn_Click(sender As Object, e As EventArgs) Handles CategoryHedBtn.Click
        CategoryList.MdiParent = MdiMainFrm
        CategoryList.Show()
    End Sub

    Private Sub UnitBtn_Click(sender As Object, e As EventArgs) Handles UnitBtn.Click
        UnitOfMeasurementFrm.MdiParent = MdiMainFrm
        UnitOfMeasurementFrm.Show()
    End Sub

    Private Sub Manufacturerbtn_Click(sender As Object, e As EventArgs) Handles Manufacturerbtn.Click
        ManufacturerList.MdiParent = MdiMainFrm
        ManufacturerList.Show()
    End Sub

    Private Sub UnitConvBtn_Click(sender As Object, e As EventArgs) Handles UnitConvBtn.Click
        UnitConversionList.MdiParent = MdiMainFrm
        UnitConversionList.Show()
    End Sub

    Private Sub RackBtn_Click(sender As Object, e As EventArgs) Handles RackBtn.Click
        RackList.MdiParent = MdiMainFrm
        RackList.Show()
    End Sub

    Private Sub TaxClassBtn_Click(sender As Object, e As EventArgs) Handles TaxClassBtn.Click
        TaxClassListFrm.MdiParent = MdiMainFrm
        TaxClassListFrm.Show()
    End Sub

    Private Sub BranchBtn_Click(sender As Object, e As EventArgs) Handles BranchBtn.Click
        BranchesFrm.MdiParent = MdiMainFrm
        BranchesFrm.Show()
    End Sub

    Private Sub CustomerHddBtn_Click(sender As Object, e As EventArgs) Handles CustomerHddBtn.Click
        ' Customers and suppliers share the PartyHead form; the only difference between this
        ' handler and the next is the text left in MdiMainFrm.VCTemp before the form is shown.
        MdiMainFrm.VCTemp.Text = "Customers"
        PartyHead.MdiParent = MdiMainFrm
        PartyHead.Show()

    End Sub

    Private Sub SupplierHddBtn_Click(sender As Object, e As EventArgs) Handles SupplierHddBtn.Click
        MdiMainFrm.VCTemp.Text = "Suppliers"
        PartyHead.MdiParent = MdiMainFrm
        PartyHead.Show()
    End Sub
    Private Sub LedgersBtn_Click(sender As Object, e As EventArgs) Handles LedgersBtn.Click
        ' Switches this form's content area to the ledger panel by hiding every other panel first,
        ' then docking the ledger panel so it fills the space they occupied.
        TransactionPNL.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        LogoPnl.Visible = False
        SettingPnl.Visible = False
        HeadPnl.Visible = False
        LedgerPanel.Visible = True
        LedgerPanel.Dock = DockStyle.Fill

    End Sub

    Private Sub AccgrpBtn_Click(sender As Object, e As EventArgs) Handles AccgrpBtn.Click
        AccountGroupFrm.MdiParent = MdiMainFrm
        AccountGroupFrm.Show()
    End Sub

    Private Sub BatchBtn_Click(sender As Object, e As EventArgs) Handles BatchBtn.Click
        BatchList.MdiParent = MdiMainFrm
        BatchList.Show()
    End Sub

    Private Sub AccountHeadRptBtn_Click(sender As Object, e As EventArgs) Handles AccountHeadRptBtn.Click
        ' The connection string is taken at click time from a text box on Form1, so whatever that
        ' box holds at that moment is the database that gets queried.
        con21.ConnectionString = Form1.DTConText.Text
        ' SqlConnection.Open throws on a connection that is already open, so any leftover open
        ' state on the shared connection is closed first.
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Looks up the current user's view permission for the Statement Of Accounts voucher, using
        ' the name shown in MdiMainFrm.UserLBL.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Statement Of Accounts'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr21 As SqlDataReader
        Dim PV As String
        dr21 = cmd21.ExecuteReader
        ' Only the first row's first column is read; when there is no row, the variable stays
        ' Nothing.
        If dr21.Read Then
            PV = dr21.Item(0).ToString
        End If
        con21.Close()
        ' Only the exact text Block denies access. A missing row (Nothing compares equal to an
        ' empty string in VB) or any other value opens the selector, preset to the branch shown on
        ' the main form.
        If PV = "Block" Then
            MsgBox("User permission denied.")
        Else
            StatementOfAccSelectorFRm.MdiParent = MdiMainFrm
            StatementOfAccSelectorFRm.Show()
            StatementOfAccSelectorFRm.BranchCombo.Text = MdiMainFrm.branchlbl.Text
        End If
    End Sub

    Private Sub StockRptBtn_Click(sender As Object, e As EventArgs) Handles StockRptBtn.Click
        ' The stock report form is not given an MDI parent here. If it is minimized it is brought
        ' back maximized; otherwise it is shown, which leaves an already-visible window in its
        ' current state.
        If StockRptFrm.WindowState = FormWindowState.Minimized Then
            StockRptFrm.WindowState = FormWindowState.Maximized
        Else
            StockRptFrm.Show()
        End If
    End Sub

    Private Sub SalesRptbtn_Click(sender As Object, e As EventArgs) Handles SalesRptbtn.Click
        ' Every report button drives the one TransactionReportSelector instance and differs only
        ' in the text put in Label1. The label is set before Show, so the text is already in place
        ' when the selector loads; clicking another report button while it is open relabels the
        ' same window.
        TransactionReportSelector.Label1.Text = "Sales"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()
    End Sub

    Private Sub SalesRtnRpt_Click(sender As Object, e As EventArgs) Handles SalesRtnRpt.Click
        TransactionReportSelector.Label1.Text = "Sales Return"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()
    End Sub

    Private Sub PurchRptBtn_Click(sender As Object, e As EventArgs) Handles PurchRptBtn.Click
        TransactionReportSelector.Label1.Text = "Purchase"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()
    End Sub

    Private Sub PurchaRetReport_Click(sender As Object, e As EventArgs) Handles PurchaRetReport.Click
        TransactionReportSelector.Label1.Text = "Purchase Return"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()
    End Sub

    Private Sub QotRpt_Click(sender As Object, e As EventArgs) Handles QotRpt.Click
        TransactionReportSelector.Label1.Text = "Quotation"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()

    End Sub

    Private Sub DeliveryRpt_Click(sender As Object, e As EventArgs) Handles DeliveryRpt.Click
        TransactionReportSelector.Label1.Text = "Delivery Note"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()
    End Sub

    Private Sub ReciptNoteRpt_Click(sender As Object, e As EventArgs) Handles ReciptNoteRpt.Click
        TransactionReportSelector.Label1.Text = "Receipt Note"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()
    End Sub

    Private Sub JobcardRptBtn_Click(sender As Object, e As EventArgs) Handles JobcardRptBtn.Click
        TransactionReportSelector.Label1.Text = "Job Card"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()
    End Sub

    Private Sub SalesOrderRpt_Click(sender As Object, e As EventArgs) Handles SalesOrderRpt.Click
        TransactionReportSelector.Label1.Text = "Sales Order"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()
    End Sub

    Private Sub PurchaseOrderRpt_Click(sender As Object, e As EventArgs) Handles PurchaseOrderRpt.Click
        TransactionReportSelector.Label1.Text = "Purchase Order"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()

    End Sub

    Private Sub OpeningRpt_Click(sender As Object, e As EventArgs) Handles OpeningRpt.Click
        TransactionReportSelector.Label1.Text = "Opening Stock"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()

    End Sub

    Private Sub StkInRpt_Click(sender As Object, e As EventArgs) Handles StkInRpt.Click
        TransactionReportSelector.Label1.Text = "Stock Adjustment IN"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()
    End Sub

    Private Sub StockOutRpt_Click(sender As Object, e As EventArgs) Handles StockOutRpt.Click
        TransactionReportSelector.Label1.Text = "Stock Adjustment OUT"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()
    End Sub

    Private Sub ProfitAnBtn_Click(sender As Object, e As EventArgs) Handles ProfitAnBtn.Click
        SalesProfitReportSelector.MdiParent = MdiMainFrm
        SalesProfitReportSelector.Show()
    End Sub

    Private Sub NetProfitBtn_Click(sender As Object, e As EventArgs) Handles NetProfitBtn.Click
        NetProfitAnalysisFrm.MdiParent = MdiMainFrm
        NetProfitAnalysisFrm.Show()
    End Sub

    Private Sub PriceUpdatorBtn_Click(sender As Object, e As EventArgs) Handles PriceUpdatorBtn.Click

        PriceUpdaterFrm.MdiParent = MdiMainFrm
        PriceUpdaterFrm.Show()

    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs)
        ' Opens the journal form as a bank payment. Payment, receipt and contra differ only in
        ' TittleHead and the TransaMade text, and each also hides Panel1 on this form.
        Me.Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = MdiMainFrm
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Payment"
        Panel1.Visible = False
        Journalfrm3.TransaMade.Text = "PaymentBank"

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = MdiMainFrm
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Receipt"
        Panel1.Visible = False
        Journalfrm3.TransaMade.Text = "ReceiptBank"
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = MdiMainFrm
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Contra"
        Panel1.Visible = False
        Journalfrm3.TransaMade.Text = "ContraBank"
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub StkTransferReport_Click(sender As Object, e As EventArgs) Handles StkTransferReport.Click
        TransactionReportSelector.Label1.Text = "Stock Transfer"
        TransactionReportSelector.MdiParent = MdiMainFrm
        TransactionReportSelector.Show()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click

        ' Shows the reminders form inside the main window.
        Reminders.MdiParent = MdiMainFrm
        Reminders.Show()
    End Sub

    Private Sub SMSSettings_Click(sender As Object, e As EventArgs) Handles SMSSettings.Click
        SMSSettingFrm.MdiParent = MdiMainFrm
        SMSSettingFrm.Show()
    End Sub

    Private Sub BkpRstrBtn_Click(sender As Object, e As EventArgs) Handles BkpRstrBtn.Click
        Dim AppPath As String = My.Application.Info.DirectoryPath    'get the current app path
        ' The backup manager executable is expected in the same folder as the running application.
        Dim AppFl As String = AppPath & "\Backup_Manager_DordaFen.exe"
        Dim StartInfo As New ProcessStartInfo
        Dim Proc As New Process

        With StartInfo
            ' The runas verb asks Windows to start the program elevated, and verbs only take
            ' effect when UseShellExecute is True.
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
        End With
        StartInfo.FileName = AppFl
        Proc = Process.Start(StartInfo)

    End Sub

    Private Sub UserAccounts_Click(sender As Object, e As EventArgs) Handles UserAccounts.Click
        ' Only the exact role text User is turned away; any other value in the role label,
        ' including an empty one, reaches the user accounts form.
        If MdiMainFrm.UserRollLbl.Text = "User" Then
            MsgBox("Only Admin Can Access User Accounts")
            Exit Sub
        End If

        UserAccount2.MdiParent = MdiMainFrm
        UserAccount2.Show()

    End Sub


    Private Sub ApplicationSetBtn_Click(sender As Object, e As EventArgs) Handles ApplicationSetBtn.Click

        ApplicationSettingsFrm.MdiParent = MdiMainFrm
        ApplicationSettingsFrm.Show()

    End Sub

    ''' <summary>
    ''' Same flow as the sales order button, with the title set to Production.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Production"
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        MainTransaction2.WindowState = FormWindowState.Maximized
        MainTransaction2.Show()
        MainTransaction2.TittleHead.Text = "Production"
        SalesSubMenue.Visible = False
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub DashReceipt_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs)
        ' Shows the reminders form inside the main window, then hides Panel1 as the other Panel1
        ' handlers here do.
        Reminders.MdiParent = MdiMainFrm
        Reminders.Show()
        Panel1.Visible = False
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs)
        NotesFrm.MdiParent = MdiMainFrm
        NotesFrm.Show()
        Panel1.Visible = False
    End Sub

    Private Sub Button8_Click_1(sender As Object, e As EventArgs)
        ' The shell opens the address in the default browser, and then Panel1 is hidden.
        Process.Start("https://www.xe.com/")
        Panel1.Visible = False
    End Sub

    Private Sub Button7_Click_1(sender As Object, e As EventArgs)
        Process.Start("https://www.speedtest.net/")
        Panel1.Visible = False
    End Sub

    Private Sub ChtBtn_Click(sender As Object, e As EventArgs)
        MsgBox("Coming Soon")
        Panel1.Visible = False
    End Sub

    Private Sub VoucherSettingTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles VoucherSettingTBLBindingNavigatorSaveItem.Click
        ' Validate commits any value still being typed in a bound control, and EndEdit pushes the
        ' current grid row into the dataset. Without these two steps, UpdateAll would skip the row
        ' being edited, because only changes already in DordaFenDBDataSet are written back through
        ' the table adapters.
        Me.Validate()
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged

        ' The grid only appears while there is search text; clearing the box hides it even though
        ' the filter still applies.
        If SearchText2.Text = "" Then

            VoucherSettingTBLDataGridView.Visible = False
        Else
            VoucherSettingTBLDataGridView.Visible = True
        End If
        ' If the typed text breaks the filter expression, for example with a single quote, setting
        ' Filter raises an error and the jump to L0 ends the handler, leaving the previous filter
        ' in effect.
        On Error GoTo L0
        ' Restricts the grid to voucher settings of the branch on the main form whose name
        ' contains the typed text. For example, with branch North and text ab the filter is
        ' VoucherBranch = 'North'and VoucherName Like '%ab%'; empty text gives Like '%%', which
        ' matches every name in that branch.
        VoucherSettingTBLBindingSource.Filter = "VoucherBranch = '" & MdiMainFrm.branchlbl.Text & "'and VoucherName Like '%" & SearchText2.Text & "%'"
L0:
    End Sub

    Private Sub VoucherSettingTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles VoucherSettingTBLDataGridView.CellContentClick

    End Sub
End Class
