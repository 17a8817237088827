' Area A (start-up, session and licence) and the main window MdiMainFrm, opened behind the licence
' check as Login02 opens it after login.
Public Class MainWindowTests

    Private Shared ReadOnly Property Forms As Global.DordaFen.My.MyProject.MyForms
        Get
            Return Global.DordaFen.My.MyProject.Forms
        End Get
    End Property

    Private Shared Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Sub Exec(sql As String, ParamArray values As Object())
        Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' A new main window for the branch, as Login02 opens it (its Load reads the company, payment and
    ' settings rows again). The old one is disposed, which raises no Closed (whose handler ends the program).
    Private Shared Function OpenFresh(branchName As String) As MdiMainFrm
        CloseVoucher()
        Forms.MdiMainFrm = Nothing
        Forms.Login02.BranchCombo.DataSource = Nothing
        Forms.Login02.BranchCombo.Items.Clear()
        If branchName = Branch Then Return MainWindow.Open()
        Forms.Login02.BranchCombo.Items.Add(branchName)
        Forms.Login02.BranchCombo.SelectedIndex = 0
        Dim main = MainWindow.Open()
        Forms.Login02.BranchCombo.Items.Clear()
        Return main
    End Function

    Private Shared Sub TypeInto(box As Control, text As String)
        box.Focus()
        box.Text = text
    End Sub

    ' The classic home (MenueFrm) opens the Sales voucher at start; closes it when it is open. The
    ' voucher leaves the connections its Load opened open after closing: they are closed here, so
    ' the tests don't use up the shared database server's sessions.
    Private Shared Sub CloseVoucher()
        For Each voucher In Application.OpenForms.OfType(Of MainTransaction2)().ToList()
            voucher.Close()
            For Each field In GetType(MainTransaction2).GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).Where(Function(f) f.FieldType Is GetType(SqlConnection))
                CType(field.GetValue(voucher), SqlConnection)?.Close()
            Next
        Next
        SqlConnection.ClearAllPools()
        Pump(0.5)
    End Sub

    ' The main window for the branch is the company's: its title holds the company database, the
    ' branch and the financial year of the branch's CompanyTBL row, and the first-run wizard stays shut.
    <Fact>
    Public Sub MainWindowShowsTheCompanyOfItsBranch()
        Dim main = OpenFresh(Branch)
        Dim yearStart = CDate(Scalar("SELECT ComFinancialYearStart FROM CompanyTBL WHERE ComBranch = @p0", Branch))
        Dim yearEnd = CDate(Scalar("SELECT ComFinancialYearEnd FROM CompanyTBL WHERE ComBranch = @p0", Branch))

        Assert.Equal("Done", main.CompBasicSettingsTextBox.Text)
        Assert.Contains("Financial Year : " & CStr(yearStart) & " To " & CStr(yearEnd), main.Text)
        Assert.Contains("Company : DordaFenDB", main.Text)
        Assert.Contains("Branch : Main", main.Text)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is BasicSettings AndAlso f.Visible)
    End Sub

    ' The menu strip holds the 13 menus of the main window (and the switch to the sidebar view), each
    ' with its items; two items open their lists inside the main window.
    <Fact>
    Public Sub MenusHoldTheirItemsAndOpenTheirForms()
        Dim main = MainWindow.Open()
        Assert.Equal({"SettingsToolStripMenuItem", "HeadCreationToolStripMenuItem", "TransactionsToolStripMenuItem", "ReportsToolStripMenuItem",
                      "DashBoardToolStripMenuItem", "AnalysisToolStripMenuItem", "TAXToolStripMenuItem", "ToolsToolStripMenuItem",
                      "AccountsToolStripMenuItem", "AdministrationToolStripMenuItem", "SupportToolStripMenuItem", "RegistrationToolStripMenuItem",
                      "SysarexStoreToolStripMenuItem", "ModernViewButton"},
                     main.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Name).ToArray())
        ' Items of each menu, deeper ones (Ledgers, Receipt, Management Tools, Update Data Entry) included.
        Dim itemsOf As New Dictionary(Of String, String()) From {
            {"SettingsToolStripMenuItem", {"ApplicationSettingsToolStripMenuItem", "SMSConfigurationsToolStripMenuItem"}},
            {"HeadCreationToolStripMenuItem", {"ItemHeadToolStripMenuItem", "CategoryHeadToolStripMenuItem", "UnitHeadToolStripMenuItem", "BranchHeadToolStripMenuItem", "CustomersToolStripMenuItem", "LoanPayablesToolStripMenuItem"}},
            {"TransactionsToolStripMenuItem", {"SalesToolStripMenuItem", "PurchaseToolStripMenuItem", "StockTransferToolStripMenuItem", "ReceiptFromCustomersToolStripMenuItem", "JournalToolStripMenuItem", "OpeningAmountPayableToolStripMenuItem", "OrdersToolStripMenuItem"}},
            {"ReportsToolStripMenuItem", {"SalesReportToolStripMenuItem", "ReceiptReportToolStripMenuItem", "StockReportToolStripMenuItem", "DayBookToolStripMenuItem", "CollectionReportToolStripMenuItem"}},
            {"DashBoardToolStripMenuItem", {"FinancialStatusDashboardToolStripMenuItem", "OutstandingBillsToolStripMenuItem"}},
            {"AnalysisToolStripMenuItem", {"SalesProfitAnalysisToolStripMenuItem", "NetProfitAnalysisToolStripMenuItem"}},
            {"TAXToolStripMenuItem", {"TAXReportToolStripMenuItem", "GSTAnalysisToolStripMenuItem"}},
            {"ToolsToolStripMenuItem", {"PriceUpdaterToolStripMenuItem", "RemindersToolStripMenuItem", "DataBackupRestoreToolStripMenuItem", "ProjectManagementToolStripMenuItem"}},
            {"AccountsToolStripMenuItem", {"TrialBalanceToolStripMenuItem1", "HorizontalToolStripMenuItem3", "ChequeRegisterToolStripMenuItem", "EndOfTheYearToolStripMenuItem"}},
            {"AdministrationToolStripMenuItem", {"UserAccountsToolStripMenuItem", "ActivityMonitorToolStripMenuItem", "CloseAllOpenedVoucherToolStripMenuItem", "TransactionUpdV2ToolStripMenuItem"}},
            {"SupportToolStripMenuItem", {"RemoteSupportToolStripMenuItem", "ContactUsToolStripMenuItem"}},
            {"RegistrationToolStripMenuItem", {"RegisterApplicationToolStripMenuItem"}}}
        For Each menu In itemsOf
            For Each name In menu.Value
                Dim item = CType(GetType(MdiMainFrm).GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(main), ToolStripItem)
                While item.OwnerItem IsNot Nothing
                    item = item.OwnerItem
                End While
                Assert.Equal(menu.Key, item.Name)
            Next
        Next

        main.CategoryHeadToolStripMenuItem.PerformClick()
        Assert.True(Pump(3, Function() Forms.CategoryList.Visible))
        Assert.Same(main, Forms.CategoryList.MdiParent)
        Forms.CategoryList.Close()

        main.UnitHeadToolStripMenuItem.PerformClick()
        Assert.True(Pump(3, Function() Forms.UnitOfMeasurementFrm.Visible))
        Assert.Same(main, Forms.UnitOfMeasurementFrm.MdiParent)
        Forms.UnitOfMeasurementFrm.Close()
    End Sub

    ' A4: a pending subscription payment past its block date puts the main window in the Block state;
    ' a voucher's Save then shows the payment notice (red, with the block message) instead of saving.
    <Fact>
    Public Sub PaymentPastItsBlockDateStopsSavingWithTheNotice()
        Dim title = "Subscription " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Exec("INSERT INTO PaymentFileTBL (ClientId, PyTitle, NotificationDate, NotificationMessage, WarningDate, WarningMessage, ExpiryDate, ExpiryMessage, PaymentStatus, Notes, PendingAmount) " &
             "VALUES ('Test', @p0, @p1, 'Payment due', @p2, 'Payment overdue', @p3, 'Blocked until paid', 'Pending', '', 1500)",
             title, Today.AddDays(-30), Today.AddDays(-20), Today.AddDays(-10))
        Dim main As MdiMainFrm
        Try
            main = OpenFresh(Branch)
        Finally
            ' The row is taken away at once: the database is shared, and the window has read it.
            Exec("DELETE FROM PaymentFileTBL WHERE PyTitle = @p0", title)
        End Try
        Try
            Assert.Equal("Block", main.PayMessageLBL.Text)
            Dim voucher = Forms.MainTransaction2
            Assert.True(Pump(5, Function() voucher.Visible))
            voucher.SaveButn.PerformClick()
            Dim notice = Forms.PaymentFillowupFrm
            Assert.True(Pump(3, Function() notice.Visible))
            Assert.Equal("Block", notice.PayMessageLBL.Text)
            Assert.Equal(title, notice.PaymentTittleLBL.Text)
            Assert.Equal("Blocked until paid", notice.NoteLBL.Text)
            Assert.Equal(Drawing.Color.Red, notice.Panel1.BackColor)
        Finally
            ' Its own Close button ends the program in the Block state; the test closes the window
            ' and opens a main window without the payment state for the tests that follow.
            If Application.OpenForms.OfType(Of PaymentFillowupFrm)().Any() Then Forms.PaymentFillowupFrm.Close()
            OpenFresh(Branch)
        End Try
    End Sub

    ' A4, first stage: a pending payment past its notification date only (warning and block dates
    ' ahead) shows the notice by itself once the main window is open; that notice just closes.
    <Fact>
    Public Sub PaymentPastItsNotificationDateShowsTheNoticeAtStart()
        Dim title = "Subscription " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Exec("INSERT INTO PaymentFileTBL (ClientId, PyTitle, NotificationDate, NotificationMessage, WarningDate, WarningMessage, ExpiryDate, ExpiryMessage, PaymentStatus, Notes, PendingAmount) " &
             "VALUES ('Test', @p0, @p1, 'Payment due', @p2, 'Payment overdue', @p3, 'Blocked until paid', 'Pending', '', 1500)",
             title, Today.AddDays(-1), Today.AddDays(20), Today.AddDays(40))
        Dim main As MdiMainFrm
        Try
            main = OpenFresh(Branch)
        Finally
            Exec("DELETE FROM PaymentFileTBL WHERE PyTitle = @p0", title)
        End Try
        Try
            Assert.Equal("Notification", main.PayMessageLBL.Text)
            Dim notice = Forms.PaymentFillowupFrm
            Assert.True(Pump(3, Function() notice.Visible))
            Assert.Equal(title, notice.PaymentTittleLBL.Text)
            Assert.Equal("Payment due", notice.NoteLBL.Text)
            Assert.Equal(Drawing.Color.Orange, notice.Panel1.BackColor)
            notice.CloseBtn.PerformClick()
            Assert.True(notice.IsDisposed)
        Finally
            OpenFresh(Branch)
        End Try
    End Sub

    ' A5: switching user is refused while a voucher is open; with it closed the main window writes
    ' the "Logout" row, and the re-login window signs the next user in and the "Login" row follows.
    <Fact>
    Public Sub SwitchUserLogsOutAndTheNextUserIn()
        Dim main = MainWindow.Open()
        Dim nextUser = "clerk" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Exec("INSERT INTO UserAcc2 (UserName, Password, UserRoll, UsrBranch, AllowedPC, BranchAccess) VALUES (@p0, 'pw', 'User', @p1, 'Allow to login any computer', 'All Branches')", nextUser, Branch)
        Dim logoutsOf = Function() CInt(Scalar("SELECT COUNT(*) FROM ActivityMonitor2 WHERE AMUser = @p0 AND AMAction = 'Logout' AND AMPCName = @p1", User, main.PCNameTxt.Text))
        Dim logouts = logoutsOf()

        ' The voucher the classic home opens at start.
        If Not Forms.MainTransaction2.Visible Then
            Forms.MainTransaction2.Show()
            Forms.MainTransaction2.TittleHead.Text = "Sales"
            Pump(1)
        End If
        main.SwitchUserToolStripMenuItem.PerformClick()
        Pump(0.5)
        Assert.Contains("Please close transaction vouchers", Messages)
        Assert.Equal(logouts, logoutsOf())

        CloseVoucher()
        main.SwitchUserToolStripMenuItem.PerformClick()
        Dim relogin = Forms.ReLoginFrm
        Assert.True(Pump(3, Function() relogin.Visible))
        Assert.Equal(logouts + 1, logoutsOf())

        Try
            relogin.TextBox1.Text = nextUser
            relogin.TextBox2.Text = "pw"
            relogin.LoginBTN.PerformClick()
            Assert.True(Pump(5, Function() CInt(Scalar("SELECT COUNT(*) FROM ActivityMonitor2 WHERE AMUser = @p0 AND AMAction = 'Login' AND AMBranch = @p1", nextUser, Branch)) = 1))
            Assert.Equal(nextUser, main.UserLBL.Text)
            Assert.Equal("User", main.UserRollLbl.Text)
            Assert.True(relogin.IsDisposed)
        Finally
            If Not relogin.IsDisposed Then relogin.Close()
        End Try
    End Sub

    ' A6: a branch whose company row has no basic settings yet (as NewBranch saves it) opens the
    ' first-run wizard BasicSettings inside the main window; its steps save what the user enters into
    ' that branch's CompanyTBL row, and Finish marks the row done.
    <Fact>
    Public Sub NewBranchOpensBasicSettingsWhichSavesItsSteps()
        Dim branchName = "Branch " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Exec("INSERT INTO BranchHeadTbl (BranchName) VALUES (@p0)", branchName)
        Exec("INSERT INTO CompanyTBL (ComName, ComBranch, ComFinancialYearStart, ComFinancialYearEnd) VALUES ('New Branch Co', @p0, '2026-01-01', '2026-12-31')", branchName)
        ' The branch's sales voucher setting, which the classic home's voucher reads.
        Dim settings As New DordaFenDBDataSet.VoucherSettingTBLDataTable()
        Dim adapter As New VoucherSettingTBLTableAdapter()
        adapter.Connection.ConnectionString = ConnectionString
        adapter.Fill(settings)
        Dim sales = settings.First(Function(r) Equals(r("VoucherName"), "Sales") AndAlso Equals(r("VoucherBranch"), Branch))
        Dim copy = settings.NewVoucherSettingTBLRow()
        copy.ItemArray = sales.ItemArray.Select(Function(v, i) If(settings.Columns(i).AutoIncrement, Nothing, v)).ToArray()
        copy.VoucherBranch = branchName
        settings.AddVoucherSettingTBLRow(copy)
        adapter.Update(settings)
        Try
            Dim main = OpenFresh(branchName)
            Dim wizard = Forms.BasicSettings
            Assert.Contains(wizard, main.MdiChildren)
            ' The classic home opened the Sales voucher over it and hid the main window: back to it.
            CloseVoucher()
            main.Show()
            Assert.True(Pump(3, Function() wizard.Visible))
            Assert.Same(main, wizard.MdiParent)
            Assert.Equal(branchName, wizard.branchtxt.Text)
            Assert.Equal("New Branch Co", wizard.ComNameTextBox.Text)

            ' Typed field by field; the Next button takes the focus, which hands the last value to the row.
            TypeInto(wizard.ComAddressTextBox, "12 Harbour Road")
            TypeInto(wizard.ComTaxNoTextBox, "TRN-778")
            wizard.Button5.Focus()
            wizard.Button5.PerformClick()
            Assert.True(wizard.currencypnl.Visible)
            TypeInto(wizard.ComMajorCurTextBox, "Dinar")
            TypeInto(wizard.ComMinorCurTextBox, "Fils")
            wizard.Button9.Focus()
            wizard.Button9.PerformClick()
            Assert.True(wizard.logopnl.Visible)

            Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand("SELECT ComAddress, ComTaxNo, ComMajorCur, ComMinorCur FROM CompanyTBL WHERE ComBranch = @p0", con)
                cmd.Parameters.AddWithValue("@p0", branchName)
                con.Open()
                Using r = cmd.ExecuteReader()
                    Assert.True(r.Read())
                    Assert.Equal({"12 Harbour Road", "TRN-778", "Dinar", "Fils"}, {r(0), r(1), r(2), r(3)}.Select(Function(v) Convert.ToString(v)).ToArray())
                End Using
            End Using
            ' Finish marks the settings done, so the wizard no longer opens (its restart is kept from starting).
            wizard.CmbDesimal.Text = "00"
            WithoutRestart(Sub() Record.Exception(Sub() wizard.ViewReport.PerformClick()))
            Assert.Equal("Done", Scalar("SELECT CompBasicSettings FROM CompanyTBL WHERE ComBranch = @p0", branchName))
            Assert.Equal("n2", Scalar("SELECT ComDesimalPls FROM CompanyTBL WHERE ComBranch = @p0", branchName))
            wizard.Close()
        Finally
            OpenFresh(Branch)
        End Try
    End Sub

    ' A7: the menu strip's Modern View item turns to the sidebar with the dashboard home, the
    ' sidebar's Classic View button back to the menu strip with the classic home; each writes the
    ' choice to NavigationView.dll beside the program, which the next start reads.
    <Fact>
    Public Sub ViewButtonsSwitchBetweenMenuAndSidebar()
        Dim main = MainWindow.Open()
        Dim viewFile = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(MdiMainFrm).Assembly.Location), "NavigationView.dll")
        Try
            CloseVoucher()
            main.Show()
            main.ModernViewButton.PerformClick()
            Assert.Equal("Modern", IO.File.ReadAllText(viewFile))
            Assert.True(main.SideMenuePannel.Visible)
            Assert.False(main.MenuStrip1.Visible)
            Assert.True(main.SideHeadCreationButton.Visible)
            Assert.Equal(14, main.MenuStrip1.Items.Count)
            Assert.True(Pump(10, Function() main.MdiChildren.Any(Function(f) TypeOf f Is ModernDashboardFrm AndAlso f.Visible)))
            Assert.DoesNotContain(main.MdiChildren, Function(f) TypeOf f Is MenueFrm)

            ' The next start reads the choice.
            main = OpenFresh(Branch)
            main.Show()
            Assert.True(main.SideMenuePannel.Visible)
            Assert.False(main.MenuStrip1.Visible)

            main.ClassicViewButton.PerformClick()
            Assert.Equal("Classic", IO.File.ReadAllText(viewFile))
            Assert.False(main.SideMenuePannel.Visible)
            Assert.True(main.MenuStrip1.Visible)
            Assert.DoesNotContain(main.MdiChildren, Function(f) TypeOf f Is ModernDashboardFrm)
            Assert.Equal(14, main.MenuStrip1.Items.Count)
            Assert.True(Pump(3, Function() main.MdiChildren.Any(Function(f) TypeOf f Is MenueFrm)))
        Finally
            IO.File.Delete(viewFile)
            OpenFresh(Branch)
        End Try
    End Sub

End Class
