' Menu and button handlers for the main MDI window. Most of them make a default-instance form a
' child of this window and show it, and some first or afterwards write a mode string (VoucherCmb,
' TittleHead, VCTemp) that the opened form picks up. Three timers each turn themselves off after
' one tick: BackcolorTimer builds the classic or modern home, LoginAcivitySaveTimer writes a login
' row to ActivityMonitor2, and Timer1 counts pending reminders into UpcomingCount, which both
' BackcolorTimer and Timer1 use to switch on the classic home's bell timer. Three maintenance-tool
' items share one pattern: ping, end any running copy of the tool, then download a fresh copy
' asynchronously. The Panel3 quick search uses Button1.Text as its mode; Button14 or Button3 sets
' it, and serchbtn_Click reads it after a permission lookup in UsrPrmiss.
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.Net
Imports System.IO
Imports System.Web.Script.Serialization
Namespace Global.DordaFen
Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter

    ''' <summary>
    ''' JournalReportFrm serves three reports through one default instance. Each menu item shows it
    ''' and then sets the voucher type and heading, so on first use these values are written after
    ''' the form's Load has already run.
    ''' </summary>
    Private Sub JournalReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JournalReportToolStripMenuItem.Click
        JournalReportFrm.MdiParent = Me
        JournalReportFrm.Show()
        JournalReportFrm.VoucherCmb.Text = "Journal"
        JournalReportFrm.TittleHead.Text = "Journal Report"


    End Sub


    ''' <summary>
    ''' Same shared report form, switched to opening entries by the voucher text "Opening".
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        JournalReportFrm.MdiParent = Me
        JournalReportFrm.Show()
        JournalReportFrm.VoucherCmb.Text = "Opening"
        JournalReportFrm.TittleHead.Text = "Opening Report"


    End Sub

    ''' <summary>
    ''' Third mode of the shared report form, selected by the voucher text "JournalAdv".
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        JournalReportFrm.MdiParent = Me
        JournalReportFrm.Show()
        JournalReportFrm.VoucherCmb.Text = "JournalAdv"
        JournalReportFrm.TittleHead.Text = "JournalAdv Report"
    End Sub

    Private Sub AssignRawMaterialsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AssignRawMaterialsToolStripMenuItem.Click
        AssignRawMaterialsFrm.MdiParent = Me
        AssignRawMaterialsFrm.Show()
    End Sub

    Private Sub BudgetAndControllingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BudgetAndControllingToolStripMenuItem.Click
        BudgetAssign.MdiParent = Me
        BudgetAssign.Show()
    End Sub

    Private Sub StockTransferConfermationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockTransferConfermationToolStripMenuItem.Click
        StockTransferConfirmFrm.MdiParent = Me
        StockTransferConfirmFrm.Show()
    End Sub

    Private Sub AreaOfPartyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AreaOfPartyToolStripMenuItem.Click
        AreaList.MdiParent = Me
        AreaList.Show()
    End Sub

    ''' <summary>
    ''' Stops itself first, so the home screen is built once per Start of this timer.
    ''' </summary>
    Private Sub BackcolorTimer_Tick(sender As Object, e As EventArgs) Handles BackcolorTimer.Tick
        BackcolorTimer.Stop()
        ' In modern navigation the classic home is skipped entirely, and the dashboard home
        ' replaces whatever modern home was open.
        If Not classicNavigation Then
            CloseModernHome()
            OpenDashboardHome()
            Return
        End If


        ' Captured before Show, because showing the home makes it the active MDI child and would
        ' otherwise leave the user's form behind it.
        Dim previousForm = ActiveMdiChild
        classicHome = MenueFrm

        ' The POS logo is swapped in only when the interface text is exactly "DordaFen POS";
        ' AutoBackupBtn_Click fills that text from the first line of AppInterface.dll.
        If Uinterface.Text = "DordaFen POS" Then
            classicHome.LogoPnl.BackgroundImage = POSLogo.Image
        End If

        ApplyClassicHomeBackground()

        classicHome.MdiParent = Me
        classicHome.Show()

        ' Val gives 0 for empty or non-numeric text, so the bell stays off until Timer1 has stored
        ' a nonzero count. For example, "3" turns it on.
        classicHome.belltimer.Enabled = (Val(UpcomingCount.Text) <> 0)

        ' Brings back the form that was active before the home was shown, provided it is still
        ' open and visible.
        If previousForm IsNot Nothing AndAlso Not previousForm.IsDisposed AndAlso previousForm.Visible Then
            previousForm.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Copies navigationWorkspace's BackColor onto the home form and its panels and buttons so they
    ''' blend with the workspace. It does nothing if the classic home was never created or has been
    ''' closed.
    ''' </summary>
    Private Sub ApplyClassicHomeBackground()
        If classicHome Is Nothing OrElse classicHome.IsDisposed Then Return

        Dim homeControls() As Control = {classicHome, classicHome.TransactionPNL, classicHome.Button14,
                                         classicHome.Button23, classicHome.Button15, classicHome.PurchaseSubMenue,
                                         classicHome.SalesSubMenue, classicHome.OpeningSubMenue,
                                         classicHome.HeadPnl, classicHome.LogoPnl, classicHome.CohPnl,
                                         classicHome.Panel1, classicHome.ReportPnl, classicHome.AnalysisPnl,
                                         classicHome.SettingPnl}
        For Each ctl In homeControls
            ctl.BackColor = navigationWorkspace.BackColor
        Next
    End Sub

    Private Sub UpdateStatementReferToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles UpdateStatementReferToolStripMenuItem1.Click
        UpdateReferFrm.MdiParent = Me
        UpdateReferFrm.Show()
    End Sub

    ''' <summary>
    ''' Downloads UpdateTransactions001.exe next to the application. If Ping returns False, the
    ''' method ends with no message. If Ping throws, ipp2v is still False, so the catch reports no
    ''' internet connection rather than the exception text.
    ''' </summary>
    Private Sub UpdatateCostValueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdatateCostValueToolStripMenuItem.Click
        Dim ipp2v As Boolean
        Try
            ipp2v = My.Computer.Network.Ping("www.google.com")

            If ipp2v = True Then
                Dim p() As Process


                ' Ends any running copy of the tool so the executable about to be overwritten is
                ' not held open by that process.
                p = Process.GetProcessesByName("UpdateTransactions001")
                For Each prt As Process In p
                    prt.Kill()
                Next

                Cursor = Cursors.WaitCursor

                Dim PublicDirectory As String

                PublicDirectory = My.Application.Info.DirectoryPath
                Dim updtpre As String = (PublicDirectory & "\UpdateTransactions001.exe")

                Dim url = New Uri("https://downloads.example/tools/UpdateTransactions001.exe")
                Dim client As WebClient = New WebClient()

                ' updtpre is already an absolute path, so Path.Combine returns it unchanged and
                ' the ApplicationData folder is not used. The New String copy yields the same
                ' text, so the file lands in the application directory.
                Dim dPath As String = New String(CType(Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData), updtpre), Char()))
                Dim fInfo As New IO.FileInfo(dPath)

                ' Creates the target folder only if it is absent; for the application directory it
                ' normally exists.
                If Not Directory.Exists(fInfo.Directory.FullName) Then
                    Directory.CreateDirectory(fInfo.Directory.FullName)
                End If

                ' The download runs in the background and completes in
                ' webclient_DownloadDataCompleted2. On this path the wait cursor is not reset
                ' here.
                AddHandler client.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted2
                client.DownloadFileAsync(url, dPath)

                Return

            End If


        Catch ex As Exception
            ' Restores the cursor only on failure. The message depends on whether the ping had
            ' already succeeded.
            Cursor = Cursors.Default
            MsgBox(If(ipp2v, ex.Message, "Computer not connected to the internet."))
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Same download pattern as the cost-value updater, for AccountSpecificationFix.exe, completing
    ''' in webclient_DownloadDataCompleted3.
    ''' </summary>
    Private Sub UpdateAccountSpecificToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateAccountSpecificToolStripMenuItem.Click
        Dim ipp2v As Boolean
        Try
            ipp2v = My.Computer.Network.Ping("www.google.com")

            If ipp2v = True Then
                Dim p() As Process


                p = Process.GetProcessesByName("AccountSpecificationFix")
                For Each prt As Process In p
                    prt.Kill()
                Next

                Cursor = Cursors.WaitCursor

                Dim PublicDirectory As String

                PublicDirectory = My.Application.Info.DirectoryPath
                Dim updtpre As String = (PublicDirectory & "\AccountSpecificationFix.exe")

                Dim url = New Uri("https://downloads.example/tools/AccountSpecificationFix.exe")
                Dim client As WebClient = New WebClient()

                Dim dPath As String = New String(CType(Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData), updtpre), Char()))
                Dim fInfo As New IO.FileInfo(dPath)

                If Not Directory.Exists(fInfo.Directory.FullName) Then
                    Directory.CreateDirectory(fInfo.Directory.FullName)
                End If

                AddHandler client.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted3
                client.DownloadFileAsync(url, dPath)

                Return

            End If


        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(If(ipp2v, ex.Message, "Computer not connected to the internet."))
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Loads three settings, each the first line of a text file beside the executable, into hidden
    ''' text boxes. Each read is guarded separately, so a missing or unreadable file skips only its
    ''' own block.
    ''' </summary>
    Private Sub AutoBackupBtn_Click(sender As Object, e As EventArgs) Handles AutoBackupBtn.Click
        ' If the first read fails, control jumps to errHandler. On success it falls through to the
        ' same label, so the second and third reads always run.
        On Error GoTo errHandler

        Dim PublicDirectory As String

        PublicDirectory = My.Application.Info.DirectoryPath
        Dim printerdialog = PublicDirectory & "\AutoBackup.dll"


        Dim Reader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(printerdialog)
        Dim text As String
        text = Reader.ReadLine
        AutoBackupTxt.Text = text
        Reader.Close()

errHandler:

        ' GoTo -1 clears the active error so the following On Error statement takes effect even
        ' when this point was reached through the error handler.
        On Error GoTo -1
        On Error GoTo NextLine

        Dim PublicDirectory2 As String

        PublicDirectory2 = My.Application.Info.DirectoryPath
        Dim tsdxc = PublicDirectory2 & "\TransactionsDateSelection.dll"


        ' The first line of TransactionsDateSelection.dll goes into TrdtSelectTXT. A failure jumps
        ' to NextLine, leaving the box unchanged.
        Dim Reader2 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(tsdxc)
        Dim text2 As String
        text2 = Reader2.ReadLine
        TrdtSelectTXT.Text = text2
        Reader2.Close()

NextLine:

        ' Same reset before the last block. A failure here ends the method at NextLine2.
        On Error GoTo -1
        On Error GoTo NextLine2

        Dim PublicDirectory3 As String

        PublicDirectory3 = My.Application.Info.DirectoryPath
        Dim assds = PublicDirectory3 & "\AppInterface.dll"


        Dim Reader3 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(assds)
        Dim text3 As String
        text3 = Reader3.ReadLine
        ' BackcolorTimer_Tick compares this text with "DordaFen POS" to choose the home logo.
        Uinterface.Text = text3
        Reader3.Close()

NextLine2:


    End Sub

    ''' <summary>
    ''' Same download pattern again, for TransactionUpdV2.exe, completing in
    ''' webclient_DownloadDataCompleted4.
    ''' </summary>
    Private Sub TransactionUpdV2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransactionUpdV2ToolStripMenuItem.Click
        Dim ipp2v As Boolean
        Try
            ipp2v = My.Computer.Network.Ping("www.google.com")

            If ipp2v = True Then
                Dim p() As Process


                p = Process.GetProcessesByName("TransactionUpdV2")
                For Each prt As Process In p
                    prt.Kill()
                Next

                Cursor = Cursors.WaitCursor

                Dim PublicDirectory As String

                PublicDirectory = My.Application.Info.DirectoryPath
                Dim updtpre As String = (PublicDirectory & "\TransactionUpdV2.exe")

                Dim url = New Uri("https://downloads.example/tools/TransactionUpdV2.exe")
                Dim client As WebClient = New WebClient()

                Dim dPath As String = New String(CType(Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData), updtpre), Char()))
                Dim fInfo As New IO.FileInfo(dPath)

                If Not Directory.Exists(fInfo.Directory.FullName) Then
                    Directory.CreateDirectory(fInfo.Directory.FullName)
                End If

                AddHandler client.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted4
                client.DownloadFileAsync(url, dPath)

                Return

            End If


        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(If(ipp2v, ex.Message, "Computer not connected to the internet."))
            Exit Sub
        End Try
    End Sub

    Private Sub ChequeRegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChequeRegisterToolStripMenuItem.Click
        ChequeRegisterFrm.MdiParent = Me
        ChequeRegisterFrm.Show()
    End Sub

    ''' <summary>
    ''' Records one "Login" activity row for the current user, PC and branch, then disables its own
    ''' timer so it runs once.
    ''' </summary>
    Private Sub LoginAcivitySaveTimer_Tick(sender As Object, e As EventArgs) Handles LoginAcivitySaveTimer.Tick
        ' Uses this form's DTConText, while the other queries in this file read Form1.DTConText.
        ' With Persist Security Info=True, the password stays in ConnectionString after the
        ' connection opens.
        Dim con As New SqlConnection(DTConText.Text & ";Persist Security Info=True")

        ' Both pickers are set to now first, so the date parameter and the combined text below
        ' reflect the moment of logging.
        MainDate.Value = DateTime.Now
        MainTime.Value = DateTime.Now

        Dim query As String

        query = ("insert into ActivityMonitor2
(AMDate,
AMDateTime,
AMPCName,
AMUser,
AMAction,
AMBranch,
AMVCType,
AMVCName,
AMVCNo,
AMNotes)



values(



@AAMDate,
@AAMDateTime,
@AAMPCName,
@AAMUser,
@AAMAction,
@AAMBranch,
@AAMVCType,
@AAMVCName,
@AAMVCNo,
@AAMNotes)")
        Dim com As New SqlCommand(query, con)
        com.Parameters.Add("@AAMDate", SqlDbType.Date).Value = Me.MainDate.Value
        ' AMDateTime is stored as display text, for example the date text, " - ", then the time
        ' text. Its exact format follows the pickers' display format.
        com.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MainDate.Text + " - " + MainTime.Text
        com.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = PCNameTxt.Text
        com.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = UserLBL.Text
        com.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Login"
        com.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = branchlbl.Text
        com.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = "Login"
        com.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = "Login"
        com.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = "0"
        com.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = "Login"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        Try
            con.Open()

            Dim a As Integer
            a = com.ExecuteNonQuery()
            ' A single-row insert should report 1 affected row; any other count shows "Error".
            If (a = 1) Then

            Else
                MsgBox("Error")
            End If
        Finally
            ' Runs even if Open or the insert throws, so the connection is released and the timer
            ' is turned off. The exception itself still propagates.
            con.Dispose()
            LoginAcivitySaveTimer.Enabled = False
        End Try
    End Sub

    Private Sub ActivityMonitorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ActivityMonitorToolStripMenuItem.Click
        ActivityMonitorFrm.MdiParent = Me
        ActivityMonitorFrm.Show()
    End Sub

    Private Sub ReConnectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReConnectToolStripMenuItem.Click
        ' Discards every pooled SqlClient connection, so the next Open everywhere creates a fresh
        ' physical connection. The message is shown without testing any connection.
        SqlConnection.ClearAllPools()
        MsgBox("Connected.")
    End Sub

    Private Sub MdiMainFrm_CausesValidationChanged(sender As Object, e As EventArgs) Handles Me.CausesValidationChanged

    End Sub

    ''' <summary>
    ''' Restores the dashboard from minimized before showing it. Activate then brings it to the
    ''' front even if it was already open, and the home selection is refreshed afterwards.
    ''' </summary>
    Private Sub FinancialStatusDashboardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FinancialStatusDashboardToolStripMenuItem.Click
        Dim fd = AccountsDashBoardFrm
        fd.MdiParent = Me
        If fd.WindowState = FormWindowState.Minimized Then fd.WindowState = FormWindowState.Normal
        fd.Show()
        fd.Activate()

        UpdateHomeSelection()
    End Sub

    Private Sub TransactionsDashboardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransactionsDashboardToolStripMenuItem.Click
        TransactionsDashboard.MdiParent = Me
        TransactionsDashboard.Show()
    End Sub

    Private Sub StatementLockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatementLockToolStripMenuItem.Click
        StatementLockFrm.MdiParent = Me
        StatementLockFrm.Show()

    End Sub

    ''' <summary>
    ''' Opens the search panel in stock mode. Button1.Text is the mode flag that serchbtn_Click
    ''' reads, and only this mode shows the item search-mode combo.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Panel3.Visible = True
        Button1.Text = "Stock Enquiry"
        ItemSearchModeComboBox.Visible = True
        SearchText2.Text = ""
        SearchText2.Focus()

    End Sub

    ''' <summary>
    ''' Runs the Panel3 search according to Button1.Text. Each mode first reads the user group's
    ''' PView value from UsrPrmiss for its voucher name, and only the value "Block" denies access.
    ''' </summary>
    Private Sub serchbtn_Click(sender As Object, e As EventArgs) Handles serchbtn.Click
        If Button1.Text = "Stock Enquiry" Then
            ' Permission Chck
            Dim ShrPrm21 As String
            con20.ConnectionString = Form1.DTConText.Text
            If con20.State = ConnectionState.Open Then
                con20.Close()
            End If
            con20.Open()
            cmd20 = con20.CreateCommand
            cmd20.CommandType = CommandType.Text
            cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Quick Item Search'"
            ' PerUserName is matched against the user group label, so permissions apply per group,
            ' not per individual user.
            cmd20.Parameters.Add("@PerUserName", SqlDbType.NVarChar).Value = UsergroupLBL.Text
            cmd20.ExecuteNonQuery()
            Dim DT20 As SqlDataReader = cmd20.ExecuteReader
            ' If there is no permission row, ShrPrm21 stays Nothing, which is not "Block", so
            ' access is allowed.
            If DT20.Read Then
                ShrPrm21 = DT20.Item(0).ToString
            End If

            con20.Close()
            If ShrPrm21 = "Block" Then
                MsgBox("User permission denied.")
            Else
                ' The search mode and text are copied into QuickItemSearch, and its Timer1 is
                ' enabled so that form acts on them. The panel is then hidden.
                QuickItemSearch.MdiParent = Me
                QuickItemSearch.Show()
                QuickItemSearch.ItemSearchModeComboBox.Text = ItemSearchModeComboBox.Text
                QuickItemSearch.SearchText2.Text = SearchText2.Text
                QuickItemSearch.Timer1.Enabled = True
                Panel3.Visible = False
            End If
            Exit Sub
        End If

        ' Every mode other than Stock Enquiry reaches this 'Statement Of Accounts' check. A mode
        ' text matching neither branch passes the check and then does nothing.
        Dim ShrPrm As String
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Statement Of Accounts'"
        cmd21.Parameters.Add("@PerUserName", SqlDbType.NVarChar).Value = UsergroupLBL.Text
        cmd21.ExecuteNonQuery()
        Dim DT21 As SqlDataReader = cmd21.ExecuteReader
        If DT21.Read Then
            ShrPrm = DT21.Item(0).ToString
        End If

        con21.Close()
        If ShrPrm = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        End If

        If Button1.Text = "Ledger Enquiry" Then
            ' Ledger enquiry is refused for the POS package before the selector form opens.
            If PackageLBL.Text = "POS" Then
                MsgBox("For accessing this feature, Required to upgrade your package.")
                Exit Sub
            End If
            StatementOfAccSelectorFRm.MdiParent = Me
            StatementOfAccSelectorFRm.Show()
            StatementOfAccSelectorFRm.LrdSrchTxt.Text = SearchText2.Text
            Panel3.Visible = False
            Exit Sub
        End If
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Panel3.Visible = False

    End Sub

    ''' <summary>
    ''' Enter in the search box acts like the search button. The form receives key events from its
    ''' child controls only when its KeyPreview is on.
    ''' </summary>
    Private Sub MdiMainFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter And SearchText2.Focused Then
            serchbtn_Click(sender, e)

        End If
    End Sub

    ''' <summary>
    ''' Opens the search panel in ledger mode. The item-mode combo is hidden because serchbtn_Click
    ''' uses it only for stock searches.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Panel3.Visible = True
        Button1.Text = "Ledger Enquiry"
        ItemSearchModeComboBox.Visible = False
        SearchText2.Text = ""
        SearchText2.Focus()
    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        AdvVoucherSearchFrm.MdiParent = Me
        AdvVoucherSearchFrm.Show()
    End Sub

    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        SearchText2.Focus()
    End Sub

    ''' <summary>
    ''' VCTemp.Text is written before Show, so any value the opened form reads from it at load
    ''' already holds the chosen category. The same LedgerHead instance serves all the ledger
    ''' category items below.
    ''' </summary>
    Private Sub IncomesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IncomesToolStripMenuItem.Click
        VCTemp.Text = "Incomes"
        LedgerHead.MdiParent = Me
        LedgerHead.Show()
    End Sub

    Private Sub ExpensesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExpensesToolStripMenuItem.Click
        VCTemp.Text = "Expenses"
        LedgerHead.MdiParent = Me
        LedgerHead.Show()
    End Sub

    ''' <summary>
    ''' Ledgers open ChartOfAccounts instead of LedgerHead, using the same VCTemp hand-off.
    ''' </summary>
    Private Sub LedgersToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles LedgersToolStripMenuItem2.Click
        VCTemp.Text = "Ledgers"
        ChartOfAccounts.MdiParent = Me
        ChartOfAccounts.Show()
    End Sub

    Private Sub CashAccountsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CashAccountsToolStripMenuItem.Click
        VCTemp.Text = "Cash Accounts"
        LedgerHead.MdiParent = Me
        LedgerHead.Show()
    End Sub

    Private Sub BankAccountsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BankAccountsToolStripMenuItem.Click
        VCTemp.Text = "Bank Accounts"
        LedgerHead.MdiParent = Me
        LedgerHead.Show()
    End Sub

    Private Sub EmployeesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmployeesToolStripMenuItem.Click
        VCTemp.Text = "Employees"
        LedgerHead.MdiParent = Me
        LedgerHead.Show()
    End Sub

    Private Sub CapitalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CapitalToolStripMenuItem.Click
        VCTemp.Text = "Capital"
        LedgerHead.MdiParent = Me
        LedgerHead.Show()
    End Sub

    Private Sub FixedAssetsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FixedAssetsToolStripMenuItem.Click
        VCTemp.Text = "Fixed Asset"
        LedgerHead.MdiParent = Me
        LedgerHead.Show()
    End Sub

    Private Sub LoanReceivablesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoanReceivablesToolStripMenuItem.Click
        VCTemp.Text = "Loan Receivables"
        LedgerHead.MdiParent = Me
        LedgerHead.Show()
    End Sub

    Private Sub LoanPayablesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoanPayablesToolStripMenuItem.Click
        VCTemp.Text = "Loan Payables"
        LedgerHead.MdiParent = Me
        LedgerHead.Show()
    End Sub

    ''' <summary>
    ''' Customers and Suppliers share PartyHead, told apart only by VCTemp.Text.
    ''' </summary>
    Private Sub CustomersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomersToolStripMenuItem.Click
        VCTemp.Text = "Customers"
        PartyHead.MdiParent = Me
        PartyHead.Show()
    End Sub

    Private Sub SuppliersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SuppliersToolStripMenuItem.Click
        VCTemp.Text = "Suppliers"
        PartyHead.MdiParent = Me
        PartyHead.Show()
    End Sub

    ''' <summary>
    ''' Shown without MdiParent, so it opens as a separate top-level window, not inside the
    ''' workspace.
    ''' </summary>
    Private Sub ItemsearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemsearchToolStripMenuItem.Click
        KOT_OrderTaking.Show()
    End Sub

    Private Sub ProjectManagementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProjectManagementToolStripMenuItem.Click
        ProjectDashboard.MdiParent = Me
        ProjectDashboard.Show()
    End Sub

    ''' <summary>
    ''' Project, service-center and AMC items all open the same ProjectDashboard instance with no
    ''' mode value, so they show identical content.
    ''' </summary>
    Private Sub ServiceCenterManagementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServiceCenterManagementToolStripMenuItem.Click
        ProjectDashboard.MdiParent = Me
        ProjectDashboard.Show()
    End Sub

    Private Sub AMCAnnualMaintanceManagementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AMCAnnualMaintanceManagementToolStripMenuItem.Click
        ProjectDashboard.MdiParent = Me
        ProjectDashboard.Show()
    End Sub

    Private Sub SalesManagementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesManagementToolStripMenuItem.Click
        SalesProcessDashboard.MdiParent = Me
        SalesProcessDashboard.Show()
    End Sub

    Private Sub PurchaseManagementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseManagementToolStripMenuItem.Click
        PurchaseProcessDashboard.MdiParent = Me
        PurchaseProcessDashboard.Show()
    End Sub

    Private Sub GSTAnalysisToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GSTAnalysisToolStripMenuItem.Click
        GSTanalysisFrm.MdiParent = Me
        GSTanalysisFrm.Show()
    End Sub

    Private Sub BranchSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BranchSummaryToolStripMenuItem.Click
        TransactionsAllBranchesDashboard.MdiParent = Me
        TransactionsAllBranchesDashboard.Show()
    End Sub

    Private Sub OutstandingBillsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OutstandingBillsToolStripMenuItem.Click
        OutstandingBillsFrm.MdiParent = Me
        OutstandingBillsFrm.Show()
    End Sub

    ''' <summary>
    ''' Refreshes the pending-reminder count for the current branch and may raise the payment
    ''' follow-up. It disables itself at the end, so each Start gives one refresh.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' BETWEEN includes both ends, and both parameters are date-only. For example, a start and
        ' end on the same day count that day's pending reminders.
        cndcmd.CommandText = "SELECT COUNT(RemID) FROM Reminder WHERE RemStatus = 'Pending' and ReminderBranch = @ReminderBranch and RemDate between @StartDate And @EndDate"
        cndcmd.Parameters.Add("@ReminderBranch", SqlDbType.NVarChar).Value = branchlbl.Text
        cndcmd.Parameters.Add("@StartDate", SqlDbType.Date).Value = StartDate.Value.Date
        cndcmd.Parameters.Add("@EndDate", SqlDbType.Date).Value = EndDate.Value.Date
        cndcmd.ExecuteNonQuery()
        Dim upcunt As String
        Dim DT As SqlDataReader = cndcmd.ExecuteReader
        ' The count comes back as text such as "3". UpcomingCount is updated only when a row is
        ' read.
        If DT.Read Then
            upcunt = DT.Item(0).ToString
            UpcomingCount.Text = upcunt

        End If
        cndcon.Close()
        ' The bell is switched on only for a nonzero count while the classic home is open. It is
        ' never switched off here.
        If Val(UpcomingCount.Text) <> 0 AndAlso classicNavigation AndAlso classicHome IsNot Nothing AndAlso Not classicHome.IsDisposed Then
            classicHome.belltimer.Enabled = True
        End If
        ' The follow-up form appears only when the payment grid has rows and the message label
        ' reads "Notification". It is made TopMost so it stays above the MDI window.
        If PaymentFileTBLDataGridView.RowCount = 0 Then
        Else

            If PayMessageLBL.Text = "Notification" Then
                PaymentFillowupFrm.Show()
                PaymentFillowupFrm.TopMost = True
            End If
        End If

        Timer1.Enabled = False
    End Sub

    Private Sub BatchCodeRateUpdaterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BatchCodeRateUpdaterToolStripMenuItem.Click
        BatchCostUpdater.MdiParent = Me
        BatchCostUpdater.Show()
    End Sub

    ''' <summary>
    ''' DaySummary opens as a top-level window, reached both from this button and from the POS
    ''' day-summary menu item.
    ''' </summary>
    Private Sub dailysummarybtn_Click(sender As Object, e As EventArgs) Handles dailysummarybtn.Click
        DaySummary.Show()
    End Sub

    Private Sub DaySummaryPOSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DaySummaryPOSToolStripMenuItem.Click
        DaySummary.Show()
    End Sub
End Class

End Namespace
