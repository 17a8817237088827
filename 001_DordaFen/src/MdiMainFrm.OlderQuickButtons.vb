' Handles the main MDI window's quick-access buttons, menu items and one-shot timers. Most menu
' handlers attach a shared default form instance to this window as its MDI parent and show it,
' sometimes after first writing a mode string into VCTemp or into the target form's controls.
' Database work runs against SQL Server through the connection string in Form1.DTConText, or this
' form's own DTConText for the login log. Permission checks read PView from UsrPrmiss, where only
' the exact text "Block" refuses access. Each timer handler ends by disabling its own timer, and
' the collapsed side buttons expand on hover and shrink back on leave.
Imports System.Data.SqlClient
Imports System.Net
Imports System.IO

Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Connection and command used only by the reminder count in Timer1_Tick; con20 and cmd20 serve
    ''' the stock search permission check, and con22 and cmd22 the shift timer. Each use sets the
    ''' connection string again and calls CreateCommand, so no parameters carry over from an earlier
    ''' run.
    ''' </summary>
    Dim cndcon As SqlConnection
    Dim cndcmd As SqlCommand
    Dim con20 As SqlConnection
    Dim cmd20 As SqlCommand
    Dim con22 As SqlConnection
    Dim cmd22 As SqlCommand

    ''' <summary>
    ''' Downloads a new copy of the AccountSpecificationFix tool. Ping throws when no network is
    ''' available, and because online is still False at that point the Catch shows the offline
    ''' message. Once online is True, any later exception shows its own message instead. A False
    ''' reply from Ping does nothing and shows no message.
    ''' </summary>
    Private Sub UpdateAccountSpecificToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateAccountSpecificToolStripMenuItem.Click
        Dim online As Boolean
        Try
            If My.Computer.Network.Ping("www.google.com") Then
                online = True
                ' Any running copy of the tool is killed first, so the executable is not in use
                ' when the new file is written over it.
                Dim closeproc As Process() = Process.GetProcessesByName("AccountSpecificationFix")
                For Each prc As Process In closeproc
                    prc.Kill()
                Next
                ' Within this method, only the Catch below restores the default cursor.
                Cursor = Cursors.WaitCursor
                Dim Path As String = My.Application.Info.DirectoryPath
                Dim FileName As String = Path & "\AccountSpecificationFix.exe"
                Dim uriAddress As New Uri("https://downloads.example/tools/AccountSpecificationFix.exe")
                Dim webClient As New WebClient()
                ' FileName is already a full path, so Path.Combine returns it unchanged and the
                ' file is written beside the application, not under the roaming AppData folder.
                Dim filedownloadpath As String = New String(System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData),
                  FileName))
                Dim fInfo As New FileInfo(filedownloadpath)
                If Not System.IO.Directory.Exists(fInfo.Directory.FullName) Then
                    System.IO.Directory.CreateDirectory(fInfo.Directory.FullName)
                End If
                ' The handler is attached before DownloadFileAsync starts, so the completion event
                ' cannot be missed. The download runs in the background and this method returns at
                ' once.
                AddHandler webClient.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted3
                webClient.DownloadFileAsync(uriAddress, filedownloadpath)
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(If(online, ex.Message, "Computer not connected to the internet."))
        End Try
    End Sub

    ''' <summary>
    ''' Loads three settings into AutoBackupTxt, TrdtSelectTXT and Uinterface, each taken from the
    ''' first line of a text file beside the application. An error in the first read jumps to label
    ''' 1 and an error in the second jumps to label 2. The Uinterface value is what the voucher
    ''' menus compare with "DordaFen ERP" to choose between a windowed and a maximized voucher.
    ''' </summary>
    Private Sub AutoBackupBtn_Click(sender As Object, e As EventArgs)
        On Error GoTo 1
        Dim FileName As String = My.Application.Info.DirectoryPath
        Dim FullPath = FileName & "\AutoBackup.dll"
        ' These files are read as plain text despite their extension. ReadLine returns Nothing for
        ' an empty file, which leaves the text box empty.
        Dim sr As StreamReader = My.Computer.FileSystem.OpenTextFileReader(FullPath)
        Dim str As String = sr.ReadLine
        AutoBackupTxt.Text = str
        sr.Close()
1:      On Error GoTo 2
        Dim FileName3 As String = My.Application.Info.DirectoryPath
        Dim FullPath3 = FileName3 & "\TransactionsDateSelection.dll"
        Dim sr3 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(FullPath3)
        Dim str3 As String = sr3.ReadLine
        TrdtSelectTXT.Text = str3
        sr3.Close()
2:      On Error GoTo 3
        Dim FileName2 As String = My.Application.Info.DirectoryPath
        Dim FullPath2 = FileName2 & "\AppInterface.dll"
        Dim sr2 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(FullPath2)
        Dim str2 As String = sr2.ReadLine
        Uinterface.Text = str2
        sr2.Close()
3:
    End Sub

    ''' <summary>
    ''' Same download flow as the account specification tool, but for TransactionUpdV2, with its own
    ''' completion handler.
    ''' </summary>
    Private Sub TransactionUpdV2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransactionUpdV2ToolStripMenuItem.Click
        Dim online As Boolean
        Try
            If My.Computer.Network.Ping("www.google.com") Then
                online = True
                Dim closeproc As Process() = Process.GetProcessesByName("TransactionUpdV2")
                For Each prc As Process In closeproc
                    prc.Kill()
                Next
                Cursor = Cursors.WaitCursor
                Dim Path As String = My.Application.Info.DirectoryPath
                Dim FileName As String = Path & "\TransactionUpdV2.exe"
                Dim uriAddress As New Uri("https://downloads.example/tools/TransactionUpdV2.exe")
                Dim webClient As New WebClient()
                Dim filedownloadpath As String = New String(System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData),
                  FileName))
                Dim fInfo As New FileInfo(filedownloadpath)
                If Not System.IO.Directory.Exists(fInfo.Directory.FullName) Then
                    System.IO.Directory.CreateDirectory(fInfo.Directory.FullName)
                End If
                AddHandler webClient.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted4
                webClient.DownloadFileAsync(uriAddress, filedownloadpath)
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(If(online, ex.Message, "Computer not connected to the internet."))
        End Try
    End Sub

    Private Sub ChequeRegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChequeRegisterToolStripMenuItem.Click
        ChequeRegisterFrm.MdiParent = Me
        ChequeRegisterFrm.Show()
    End Sub

    ''' <summary>
    ''' Writes a single "Login" row to ActivityMonitor2 for the current PC, user and branch.
    ''' </summary>
    Private Sub LoginAcivitySaveTimer_Tick(sender As Object, e As EventArgs) Handles LoginAcivitySaveTimer.Tick
        'Activity Montitor(Login)
        Dim con As New SqlConnection(DTConText.Text + ";Persist Security Info=True")
        ' Both pickers are set to now before the insert, so the text stored in AMDateTime reflects
        ' the moment of logging.
        MainDate.Value = DateTime.Now
        MainTime.Value = DateTime.Now
        Dim cmd As New SqlCommand("insert into ActivityMonitor2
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
@AAMNotes)", con)

        cmd.Parameters.Add("@AAMDate", SqlDbType.Date).Value = MainDate.Value

        ' AMDateTime is display text, the date followed by " - " and the time, not a typed date.
        ' Its exact shape follows the pickers' display formats.
        cmd.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MainDate.Text + " - " + MainTime.Text
        cmd.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = PCNameTxt.Text
        cmd.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = UserLBL.Text
        cmd.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Login"
        cmd.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = branchlbl.Text
        cmd.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = "Login"
        cmd.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = "Login"
        cmd.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = "0"
        cmd.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = "Login"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        Try
            con.Open()
            ' A successful insert affects exactly one row; any other count shows a generic error.
            If cmd.ExecuteNonQuery = 1 Then
            Else
                MsgBox("Error")
            End If
        Finally
            ' This runs even when Open or the insert throws, so the timer is switched off and the
            ' login is logged at most once per enabling. The exception itself still propagates.
            con.Dispose()
            LoginAcivitySaveTimer.Enabled = False
        End Try
    End Sub

    Private Sub ActivityMonitorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ActivityMonitorToolStripMenuItem.Click
        ActivityMonitorFrm.MdiParent = Me
        ActivityMonitorFrm.Show()
    End Sub

    ''' <summary>
    ''' ClearAllPools drops pooled connections, so the next Open builds a fresh physical connection.
    ''' The message appears without testing the server.
    ''' </summary>
    Private Sub ReConnectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReConnectToolStripMenuItem.Click
        SqlConnection.ClearAllPools()
        MsgBox("Connected.")
    End Sub

    Private Sub MdiMainFrm_CausesValidationChanged(sender As Object, e As EventArgs) Handles Me.CausesValidationChanged

    End Sub

    Private Sub FinancialStatusDashboardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FinancialStatusDashboardToolStripMenuItem.Click
        AccountsDashBoardFrm.MdiParent = Me
        AccountsDashBoardFrm.Show()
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
    ''' Opens the quick search panel in stock mode. Button1.Text also serves as the mode flag that
    ''' serchbtn_Click reads, so this label must match the string compared there exactly.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Panel3.Visible = True
        Button1.Text = "Stock Enquiry"
        ItemSearchModeComboBox.Visible = True
        SearchText2.Text = ""
        SearchText2.Focus()
    End Sub

    ''' <summary>
    ''' Checks the user's permission for the chosen mode and opens the matching search form with the
    ''' typed text. With no permission row the flag stays Nothing, which does not equal "Block", so
    ''' the user is let through.
    ''' </summary>
    Private Sub serchbtn_Click(sender As Object, e As EventArgs) Handles serchbtn.Click
        If Button1.Text = "Stock Enquiry" Then
            con20.ConnectionString = Form1.DTConText.Text
            If con20.State = ConnectionState.Open Then
                con20.Close()
            End If
            con20.Open()
            Dim dvtest2 As String
            cmd20 = con20.CreateCommand
            cmd20.CommandType = CommandType.Text
            cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Quick Item Search'"
            cmd20.Parameters.AddWithValue("@PerUserName", UserLBL.Text)
            ' The query runs once here and its result is ignored, then runs again through
            ' ExecuteReader below.
            cmd20.ExecuteNonQuery()
            Dim DR20 As SqlDataReader
            DR20 = cmd20.ExecuteReader
            If DR20.Read Then
                dvtest2 = DR20.Item(0).ToString
            End If
            ' Closing the connection also closes the open reader.
            con20.Close()
            If dvtest2 = "Block" Then
                MsgBox("User permission denied.")
            Else
                QuickItemSearch.MdiParent = Me
                QuickItemSearch.Show()
                ' The search mode and text are copied after Show, and the target's timer is
                ' enabled last, so it starts only once both fields hold the copied values.
                QuickItemSearch.ItemSearchModeComboBox.Text = ItemSearchModeComboBox.Text
                QuickItemSearch.SearchText2.Text = SearchText2.Text
                QuickItemSearch.Timer1.Enabled = True
                Panel3.Visible = False
            End If
        Else
        ' Every mode other than stock search runs the ledger permission check. The selector opens
        ' only when the text is exactly "Ledger Enquiry", so any other label passes the check and
        ' then does nothing.
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        Dim dvtest3 As String
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Statement Of Accounts'"
        cmd21.Parameters.AddWithValue("@PerUserName", UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim DR21 As SqlDataReader
        DR21 = cmd21.ExecuteReader
        If DR21.Read Then
            dvtest3 = DR21.Item(0).ToString
        End If
        con21.Close()
        If dvtest3 = "Block" Then
            MsgBox("User permission denied.")
        Else
            If Button1.Text = "Ledger Enquiry" Then
                ' The POS package gets no ledger statements; every other package opens the
                ' selector with the search text copied in.
                If PackageLBL.Text = "POS" Then
                    MsgBox("For accessing this feature, Required to upgrade your package.")
                Else
                    StatementOfAccSelectorFRm.MdiParent = Me
                    StatementOfAccSelectorFRm.Show()
                    StatementOfAccSelectorFRm.LrdSrchTxt.Text = SearchText2.Text
                    Panel3.Visible = False
                End If
            End If
        End If
        End If
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Panel3.Visible = False
    End Sub

    Private Sub MdiMainFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Enter in the search box acts like pressing the search button, including the permission
        ' check.
        If e.KeyCode = Keys.Enter And SearchText2.Focused = True Then
            serchbtn_Click(sender, e)
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Panel3.Visible = True
        ' The item search mode box is not used for ledger lookups, so it is hidden in this mode.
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
    ''' VCTemp tells the shared LedgerHead instance which account group to list, and it is set
    ''' before Show. Each ledger-group menu below follows the same pattern with its own text; fixed
    ''' assets use the singular "Fixed Asset".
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

    Private Sub LedgersToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles LedgersToolStripMenuItem2.Click
        VCTemp.Text = "Ledgers"
        LedgerHead.MdiParent = Me
        LedgerHead.Show()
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
    ''' Same mode switch for PartyHead as the customer head menu, reached from a different menu
    ''' item.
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

    Private Sub ItemsearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemsearchToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' The project, service center and AMC menus all open the same ProjectDashboard, with no mode
    ''' set.
    ''' </summary>
    Private Sub ProjectManagementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProjectManagementToolStripMenuItem.Click
        ProjectDashboard.MdiParent = Me
        ProjectDashboard.Show()
    End Sub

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
    ''' Counts pending reminders for the current branch whose date falls between StartDate and
    ''' EndDate, both ends included because BETWEEN is inclusive. For example, three matching rows
    ''' put "3" in UpcomingCount; Val gives 3, so the menu form's bell timer starts. With no rows
    ''' the count is "0", and Val of an empty label is also 0, so the bell stays off.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        ' The connection is opened, closed and opened again before the command is built.
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "SELECT COUNT(RemID) FROM Reminder WHERE RemStatus = 'Pending' and ReminderBranch = @ReminderBranch and RemDate between @StartDate And @EndDate"
        cndcmd.Parameters.AddWithValue("@ReminderBranch", branchlbl.Text)
        ' .Date drops the time part, so a reminder dated on either end day is still counted.
        cndcmd.Parameters.Add("@StartDate", SqlDbType.Date).Value = StartDate.Value.Date
        cndcmd.Parameters.Add("@EndDate", SqlDbType.Date).Value = EndDate.Value.Date
        cndcmd.ExecuteNonQuery()
        Dim dr As SqlDataReader
        dr = cndcmd.ExecuteReader
        If dr.Read Then
            Dim dvtest As String
            dvtest = dr.Item(0).ToString
            UpcomingCount.Text = dvtest
        End If
        cndcon.Close()
        If Val(UpcomingCount.Text) <> 0 Then
            MenueFrm.belltimer.Enabled = True
        End If
        ' The timer is disabled at the end, so the count runs once each time the timer is enabled.
        Timer1.Enabled = False
    End Sub

    Private Sub BatchCodeRateUpdaterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BatchCodeRateUpdaterToolStripMenuItem.Click
        BatchCostUpdater.MdiParent = Me
        BatchCostUpdater.Show()
    End Sub

    ''' <summary>
    ''' This handler sets no MDI parent before showing DaySummary.
    ''' </summary>
    Private Sub dailysummarybtn_Click(sender As Object, e As EventArgs) Handles dailysummarybtn.Click
        DaySummary.Show()
    End Sub

    ''' <summary>
    ''' Both vertical reports share FinalAccountsFrm, so a visible instance must be closed first;
    ''' otherwise its heading and mode would be overwritten. The profit and loss setup selects
    ''' RadioButton2 and clears and hides CarryCheck. The balance sheet setup below selects
    ''' RadioButton3 and shows CarryCheck ticked. All of these are set after Show.
    ''' </summary>
    Private Sub VerticalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VerticalToolStripMenuItem.Click
        If FinalAccountsFrm.Visible = True Then
            MsgBox("Please Close The Opened Report.")
        Else
            FinalAccountsFrm.MdiParent = Me
            FinalAccountsFrm.Show()
            FinalAccountsFrm.HedderLabel.Text = "Profit And Loss Account"
            FinalAccountsFrm.RadioButton2.Checked = True
            FinalAccountsFrm.CarryCheck.Checked = False
            FinalAccountsFrm.CarryCheck.Visible = False
        End If
    End Sub

    Private Sub VerticalToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles VerticalToolStripMenuItem1.Click
        If FinalAccountsFrm.Visible = True Then
            MsgBox("Please Close The Opened Report.")
        Else
            FinalAccountsFrm.MdiParent = Me
            FinalAccountsFrm.Show()
            FinalAccountsFrm.HedderLabel.Text = "Balance Sheet"
            FinalAccountsFrm.RadioButton3.Checked = True
            FinalAccountsFrm.CarryCheck.Checked = True
            FinalAccountsFrm.CarryCheck.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Both horizontal menus show the same PandL form, with no mode set and no MDI parent.
    ''' </summary>
    Private Sub HorizontalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HorizontalToolStripMenuItem.Click
        PandL.Show()
    End Sub

    Private Sub HorizontalToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HorizontalToolStripMenuItem1.Click
        PandL.Show()
    End Sub

    Private Sub DaySummaryPOSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DaySummaryPOSToolStripMenuItem.Click
        DaySummary.Show()
    End Sub

    Private Sub ShiftTimer_Tick(sender As Object, e As EventArgs) Handles ShiftTimer.Tick
        con22.ConnectionString = Form1.DTConText.Text
        If con22.State = ConnectionState.Open Then
            con22.Close()
        End If
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        cmd22.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Compulsory Tender'"
        cmd22.Parameters.AddWithValue("@PerUserName", UserLBL.Text)
        cmd22.ExecuteNonQuery()
        Dim DR22 As SqlDataReader
        DR22 = cmd22.ExecuteReader
        If DR22.Read Then
            CompolsoryTenderTxt.Text = DR22.Item(0).ToString
        End If
        con22.Close()

        con22.ConnectionString = Form1.DTConText.Text
        If con22.State = ConnectionState.Open Then
            con22.Close()
        End If
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        cmd22.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Compulsory Shift'"
        cmd22.Parameters.AddWithValue("@PerUserName", UserLBL.Text)
        cmd22.ExecuteNonQuery()
        Dim DR23 As SqlDataReader
        DR23 = cmd22.ExecuteReader
        If DR23.Read Then
            CompolsoryShiftTxt.Text = DR23.Item(0).ToString
        End If
        con22.Close()
        ShiftTimer.Enabled = False
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        CounterClossingFrm.Show()
    End Sub

    ''' <summary>
    ''' Hovering expands the side button to 100 pixels with its full caption, and leaving shrinks it
    ''' back to 13 pixels with a single letter. The other side buttons below pair up the same way,
    ''' each with its own letter.
    ''' </summary>
    Private Sub ZrptBtn_MouseHover(sender As Object, e As EventArgs) Handles ZrptBtn.MouseHover
        ZrptBtn.Width = 100
        ZrptBtn.Text = "Z-Report"
    End Sub

    Private Sub ZrptBtn_MouseLeave(sender As Object, e As EventArgs) Handles ZrptBtn.MouseLeave
        ZrptBtn.Width = 13
        ZrptBtn.Text = "Z"
    End Sub

    Private Sub Button5_MouseHover(sender As Object, e As EventArgs) Handles Button5.MouseHover
        Button5.Width = 100
        Button5.Text = "Day Closing"
    End Sub

    Private Sub Button5_MouseLeave(sender As Object, e As EventArgs) Handles Button5.MouseLeave
        Button5.Width = 13
        Button5.Text = "C"
    End Sub

    Private Sub dailysummarybtn_MouseHover(sender As Object, e As EventArgs) Handles dailysummarybtn.MouseHover
        dailysummarybtn.Width = 100
        dailysummarybtn.Text = "Day Summary"
    End Sub

    Private Sub dailysummarybtn_MouseLeave(sender As Object, e As EventArgs) Handles dailysummarybtn.MouseLeave
        dailysummarybtn.Width = 13
        dailysummarybtn.Text = "D"
    End Sub

    Private Sub Button4_MouseHover(sender As Object, e As EventArgs) Handles Button4.MouseHover
        Button4.Width = 100
        Button4.Text = "Voucher Search"
    End Sub

    Private Sub Button4_MouseLeave(sender As Object, e As EventArgs) Handles Button4.MouseLeave
        Button4.Width = 13
        Button4.Text = "S"
    End Sub

    Private Sub Button3_MouseHover(sender As Object, e As EventArgs) Handles Button3.MouseHover
        Button3.Width = 100
        Button3.Text = "Statements"
    End Sub

    Private Sub Button3_MouseLeave(sender As Object, e As EventArgs) Handles Button3.MouseLeave
        Button3.Width = 13
        Button3.Text = "L"
    End Sub

    Private Sub Button14_MouseHover(sender As Object, e As EventArgs) Handles Button14.MouseHover
        Button14.Width = 100
        Button14.Text = "Stock Enquiry"
    End Sub

    Private Sub Button14_MouseLeave(sender As Object, e As EventArgs) Handles Button14.MouseLeave
        Button14.Width = 13
        Button14.Text = "i"
    End Sub

    Private Sub RepairDordaFenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RepairDordaFenToolStripMenuItem.Click
        RepairDordafen.MdiParent = Me
        RepairDordafen.Show()
    End Sub
End Class
