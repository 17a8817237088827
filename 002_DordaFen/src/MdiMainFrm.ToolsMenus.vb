' Connects the Tools, reports, administration and support menu items of the main MDI window to the
' forms and helper programs they open. Most handlers attach a shared default form instance as an
' MDI child and show it. Voucher items first check whether their shared voucher form is already
' visible and refuse to open a second one. Report items write a transaction or voucher type into a
' shared selector before or after showing it. Support items start helper executables from the
' install directory with an elevation request, and remote support downloads its program
' asynchronously and starts it from the completion callback. Each time the window is activated,
' the first line of a text file is read into PathTxt.
Imports DordaFen.BusinessClass
Imports System.Net
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.IO
Namespace Global.DordaFen
Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter

    Private Sub VouchersToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

#Region "Trasnsaction Report"
    ''' <summary>
    ''' Label1 tells the shared TransactionReportSelector which transaction type to report. The
    ''' report items in the stock-and-reports handlers use the same instance, so picking one of
    ''' these five while the selector is open changes the type on the window already showing.
    ''' </summary>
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
#End Region
#Region "Accounts Managemant"
    Private Sub NetProfitAnalysisToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NetProfitAnalysisToolStripMenuItem.Click
        NetProfitAnalysisFrm.MdiParent = Me
        NetProfitAnalysisFrm.Show()
    End Sub
    ''' <summary>
    ''' No MdiParent is set here, unlike the neighbouring handlers, so TaxFrm is shown as its own
    ''' window.
    ''' </summary>
    Private Sub TAXReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TAXReportToolStripMenuItem.Click
        TaxFrm.Show()
    End Sub

#End Region
#Region "Sales Managemant"
    Private Sub SalesProfitAnalysisToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesProfitAnalysisToolStripMenuItem.Click
        SalesProfitReportSelector.MdiParent = Me

        SalesProfitReportSelector.Show()

    End Sub

    Private Sub PriceUpdaterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PriceUpdaterToolStripMenuItem.Click
        PriceUpdaterFrm.MdiParent = Me
        PriceUpdaterFrm.Show()
    End Sub
#End Region

#Region "Administration Rights"
    Private Sub RemindersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemindersToolStripMenuItem.Click
        Reminders.MdiParent = Me
        Reminders.Show()
    End Sub

    Private Sub ProfitAndLossAccountToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub BalanceSheetToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub EndOfTheYearToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EndOfTheYearToolStripMenuItem.Click
        EndOfTheYear.MdiParent = Me
        EndOfTheYear.Show()
    End Sub
    Private Sub ClearTransactionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearTransactionsToolStripMenuItem.Click
        ' Only the exact role text "User" is turned away. Any other value in UserRollLbl,
        ' including an empty one, opens the clear-data form.
        If UserRollLbl.Text = "User" Then
            MsgBox("Please Login Admin.", MsgBoxStyle.OkOnly)
            Return
        End If
        ClearDataFrm.MdiParent = Me
        ClearDataFrm.Show()
    End Sub

    Private Sub UserAccountsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UserAccountsToolStripMenuItem.Click
        ' This uses the same role test as Clear Transactions, so only the exact text "User" is
        ' blocked.
        If UserRollLbl.Text = "User" Then
            MsgBox("Only Admin Can Access User Accounts", MsgBoxStyle.OkOnly)
            Return
        End If
        UserAccount2.MdiParent = Me
        UserAccount2.Show()
    End Sub
    Private Sub DataBackupRestoreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DataBackupRestoreToolStripMenuItem.Click
        ' MsgBox is modal, so the backup manager is not started until the user dismisses this
        ' message.
        MsgBox("Please wait while for loading database backup manager.")

        Dim installPath As String = My.Application.Info.DirectoryPath

        Dim installerPath As String = installPath & "\" & "Backup_Manager_" & "DordaFen" & ".exe"

        Dim startInfo = New ProcessStartInfo()
        Dim iProgram = New Process()

        ' With UseShellExecute on, the "runas" verb asks the shell to start the program elevated,
        ' so Windows shows its consent prompt first.
        With startInfo
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
            .FileName = installerPath
        End With

        iProgram = Process.Start(startInfo)
    End Sub
    Private Sub UpdateDBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateDBToolStripMenuItem.Click
        UpdateDB.MdiParent = Me
        UpdateDB.Show()
    End Sub
    Private Sub AdvanceVoucherSearchToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub RegisterApplicationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RegisterApplicationToolStripMenuItem.Click
        Try
            ' Ping throws when the host cannot be resolved or the network is down, which lands in
            ' the Catch and shows the offline message. A False result skips the whole block and
            ' shows nothing.
            If My.Computer.Network.Ping("www.google.com") = True Then

                Dim installPath As String = My.Application.Info.DirectoryPath

                Dim installerPath As String = installPath & "\" & "DordaFen_App_Registration.exe"

                Dim startInfo = New ProcessStartInfo()
                Dim iProgram = New Process()

                With startInfo
                    .UseShellExecute = True
                    .WindowStyle = ProcessWindowStyle.Normal
                    .Verb = "runas"
                End With

                ' Once the registration program has started, End stops this application at once
                ' and no FormClosing handlers run.
                iProgram = Process.Start(installerPath)
                End
            End If
        Catch ex As Exception
            MsgBox("Registration Required Internet. Your Computer not connected to the internet.")
        End Try
    End Sub
#End Region
#Region "Others"
    Private Sub ExpiryReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExpiryReportToolStripMenuItem.Click
        ExpiryReportFrm.MdiParent = Me
        ExpiryReportFrm.Show()
    End Sub

    Private Sub ExcelImpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExcelImpToolStripMenuItem.Click

    End Sub

    Private Sub QuickPrintToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub
#End Region

#Region "Item Grouping"
    Private Sub ItemGroupingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemGroupingToolStripMenuItem.Click
        GroupItemsFrm.MdiParent = Me
        GroupItemsFrm.Show()
    End Sub
#End Region
#Region "Production"
    ''' <summary>
    ''' Production follows the same sequence as the other MainTransaction2 vouchers: shift check,
    ''' single-voucher check, then a layout chosen by Uinterface and MenuStrip1.
    ''' </summary>
    Private Sub ProductionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductionToolStripMenuItem.Click
        'Z Close Button 
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ' ShowDialog blocks until the shift report closes, and the handler then exits, so the
            ' user must pick Production again to open the voucher.
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        'The Code for Fixed Voucher Format 
        If MainTransaction2.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            'Here Start the Fixed interface
            If MenuStrip1.Visible = True Then
                'Here the 2nd interface is OFF
                Me.Cursor = Cursors.WaitCursor


                MainTransaction2.MdiParent = Me
                ' The menu-strip layout keeps a margin around the voucher. For example, a 1920 x
                ' 1080 main window gives a 1845 x 955 voucher.
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Production"

                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor

                'Here the 2nd interface is ON
                CollapseSidebarForTransaction()
                ' The sidebar is collapsed first, so the MdiClient's ClientSize is measured after
                ' that change. Single throws unless the form holds exactly one MdiClient.
                Dim clientArea As MdiClient = Me.Controls.OfType(Of MdiClient).Single


                MainTransaction2.MdiParent = Me
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                MainTransaction2.Width = clientArea.ClientSize.Width

                MainTransaction2.Height = clientArea.ClientSize.Height
                ' A manual start position is needed for the Location below to take effect, so the
                ' voucher fills the client area from its top-left corner.
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                ' The title is written only after Show returns, so code that runs while the form
                ' loads still sees the previous title.
                MainTransaction2.TittleHead.Text = "Production"

                Me.Cursor = Cursors.Default
            End If

        Else
            'Now the interface is ON 
            'both Sidebar And Menustrip Is OFF

            Me.Cursor = Cursors.WaitCursor
            ' In this branch the voucher opens maximized. No size or position is set, because a
            ' maximized window ignores them.
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Production"

            Me.Cursor = Cursors.Default


        End If
    End Sub
#End Region
#Region "Cashook"
    Private Sub CashClosingReportToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CollectionReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CollectionReportToolStripMenuItem.Click
        CashClosingReport.MdiParent = Me
        CashClosingReport.Show()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

#End Region
#Region "Opening Balance"
    Private Sub OpeningAmountPayableToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningAmountPayableToolStripMenuItem.Click
        ' Journalfrm3 is one shared instance for every opening-balance item, so a visible journal
        ' blocks a new opening entry.
        If Journalfrm3.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        Journalfrm3.MdiParent = Me
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"
        ' The title was set on the line above, so this branch runs on every click. It fixes the
        ' ledger combo to "Opening" and disables it, so the user cannot change the ledger.
        If Journalfrm3.TittleHead.Text = "Opening" Then
            Journalfrm3.LedgerCombo.Text = "Opening"
            Journalfrm3.LedgerCombo.Enabled = False

        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OpeningAmountReceivableToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningAmountReceivableToolStripMenuItem.Click
        If Journalfrm3.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        Journalfrm3.MdiParent = Me
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"
        If Journalfrm3.TittleHead.Text = "Opening" Then
            ' The receivable item locks PayFromCombo, not LedgerCombo as the payable item does.
            Journalfrm3.PayFromCombo.Text = "Opening"
            Journalfrm3.PayFromCombo.Enabled = False

        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OpeningAmountCashBankToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningAmountCashBankToolStripMenuItem.Click
        If Journalfrm3.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        Journalfrm3.MdiParent = Me
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"
        If Journalfrm3.TittleHead.Text = "Opening" Then
            ' Cash and bank opening amounts lock the same combo as receivables.
            Journalfrm3.PayFromCombo.Text = "Opening"
            Journalfrm3.PayFromCombo.Enabled = False

        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OpeningBalanceToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OpeningBalanceToolStripMenuItem1.Click
        If Journalfrm3.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        Journalfrm3.MdiParent = Me
        ' Unlike the other opening items, this one leaves both combos enabled, because its branch
        ' below is empty.
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"
        If Journalfrm3.TittleHead.Text = "Opening" Then

        End If

        Me.Cursor = Cursors.Default
    End Sub
#End Region


    Private Sub UsrPrmissDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles UsrPrmissDataGridView.CellContentClick

    End Sub

#Region "Main App Updater"
    Private Sub TestToolStripMenuItem_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub SQLCommandToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SQLCommandToolStripMenuItem.Click

    End Sub





    ''' <summary>
    ''' This handler runs on every activation, so the file is read again each time the window
    ''' regains focus.
    ''' </summary>
    Private Sub MdiMainFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Any error, such as a missing or locked file, jumps to label 1 and leaves PathTxt
        ' unchanged.
        On Error GoTo 1

        Dim installPath As String = My.Application.Info.DirectoryPath

        Dim filePath As String = installPath & "\" & "DocumentsLink.dll"
        Dim fileReader As System.IO.StreamReader
        fileReader = My.Computer.FileSystem.OpenTextFileReader(filePath)
        Dim stringReader As String
        ' Only the first line is used. On an empty file ReadLine returns Nothing, and assigning
        ' that leaves the text box empty.
        stringReader = fileReader.ReadLine
        PathTxt.Text = stringReader
        fileReader.Close()
1:

    End Sub

    Private Sub RemoteSupportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoteSupportToolStripMenuItem.Click


        ' online becomes True only after the ping succeeds, so the Catch can tell a connection
        ' failure from a later error.
        Dim online As Boolean
        Try
            If My.Computer.Network.Ping("www.google.com") = True Then
                online = True
                ' Running RemoteSupport processes are stopped first so the download can overwrite
                ' the executable.
                For Each proc As Process In Process.GetProcessesByName("RemoteSupport")
                    proc.Kill()
                Next

                Me.Cursor = Cursors.WaitCursor

                Dim installPath As String = My.Application.Info.DirectoryPath

                Dim newApp = installPath & "\" & "RemoteSupport" & ".exe"
                Dim oUri As Uri = New Uri("https://downloads.vendor.example/remotesupport/RemoteSupport.exe")
                Dim webclient As WebClient
                webclient = New WebClient()
                ' Path.Combine returns its second argument when that argument is rooted. newApp is
                ' built from the absolute install path, so the file is saved in the install
                ' directory, the same path the completion handler starts.
                Dim localPath As String = New String(System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), newApp))
                Dim file As System.IO.FileInfo = New System.IO.FileInfo(localPath)
                If Not System.IO.Directory.Exists(file.Directory.FullName) Then
                    System.IO.Directory.CreateDirectory(file.Directory.FullName)
                End If

                ' The handler is attached before the download begins. WebClient raises the
                ' completion event on the UI thread that started the download, so the handler can
                ' reset the cursor and show messages.
                AddHandler webclient.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                ' DownloadFileAsync returns at once. The wait cursor stays on until the completion
                ' handler resets it.
                webclient.DownloadFileAsync(oUri, localPath)

            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' An exception before the ping succeeds shows the offline text. One after that, such
            ' as a folder or download setup error, shows its own message.
            MsgBox(If(online, ex.Message, "Computer not connected to the internet."))
        End Try
    End Sub


    Private Sub webclient_DownloadDataCompleted(
            ByVal sender As Object,
            ByVal e As AsyncCompletedEventArgs)

        Me.Cursor = Cursors.Default
        ' A cancelled or failed download stops here, and nothing is started.
        If e.Cancelled OrElse e.Error IsNot Nothing Then
            MsgBox("Remote support download failed.")
            Return
        End If
        Dim installPath As String = My.Application.Info.DirectoryPath

        ' This is the same file the download wrote, because the Path.Combine result resolves to
        ' the install directory.
        Dim installerPath As String = installPath & "\" & "RemoteSupport" & ".exe"

        Dim startInfo = New ProcessStartInfo()
        Dim iProgram = New Process()

        With startInfo
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
            .FileName = installerPath
        End With

        iProgram = Process.Start(startInfo)
    End Sub


#End Region

#Region "Reminders"
    Private Sub BusinessNotesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BusinessNotesToolStripMenuItem.Click
        NotesFrm.MdiParent = Me
        NotesFrm.Show()
    End Sub


#End Region


    Private Sub OpeningBalanceAssetsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningBalanceAssetsToolStripMenuItem.Click
        ' The assets opening entry uses the same shared journal and locks PayFromCombo, as the
        ' receivable item does.
        If Journalfrm3.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        Journalfrm3.MdiParent = Me
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"
        If Journalfrm3.TittleHead.Text = "Opening" Then
            Journalfrm3.PayFromCombo.Text = "Opening"
            Journalfrm3.PayFromCombo.Enabled = False
        End If

        Me.Cursor = Cursors.Default
    End Sub


#Region "Voucher Head"
    Private Sub VoucherHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VoucherHeadToolStripMenuItem.Click
        AdditionalVouchers.MdiParent = Me
        AdditionalVouchers.Show()
    End Sub
#End Region

#Region "Items and Services"
    Private Sub ItemsQureyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemsQureyToolStripMenuItem.Click
        ItemSearchFrm.MdiParent = Me
        ItemSearchFrm.Show()
    End Sub


#End Region

#Region "Location Transfer"
    Private Sub StockLocationHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockLocationHeadToolStripMenuItem.Click
        StockLocationHeadFrm.MdiParent = Me
        StockLocationHeadFrm.Show()
    End Sub

    Private Sub LocationTransferToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LocationTransferToolStripMenuItem.Click

        'Z Close Button 
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If

        If MainTransaction2.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        ' Location Transfer uses the same shift check, single-voucher check and layout choice as
        ' Production; only the title differs.
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            'Here Start the Fixed interface
            If MenuStrip1.Visible = True Then
                'Here the 2nd interface is OFF
                Me.Cursor = Cursors.WaitCursor


                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Location Transfer"

                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor

                'Here the 2nd interface is ON
                CollapseSidebarForTransaction()
                ' Here too the MdiClient is measured after the sidebar collapses, and Single
                ' throws unless exactly one MdiClient exists.
                Dim clientArea As MdiClient = Me.Controls.OfType(Of MdiClient).Single


                MainTransaction2.MdiParent = Me
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                MainTransaction2.Width = clientArea.ClientSize.Width

                MainTransaction2.Height = clientArea.ClientSize.Height
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Location Transfer"

                Me.Cursor = Cursors.Default
            End If
        Else
            'Now the interface is ON 
            'both Sidebar And Menustrip Is OFF

            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Location Transfer"

            Me.Cursor = Cursors.Default
        End If
    End Sub
#End Region

    Private Sub PayToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub
#Region "Transactions Search"
    Private Sub TransactionsSearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransactionsSearchToolStripMenuItem.Click
        AdvVoucherSearchFrm.MdiParent = Me
        AdvVoucherSearchFrm.Show()
    End Sub
#End Region
#Region "Journal Search"
    Private Sub JournalsSearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JournalsSearchToolStripMenuItem.Click
        AdvJournalTracking.MdiParent = Me
        AdvJournalTracking.Show()
    End Sub
    Private Sub JournalAdvacedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JournalAdvacedToolStripMenuItem.Click
        ' JournalAdvFrm is one shared instance, so a visible one is never reopened or retitled
        ' here.
        If JournalAdvFrm.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        JournalAdvFrm.MdiParent = Me
        JournalAdvFrm.Show()
        ' The title is set after Show, so the form's load code runs before "JournalAdv" is in
        ' place.
        JournalAdvFrm.TittleHead.Text = "JournalAdv"

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub UpdateStatementReferToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

#End Region

#Region "Receipt  Payment  Contra Report"


    Private Sub ReceiptReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptReportToolStripMenuItem.Click
        JournalReportFrm.MdiParent = Me
        JournalReportFrm.Show()
        ' Receipt, payment and contra reports share one JournalReportFrm. The voucher type and
        ' title are written after Show, so picking another report while it is open switches the
        ' window already showing.
        JournalReportFrm.VoucherCmb.Text = "Receipt"
        JournalReportFrm.TittleHead.Text = "Receipt Report"
    End Sub

    Private Sub PaymentReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaymentReportToolStripMenuItem.Click
        JournalReportFrm.MdiParent = Me
        JournalReportFrm.Show()
        JournalReportFrm.VoucherCmb.Text = "Payment"
        JournalReportFrm.TittleHead.Text = "Payment Report"
    End Sub

    Private Sub ContraReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContraReportToolStripMenuItem.Click
        JournalReportFrm.MdiParent = Me
        JournalReportFrm.Show()
        JournalReportFrm.VoucherCmb.Text = "Contra"
        JournalReportFrm.TittleHead.Text = "Contra Report"
    End Sub
#End Region

End Class
End Namespace
