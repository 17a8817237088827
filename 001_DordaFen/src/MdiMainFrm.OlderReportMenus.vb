' Menu click handlers for the main MDI frame, which open voucher-entry, report, master-data and
' maintenance windows. Every voucher-entry menu reuses one shared transaction form and will not
' open it while it is already visible. It tells that form which voucher to show only through the
' caption it writes after showing it. The report menus reuse one selector form in the same way and
' differ only in the label text they write. The statement-of-accounts menu first reads a per-user
' permission row from SQL Server through the shared connection fields, and two menus start
' companion executables found beside the application.
Imports System.CodeDom
Imports System.Data.SqlClient
Imports System.IO
Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Connection and command kept at class level for the permission lookup in the
    ''' statement-of-accounts handler; the connection string is reassigned from Form1.DTConText on
    ''' each use, so whatever database that text names at click time is the one queried.
    ''' </summary>
    Dim con21 As SqlConnection
    Dim cmd21 As SqlCommand
    ''' <summary>
    ''' Opens the shared transaction form as a job card; the seven voucher handlers in this file
    ''' share this exact flow and differ only in the caption text.
    ''' </summary>
    Private Sub JobCardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JobCardToolStripMenuItem.Click

        ' The voucher handlers share one form instance, so only one voucher can be open at a time;
        ' a second menu click while it is visible is refused rather than retitling the open
        ' voucher underneath the user.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        ' The plain layout applies when the interface label shows the default application title or
        ' is empty; any other interface text takes the Else branch, which maximizes the form
        ' instead of sizing it as an MDI child.
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = Me
            ' The child is sized relative to the frame, leaving room for the frame's borders, menu
            ' and toolbars; a 1366 by 768 frame gives a 1291 by 643 voucher window.
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            ' The value 1 is FormStartPosition.CenterScreen; it is set before Show because the
            ' start position only takes effect when the form is first displayed.
            MainTransaction2.StartPosition = 1
            MainTransaction2.Show()
            ' The caption is written after Show, so code the form runs during its first load still
            ' sees the previous caption; the text must match exactly what the transaction form
            ' checks to choose the voucher type.
            MainTransaction2.TittleHead.Text = "Job Card"
            Cursor = Cursors.Default
        Else
            Cursor = Cursors.WaitCursor
            ' This branch does not assign MdiParent, so the form opens as its own maximized window
            ' unless it was parented by an earlier click on the other branch.
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Job Card"
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the job card handler; only the caption "Sales Order" differs.
    ''' </summary>
    Private Sub SalesOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesOrderToolStripMenuItem.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = 1
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Sales Order"
            Cursor = Cursors.Default
        Else
            Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Sales Order"
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Same flow, captioned "Purchase Order".
    ''' </summary>
    Private Sub PurchaseOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseOrderToolStripMenuItem.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = 1
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Purchase Order"
            Cursor = Cursors.Default
        Else
            Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Purchase Order"
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Same flow, captioned "Opening Stock".
    ''' </summary>
    Private Sub OpeningStockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningStockToolStripMenuItem.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = 1
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Opening Stock"
            Cursor = Cursors.Default
        Else
            Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Opening Stock"
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Same flow, captioned "Stock Adjustment IN"; the IN and OUT vouchers are told apart only by
    ''' this caption.
    ''' </summary>
    Private Sub StockAdjustmentINToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockAdjustmentINToolStripMenuItem.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = 1
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Stock Adjustment IN"
            Cursor = Cursors.Default
        Else
            Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Stock Adjustment IN"
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Same flow, captioned "Stock Adjustment OUT".
    ''' </summary>
    Private Sub StockAdjustmentOUTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockAdjustmentOUTToolStripMenuItem.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = 1
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Stock Adjustment OUT"
            Cursor = Cursors.Default
        Else
            Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Stock Adjustment OUT"
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Checks the logged-in user's permission for the statement of accounts before opening the
    ''' account selector.
    ''' </summary>
    Private Sub AccountHeadReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountHeadReportToolStripMenuItem.Click

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' The user name is passed as a parameter, while the voucher name is fixed in the SQL text
        ' and must match the PVoucher value stored for this permission.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Statement Of Accounts'"
        cmd21.Parameters.AddWithValue("@PerUserName", UserLBL.Text)
        cmd21.ExecuteNonQuery()

        Dim BlockTB8 As String
        Dim DR8 As SqlDataReader
        DR8 = cmd21.ExecuteReader
        ' Only the first row is read; if the user has no row for this voucher, BlockTB8 stays
        ' Nothing, and in the comparison below Nothing does not equal "Block", so a missing row
        ' grants access.
        If DR8.Read Then
            BlockTB8 = DR8.Item(0).ToString

        End If
        con21.Close()

        ' Access is denied only for the exact value "Block"; any other PView text, including an
        ' empty one, lets the selector open.
        If BlockTB8 = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        End If

        StatementOfAccSelectorFRm.MdiParent = Me
        StatementOfAccSelectorFRm.Show()
        ' The branch combo is filled after Show, so the selector starts on the branch the frame is
        ' currently showing.
        StatementOfAccSelectorFRm.BranchCombo.Text = branchlbl.Text
    End Sub

    Private Sub CustomerHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomerHeadToolStripMenuItem.Click
        ' The same party form serves customers and suppliers; VCTemp's text, set before Show, is
        ' the only thing that differs between this handler and the supplier one.
        VCTemp.Text = "Customers"
        PartyHead.MdiParent = Me
        PartyHead.Show()
    End Sub

    Private Sub SupplierHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupplierHeadToolStripMenuItem.Click
        VCTemp.Text = "Suppliers"
        PartyHead.MdiParent = Me
        PartyHead.Show()
    End Sub

    ''' <summary>
    ''' Same voucher flow as above, captioned "Stock Transfer".
    ''' </summary>
    Private Sub StockTransferToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockTransferToolStripMenuItem.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = 1
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Stock Transfer"
            Cursor = Cursors.Default
        Else
            Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Stock Transfer"
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub SalesReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesReportToolStripMenuItem.Click
        ' One selector form serves every transaction report below; the register is chosen only by
        ' this label caption, so the text must match what the selector expects.
        TransactionReportSelector.Label1.Text = "Sales"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub CashMemoReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CashMemoReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Cash Memo"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub ServiceReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServiceReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Service Register"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub POSReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles POSReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "POS"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub SalesReturnReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesReturnReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Sales Return"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub PurchaseReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Purchase"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub LocalPurchaseReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LocalPurchaseReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Local Purchase"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub PurchaseReturnReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseReturnReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Purchase Return"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    ''' <summary>
    ''' The menu item name is spelled "Repoert" in the designer, and the Handles clause must use
    ''' that spelling.
    ''' </summary>
    Private Sub StockTransferRepoertToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockTransferRepoertToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Stock Transfer"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub QuotationReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuotationReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Quotation"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub DeliveryNoteReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeliveryNoteReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Delivery Note"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub ReceiptNoteReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptNoteReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Receipt Note"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub JobcardReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JobcardReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Job Card"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub SalesOrderReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesOrderReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Sales Order"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub PurchaseOrderReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseOrderReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Purchase Order"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub OpeningStockReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningStockReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Opening Stock"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub StockAdjustmentINReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockAdjustmentINReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Stock Adjustment IN"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub StockAdjustmentOUTReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockAdjustmentOUTReportToolStripMenuItem.Click
        TransactionReportSelector.Label1.Text = "Stock Adjustment OUT"
        TransactionReportSelector.MdiParent = Me
        TransactionReportSelector.Show()
    End Sub

    Private Sub StockReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockReportToolStripMenuItem.Click
        ' A minimized stock report is restored to maximized instead of being shown again; no
        ' MdiParent is assigned here, so the report is not made a child of this frame.
        If StockRptFrm.WindowState = FormWindowState.Minimized Then
            StockRptFrm.WindowState = FormWindowState.Maximized
        Else
            StockRptFrm.Show()
        End If
    End Sub

    Private Sub NetProfitAnalysisToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NetProfitAnalysisToolStripMenuItem.Click
        NetProfitAnalysisFrm.MdiParent = Me
        NetProfitAnalysisFrm.Show()
    End Sub

    Private Sub TAXReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TAXReportToolStripMenuItem.Click
        TaxFrm.MdiParent = Me
        TaxFrm.Show()
    End Sub

    Private Sub SalesProfitAnalysisToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesProfitAnalysisToolStripMenuItem.Click
        SalesProfitReportSelector.MdiParent = Me
        SalesProfitReportSelector.Show()
    End Sub

    Private Sub PriceUpdaterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PriceUpdaterToolStripMenuItem.Click
        PriceUpdaterFrm.MdiParent = Me
        PriceUpdaterFrm.Show()
    End Sub

    Private Sub RemindersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemindersToolStripMenuItem.Click
        Reminders.MdiParent = Me
        Reminders.Show()
    End Sub

    Private Sub TrialBalanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TrialBalanceToolStripMenuItem.Click
        ' Any error while preparing the folder jumps to Line1, so a failure to create it never
        ' stops the trial balance form from opening.
        On Error GoTo Line1:

        Dim p As String
        ' The folder is built from the process's current working directory, not the executable's
        ' folder; with a current directory of C:\App the result is
        ' C:\App\Templates\Reports\TrialBalance, and CreateDirectory also creates any missing
        ' parent folders.
        p = System.Environment.CurrentDirectory & "\Templates\Reports\TrialBalance"
        If System.IO.Directory.Exists(p) = False Then
            System.IO.Directory.CreateDirectory(p)
        End If
Line1:
        TBFrm.Show()
    End Sub

    Private Sub ProfitAndLossAccountToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProfitAndLossAccountToolStripMenuItem.Click

    End Sub

    Private Sub BalanceSheetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BalanceSheetToolStripMenuItem.Click

    End Sub

    Private Sub EndOfTheYearToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EndOfTheYearToolStripMenuItem.Click
        ' The year-end menu only shows a placeholder message and changes no data.
        MsgBox("Coming Soon")
    End Sub

    Private Sub ClearTransactionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearTransactionsToolStripMenuItem.Click

        ' Only the exact role text "User" is refused; any other value in the role label, including
        ' an empty one, reaches the clear-data form.
        If UserRollLbl.Text = "User" Then
            MsgBox("Please Login Admin.")
            Exit Sub
        End If

        ClearDataFrm.MdiParent = Me
        ClearDataFrm.Show()

    End Sub

    Private Sub UserAccountsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UserAccountsToolStripMenuItem.Click
        ' The same role rule as the clear-transactions menu, with its own message.
        If UserRollLbl.Text = "User" Then
            MsgBox("Only Admin Can Access User Accounts")
            Exit Sub
        End If

        UserAccount2.MdiParent = Me
        UserAccount2.Show()
    End Sub

    Private Sub DataBackupRestoreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DataBackupRestoreToolStripMenuItem.Click
        ' MsgBox is modal, so the backup manager starts only after the user dismisses this notice.
        MsgBox("Please wait while for loading database backup manager.")
        Dim LP As String = My.Application.Info.DirectoryPath
        ' The executable is looked for in the application's install folder, unlike the trial
        ' balance templates, which are resolved from the current directory.
        Dim CP As String = LP & "\Backup_Manager_DordaFen.exe"

        Dim StartInfo As New ProcessStartInfo
        Dim LoadMe As New Process

        With StartInfo
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            ' The "runas" verb asks Windows to start the program elevated, and it is honoured only
            ' because UseShellExecute is True.
            .Verb = "runas"
            .FileName = CP
        End With
        LoadMe = Process.Start(StartInfo)

    End Sub

    Private Sub UpdateDBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateDBToolStripMenuItem.Click

        UpdateDB.MdiParent = Me
        UpdateDB.Show()

    End Sub

    Private Sub AdvanceVoucherSearchToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub RegisterApplicationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RegisterApplicationToolStripMenuItem.Click
        ' Any exception raised in this block ends in the same internet-connection message.
        Try

            ' My.Computer.Network.Ping returns False when no reply arrives and throws when no
            ' network is available; on False nothing happens and no message is shown.
            If My.Computer.Network.Ping("www.google.com") Then
                Dim LP As String = My.Application.Info.DirectoryPath
                Dim CP As String = LP & "\DordaFen_App_Registration.exe"

                Dim StartInfo As New ProcessStartInfo
                Dim LoadMe As New Process

                With StartInfo
                    .UseShellExecute = True
                    .WindowStyle = ProcessWindowStyle.Normal
                    .Verb = "runas"
                End With
                ' The registration program is started by its path alone, and the End statement
                ' after it shuts this whole application down at once without raising form closing
                ' events.
                LoadMe = Process.Start(CP)
                End

            End If

        Catch ex As Exception
            MsgBox("Registration Required Internet. Your Computer not connected to the internet.")
        End Try


    End Sub

    Private Sub ExpiryReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExpiryReportToolStripMenuItem.Click
        ' Opens the expiry report as a child window of this frame.
        ExpiryReportFrm.MdiParent = Me
        ExpiryReportFrm.Show()
    End Sub

    Private Sub ExcelImpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExcelImpToolStripMenuItem.Click

    End Sub

    Private Sub QuickPrintToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ItemGroupingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemGroupingToolStripMenuItem.Click
        ' Item grouping and the barcode manager both open as MDI children of this frame through
        ' their shared instances.
        GroupItemsFrm.MdiParent = Me
        GroupItemsFrm.Show()
    End Sub

    Private Sub BarcodeManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BarcodeManagerToolStripMenuItem.Click
        BarcodeFrm3.MdiParent = Me
        BarcodeFrm3.Show()
    End Sub
End Class
