' A new company's first start. The schema script holds the first branch, its groups,
' default ledgers and voucher settings, and leaves DBverTBL not yet updated, so Form1 opens the update
' screen; its update hands on to Update2Frm, which writes the company's default data, stores the version
' and restarts the program with its own exe (DordaFen.exe). Behind the licence check the jobs then run
' on that data (TestData.EnsureCompany runs the same update once per database).
Public Class FirstStartTests

    Friend Shared Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' A1/L7: the start on a database in the new company's state opens the update screen; its Update
    ' writes the default data, here the voucher settings, stock location and report title row of a
    ' branch that has none yet, stores the version and restarts the program from its own exe.
    <Fact>
    Public Sub FirstStartShowsTheUpdateScreenWhichWritesTheDefaultData()
        EnsureCompany()
        Dim branch = "FS" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Scalar("INSERT INTO BranchHeadTbl (BranchName) VALUES (@p0)", branch)
        Scalar("UPDATE DBverTBL SET DBVer = NULL, DBLastUpd = NULL, DBUpdStatus = NULL")
        Dim forms = Global.DordaFen.My.MyProject.Forms
        forms.Form1 = Nothing
        CatchMessages()
        Dim shown As Boolean
        Try
            AddHandler forms.UpdateDB.Shown, Sub()
                                                 shown = True
                                                 forms.UpdateDB.Button1.PerformClick()
                                             End Sub
            WithoutRestart(Sub()
                               Dim ex = Record.Exception(Sub() forms.Form1.Show())
                               If ex IsNot Nothing Then Errors.Add(ex)
                               Pump(300, Function() Errors.Any())
                               For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(o) TypeOf o Is Form1 OrElse TypeOf o Is UpdateDB OrElse TypeOf o Is Update2Frm).ToList()
                                   f.Dispose()
                               Next
                           End Sub)
            Assert.True(shown)
            ' The restart started the file that stands in for DordaFen.exe (a missing file gives 2).
            Dim restart = Assert.IsType(Of ComponentModel.Win32Exception)(Assert.Single(Errors))
            Assert.Contains("Update2Frm.RestartBtn_Click", restart.StackTrace)
            Assert.Equal(5, restart.NativeErrorCode)
            Assert.Equal({"1265", "789", "Updated"}, {Scalar("SELECT DBVer FROM DBverTBL"), Scalar("SELECT DBLastUpd FROM DBverTBL"), Scalar("SELECT DBUpdStatus FROM DBverTBL")})
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM VoucherSettingTBL WHERE VoucherName = 'Project' AND VoucherBranch = @p0", branch)))
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM StockLocationHead WHERE StockLocationName = '<Default>' AND StockLocBranch = @p0", branch)))
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM ReportTittle WHERE RptBranch = @p0", branch)))
        Finally
            forms.Form1 = Nothing
            forms.UpdateDB = Nothing
            forms.Update2Frm = Nothing
            Scalar("UPDATE DBverTBL SET DBVer = '1265', DBLastUpd = '789', DBUpdStatus = 'Updated'")
            Scalar("DELETE FROM VoucherSettingTBL WHERE VoucherBranch = @p0; DELETE FROM StockLocationHead WHERE StockLocBranch = @p0; DELETE FROM ReportTittle WHERE RptBranch = @p0; DELETE FROM BranchHeadTbl WHERE BranchName = @p0", branch)
        End Try
    End Sub

End Class

' Jobs of a new company behind the licence check, on the data the schema and the first start's update
' give, with no rows seeded by SQL.
Public Class NewCompanyTests

    Private Shared Function OpenMain() As MdiMainFrm
        Dim main = MainWindow.Open()
        For Each voucher In Application.OpenForms.OfType(Of MainTransaction2)().ToList()
            voucher.Close()
        Next
        If Not main.Visible Then main.Show()
        Pump(0.5)
        Return main
    End Function

    ' B15: a new company's chart of accounts holds its title accounts; Head Creation > Ledgers >
    ' Ledgers, New under one of them creates a ledger in an account group the update wrote.
    <Fact>
    Public Sub LedgerIsCreatedUnderAChartTitleOfANewCompany()
        Dim main = OpenMain()
        main.LedgersToolStripMenuItem2.PerformClick()
        Pump(1)
        Dim chart = Global.DordaFen.My.MyProject.Forms.ChartOfAccounts
        Dim title = chart.TreeView1.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "ASSETS")
        chart.TreeView1.SelectedNode = title
        chart.NewBtn1.PerformClick()
        Pump(1)
        Dim led = Global.DordaFen.My.MyProject.Forms.NewLedgerFrm
        Dim name = "Loan " & Guid.NewGuid().ToString("N").Substring(0, 8)
        led.LedNameTxt.Text = name
        led.LedIdTxt.Text = name.Replace(" ", "")
        led.AccountGroupCmb.SelectedIndex = led.AccountGroupCmb.FindStringExact("Loan Receivables")
        led.saveclose.PerformClick()
        Pump(1)
        Assert.Equal({"ASSETS", "Loan Receivables", "Assets", "Dr"}, {"LED_TITTLE", "LedLedgerType", "LedgerUnder", "LedAct"}.Select(Function(c) FirstStartTests.Scalar("SELECT " & c & " FROM LedgerHeadTbl WHERE LedName = @p0", name)).ToArray())
        chart.TreeView1.SelectedNode = chart.TreeView1.Nodes.Cast(Of TreeNode)().First(Function(n) n IsNot title)
        chart.TreeView1.SelectedNode = title
        Assert.Contains(chart.LedgerHeadTblDataGridView.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(0).Value) = name)
        chart.Close()
    End Sub

    ' The admin the first start's update makes may log in on any computer (his AllowedPC,
    ' which Login02 and Switch User check); Switch User with admin/admin is accepted.
    <Fact>
    Public Sub AdminOfANewCompanyLogsInBySwitchUser()
        Dim main = OpenMain()
        main.SwitchUserToolStripMenuItem.PerformClick()
        Dim relogin = Global.DordaFen.My.MyProject.Forms.ReLoginFrm
        Assert.True(Pump(3, Function() relogin.Visible))
        Try
            relogin.TextBox1.Text = "admin"
            relogin.TextBox2.Text = "admin"
            relogin.LoginBTN.PerformClick()
            Pump(0.5)
            Assert.DoesNotContain("User permission denied to loging this computer", Messages)
            Assert.True(relogin.IsDisposed)
            Assert.Equal("admin", main.UserLBL.Text)
            Assert.Equal("Allow to login any computer", FirstStartTests.Scalar("SELECT AllowedPC FROM UserAcc2 WHERE UserName = 'admin'"))
        Finally
            If Not relogin.IsDisposed Then relogin.Close()
        End Try
    End Sub

    ' A ledger made as Head Creation > Ledgers > Ledgers does it: New at the chart account of the path,
    ' the name and the account group chosen; returns the name.
    Private Shared Function NewChartLedger(main As MdiMainFrm, path As String(), group As String) As String
        main.LedgersToolStripMenuItem2.PerformClick()
        Pump(1)
        Dim chart = Global.DordaFen.My.MyProject.Forms.ChartOfAccounts
        Dim node = chart.TreeView1.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = path(0))
        For Each name In path.Skip(1)
            node = node.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = name)
        Next
        chart.TreeView1.SelectedNode = node
        chart.NewBtn1.PerformClick()
        Pump(1)
        Dim led = Global.DordaFen.My.MyProject.Forms.NewLedgerFrm
        Dim ledger = group & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
        led.LedNameTxt.Text = ledger
        led.LedIdTxt.Text = ledger.Replace(" ", "")
        led.AccountGroupCmb.SelectedIndex = led.AccountGroupCmb.FindStringExact(group)
        led.saveclose.PerformClick()
        Pump(1)
        chart.Close()
        Return ledger
    End Function

    ' B14/G4: a Bank ledger made at the chart's Current Assets and an Expenses ledger at EXPENSES take
    ' their group's section and side; a journal puts 500 into the bank from Opening and pays 40 of
    ' expenses from it, and the new statements list both ledgers on their lines.
    <Fact>
    Public Sub BankAndExpensesLedgersAreShownOnTheNewStatements()
        Dim main = OpenMain()
        Dim bank = NewChartLedger(main, {"ASSETS", "Current Assets"}, "Bank")
        Dim expense = NewChartLedger(main, {"EXPENSES"}, "Expenses")
        Dim columns = {"LedLedgerType", "LedgerUnder", "LedAct", "LED_TITTLE", "LED_MAINGROUP", "LED_SUBGROUP"}
        Assert.Equal({"Bank", "Assets", "Dr", "ASSETS", "Current Assets", ""}, columns.Select(Function(c) FirstStartTests.Scalar("SELECT " & c & " FROM LedgerHeadTbl WHERE LedName = @p0", bank)).ToArray())
        Assert.Equal({"Expenses", "Indirect Expenses", "Dr", "EXPENSES", "", ""}, columns.Select(Function(c) FirstStartTests.Scalar("SELECT " & c & " FROM LedgerHeadTbl WHERE LedName = @p0", expense)).ToArray())

        main.JournalToolStripMenuItem.PerformClick()
        Dim journal = Global.DordaFen.My.MyProject.Forms.Journalfrm3
        Pump(10, Function() Not journal.Timer1.Enabled AndAlso Not journal.loadclicktimer.Enabled)
        For Each line In {({"Opening", bank, "500"}), ({bank, expense, "40"})}
            journal.PayFromCombo.SelectedIndex = journal.PayFromCombo.FindStringExact(line(0))
            journal.LedgerCombo.SelectedIndex = journal.LedgerCombo.FindStringExact(line(1))
            journal.AmountTxt.Text = line(2)
            journal.AddBtn.PerformClick()
            Pump(0.5)
        Next
        journal.SaveBtn2.PerformClick()
        Pump(1)
        If Not journal.IsDisposed Then journal.Close()

        main.TrialBalanceNewBetaReleaseToolStripMenuItem.PerformClick()
        Dim statements = Global.DordaFen.My.MyProject.Forms.FinanceReportFrm
        Pump(1)
        statements.StartDate.Value = Date.Today
        statements.EndDate.Value = Date.Today
        statements.BranchCombo.SelectedIndex = statements.BranchCombo.FindStringExact(Branch)
        Dim shows = Function(source As BindingSource, text As String) source.List.Cast(Of DataRowView)().Any(Function(r) String.Join("|", r.Row.ItemArray).Contains(text))
        statements.BSRadio.Checked = True
        Assert.True(Pump(60, Function() shows(statements.BalanceSheetVerticalTBLBindingSource, bank)), String.Join("|", Errors))
        statements.PLRadio.Checked = True
        Assert.True(Pump(60, Function() shows(statements.PandLVerticalTBLBindingSource, expense)), String.Join("|", Errors))
        statements.Close()
    End Sub

    ' J4: the modern view's dashboard opens on the signed-in branch, which the new company holds
    ' enabled.
    <Fact>
    Public Sub ModernDashboardShowsTheBranch()
        Dim main = OpenMain()
        Dim viewFile = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(MdiMainFrm).Assembly.Location), "NavigationView.dll")
        Try
            main.ModernViewButton.PerformClick()
            Assert.True(Pump(10, Function() main.MdiChildren.OfType(Of ModernDashboardFrm)().Any(Function(f) f.BranchCombo.Text = Branch)), String.Join("|", Errors))
        Finally
            main.ClassicViewButton.PerformClick()
            IO.File.Delete(viewFile)
        End Try
    End Sub

    ' L3: Settings > Application Settings, General tab: auto backup switched off is saved under the
    ' name the main window checks when it closes ("Disabled"), so no backup manager is started.
    <Fact>
    Public Sub AutoBackupSwitchedOffIsSavedAsTheMainWindowReadsIt()
        KeepingSettingsFiles(Sub()
                                 Dim main = OpenMain()
                                 main.ApplicationSettingsToolStripMenuItem.PerformClick()
                                 Dim frm = Global.DordaFen.My.MyProject.Forms.ApplicationSettingsFrm
                                 Pump(2, Function() frm.Visible)
                                 Try
                                     frm.TabControl1.SelectedTab = frm.TabPage3
                                     Pump(0.3)
                                     frm.AutBackupCMB.SelectedItem = frm.AutBackupCMB.Items.Cast(Of String)().Single(Function(i) i <> "Enable")
                                     WithoutRestart(Sub() Record.Exception(Sub() frm.Button19.PerformClick()))
                                     Assert.Contains("Saved, Please Re-Open DordaFen", Messages)
                                     Assert.Equal("Disabled", IO.File.ReadAllLines(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location), "AutoBackup.dll"))(0))
                                     Assert.Equal("Disabled", main.AutoBackupTxt.Text)
                                 Finally
                                     frm.Close()
                                 End Try
                             End Sub)
    End Sub

    ' The first branch posts tax as a new branch does: a POS sale of two items of the update's
    ' VAT 15% class, 250 + VAT 37.50, debits Cash 287.50 and credits Sales 250 and DUTY AND TAXES
    ' 37.50, and its ledger lines balance.
    <Fact>
    Public Sub PosSaleOfTaxedItemsPostsTheVatToDutyAndTaxes()
        EnsureCompany()
        Dim items = {NewItem(40, 100), NewItem(10, 50)}
        VExec("UPDATE ItemHeadTbl SET ItemTAXClass = 'VAT 15%', ItemPurchaseVatPer = (SELECT PurchaseVATPer FROM TaxHeadTbl WHERE TaxSpecifcID = 'VAT 15%'), ItemSalesVatPer = (SELECT SalesVatPer FROM TaxHeadTbl WHERE TaxSpecifcID = 'VAT 15%') WHERE ItemName IN (@p0, @p1)", items(0), items(1))
        Dim party = NewParty("Customer")
        StockIn(items(0), 10)
        StockIn(items(1), 10)
        Dim frm = OpenVoucher(Function(m) m.POSToolStripMenuItem, "POS")
        Try
            AddLine(frm, items(0), 2)
            AddLine(frm, items(1), 1)
            frm.PartyMain.Text = party
            SaveVoucher(frm)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
        Dim number = CInt(SavedHeads("POS", party).Rows(0)("MSInvNo"))
        Dim ledger = LedgerRows("POS", number)
        Assert.Equal({287.5D, 250D, 37.5D}, {ledger("Cash").Item1, ledger("Sales").Item2, If(ledger.ContainsKey("DUTY AND TAXES"), ledger("DUTY AND TAXES").Item2, 0D)})
        Assert.Equal(0D, CDec(FirstStartTests.Scalar("SELECT SUM(LedDr) - SUM(LedCr) FROM LedgerMainTBL WHERE LedVoucherName = 'POS' AND LedVoucherNumber = @p0 AND LedBranch = @p1", number, Branch)))
    End Sub

End Class

' A save that ends in a restart starts the program's own exe beside it and ends this process (End). In
' a test that would start a second program and end the test run, so while such a step runs the exe is
' set aside and an empty file takes its name: the start then fails with "Access denied" (a missing
' file: "Cannot find the specified file").
Public Module ProgramRestart
    Public Sub WithoutRestart(action As Action)
        Dim exe = GetType(Form1).Assembly.Location
        IO.File.Move(exe, exe & ".aside")
        IO.File.WriteAllBytes(exe, {})
        Try
            action()
        Finally
            IO.File.Delete(exe)
            IO.File.Move(exe & ".aside", exe)
        End Try
    End Sub

    ' Application Settings writes these settings files beside the exe (its Save, the Stock tab's
    ' boxes); a test that saves or removes them puts them back afterwards.
    Public Sub KeepingSettingsFiles(action As Action)
        Dim dir = IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location)
        Dim files = {"AutoBackup.dll", "ManageItemList.dll", "TransactionsDateSelection.dll", "AppInterface.dll", "ASCheck.dll", "EditableCost.dll"}.Select(Function(f) IO.Path.Combine(dir, f)).ToArray()
        Dim saved = files.Select(Function(f) If(IO.File.Exists(f), IO.File.ReadAllBytes(f), Nothing)).ToArray()
        Try
            action()
        Finally
            For i = 0 To files.Length - 1
                If saved(i) Is Nothing Then IO.File.Delete(files(i)) Else IO.File.WriteAllBytes(files(i), saved(i))
            Next
        End Try
    End Sub
End Module
