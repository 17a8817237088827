' Jobs that add several rows through a grid's new row or bound boxes (budgets, year
' closing, the final accounts and the accounts summary), each run from its menu with two rows.
Public Class MonoRowsTests

    Private Shared ReadOnly Property Forms As Global.DordaFen.My.MyProject.MyForms
        Get
            Return Global.DordaFen.My.MyProject.Forms
        End Get
    End Property

    ' E11: Budget And Controlling, Create Budget: a budget is added beside the branch's others, and
    ' two ledgers assigned to it keep their own amounts.
    <Fact>
    Public Sub E11_BudgetIsCreatedAndTwoLedgersAssigned()
        Dim rent = NewLedger("Rent", "Expense", "Indirect Expenses")
        Dim power = NewLedger("Power", "Expense", "Indirect Expenses")
        Exec("INSERT INTO BudgetMain (BudgetName, BudgetAmt, BudMainBranch) VALUES (@p0, 1, @p1)", "Old " & Guid.NewGuid().ToString("N"), Branch)
        Dim before = CInt(Table("SELECT COUNT(*) FROM BudgetMain").Rows(0)(0))
        Dim budget = "Bud " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim main = AccountingTests.OpenMain()
        main.BudgetAndControllingToolStripMenuItem.PerformClick()
        Dim assign = Forms.BudgetAssign
        Assert.True(Pump(3, Function() assign.Visible))
        assign.CreateBudgetBtn.PerformClick()
        Dim head = Forms.BudgetHead
        Pump(0.5)
        head.NewBtn.PerformClick()
        head.BudName.Text = budget
        head.BudAmount.Text = "900"
        head.SaveBtn2.PerformClick()
        Pump(0.5)
        Assert.Contains("Saved", Messages)
        Assert.Equal(before + 1, CInt(Table("SELECT COUNT(*) FROM BudgetMain").Rows(0)(0)))
        Assert.Equal(900D, CDec(Table("SELECT BudgetAmt FROM BudgetMain WHERE BudgetName = @p0 AND BudMainBranch = @p1", budget, Branch).Rows(0)(0)))
        head.Close()

        Dim row = assign.BudgetMainDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = budget)
        assign.BudgetMainDataGridView.CurrentCell = row.Cells(0)
        Pump(0.3)
        For Each line In {({rent, "600"}), ({power, "300"})}
            assign.SearchText2.Text = line(0)
            Pump(0.2)
            assign.AddBtn.PerformClick()
            assign.BudgetAssignDataGridView.CurrentRow.Cells(2).Value = line(1)
        Next
        assign.SaveBtn2.PerformClick()
        assign.ShowBtn.PerformClick()
        Pump(0.3)
        Assert.Equal("900", assign.AssignedTot.Text)
        Dim lines = Table("SELECT BudgetAssiLedger, BudgetAssiAssignedAmt FROM BudgetAssign WHERE BudgetAssignName = @p0 AND BudAssignBranch = @p1 ORDER BY BudgetAssiAssignedAmt DESC", budget, Branch)
        Assert.Equal({rent, power}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
        Assert.Equal({600D, 300D}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r(1))))
        assign.Close()
    End Sub

    ' E11: Show lists and totals only this branch's assignments of a budget whose name another
    ' branch's budget also has.
    <Fact>
    Public Sub E11_ShowKeepsToTheBranchsAssignments()
        Dim rent = NewLedger("Rent", "Expense", "Indirect Expenses")
        Dim budget = "Bud " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Exec("INSERT INTO BudgetMain (BudgetName, BudgetAmt, BudMainBranch) VALUES (@p0, 900, @p1), (@p0, 400, 'Other Branch')", budget, Branch)
        Exec("INSERT INTO BudgetAssign (BudgetAssignName, BudgetAssiLedger, BudgetAssiAssignedAmt, BudgetAssiConsumendAmt, BudgetAssiBalanceAmt, BudAssignBranch) VALUES (@p0, @p1, 600, 0, 600, @p2), (@p0, @p1, 400, 0, 400, 'Other Branch')", budget, rent, Branch)
        Dim main = AccountingTests.OpenMain()
        main.BudgetAndControllingToolStripMenuItem.PerformClick()
        Dim assign = Forms.BudgetAssign
        Assert.True(Pump(3, Function() assign.Visible))
        Try
            Dim row = assign.BudgetMainDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = budget)
            assign.BudgetMainDataGridView.CurrentCell = row.Cells(0)
            Pump(0.3)
            assign.ShowBtn.PerformClick()
            Pump(0.3)
            Assert.Equal(1, assign.BudgetAssignBindingSource.Count)
            Assert.Equal("600", assign.AssignedTot.Text)
        Finally
            assign.Close()
        End Try
    End Sub

    ' G5: End Of The Year: the closing balances of a year are generated and the year closed. Close
    ' ends with End (the program stops), so its three steps before that are run as its handler runs
    ' them. The year row and one balance row per ledger with a balance are kept, and the year's
    ' profit or loss as the P&L row that balances them (the carried rows sum to 0).
    <Theory>
    <InlineData(500, 200)>
    <InlineData(200, 500)>
    Public Sub G5_YearCloseKeepsEachLedgersClosingBalance(assets As Decimal, loans As Decimal)
        Dim year = New Random().Next(2100, 9000)
        Dim bank = "Bank " & Guid.NewGuid().ToString("N").Substring(0, 8), loan = "Loan " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Exec("INSERT INTO LedgerHeadTbl (LedName, LedLedgerType, LedgerUnder, LED_TITTLE, LED_MAINGROUP, LED_GROUP, LED_SUBGROUP, LedAct) VALUES (@p0, 'Bank', 'Bank Accounts', 'ASSETS', '', '', '', 'Active'), (@p1, 'Loan', 'Loans', 'LIABILITIES', '', '', '', 'Active')", bank, loan)
        Exec("INSERT INTO LedgerMainTBL (LedLedgerName, LedDate, LedDr, LedCr, LedBranch) VALUES (@p0, @p2, @p4, 0, @p3), (@p1, @p2, 0, @p5, @p3)", bank, loan, New Date(year, 6, 1), Branch, assets, loans)
        Dim main = AccountingTests.OpenMain()
        main.EndOfTheYearToolStripMenuItem.PerformClick()
        Dim frm = Forms.EndOfTheYear
        Assert.True(Pump(3, Function() frm.Visible))
        frm.NextFyStart.Value = New Date(year + 1, 1, 1)
        frm.NextFyEnd.Value = New Date(year + 1, 12, 31)
        frm.PandLPreviousPeriod.PerformClick()
        Pump(0.3)
        Assert.Equal(assets - loans, CDec(frm.TotalLBL.Text))
        For Each [step] In {"FYClose", "FYDelete", "FYAdd"}
            GetType(EndOfTheYear).GetMethod([step], Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, Nothing)
        Next
        Dim fy = Table("SELECT FYID, IsClosed FROM FinancialYearTBL WHERE StartDate = @p0 AND Branch = @p1", New Date(year, 1, 1), Branch)
        Assert.Equal(1, fy.Rows.Count)
        Assert.Equal("Yes", CStr(fy.Rows(0)(1)))
        Dim kept = Table("SELECT Ledger, ClosingBalance FROM YearEndBalanceTBL WHERE FYID = @p0 ORDER BY Ledger", fy.Rows(0)(0))
        Assert.Equal({bank, loan, "PROFIT AND LOSS ACCOUNT"}, kept.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
        Assert.Equal({assets, -loans, loans - assets}, kept.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r(1))))
        frm.Close()
    End Sub

    ' F10: Reports > Accounts Summary lists each cash or bank account's entries of the period in the
    ' branch picked from its list under an opening line, with the running balance of each (one grid
    ' row each); Print, and then the template's Show for a shorter period, print that period and
    ' branch with the branch's company row alone.
    <Fact>
    Public Sub F10_AccountsSummaryListsEachEntryWithItsBalance()
        Dim year = New Random().Next(2100, 9000)
        Dim bank = NewLedger("Bank", "Bank", "Bank Accounts", "CashOrBank")
        Exec("INSERT INTO LedgerMainTBL (LedLedgerName, LedDate, LedDr, LedCr, LedBranch, LedNarration) VALUES (@p0, @p1, 500, 0, @p3, 'in'), (@p0, @p2, 0, 120, @p3, 'out')", bank, New Date(year, 3, 1), New Date(year, 4, 1), Branch)
        Dim main = AccountingTests.OpenMain()
        main.AccountsSummaryToolStripMenuItem.PerformClick()
        Dim frm = Forms.AccountsSummaryFrm
        Assert.True(Pump(3, Function() frm.Visible))
        frm.BranchCombo.SelectedIndex = frm.BranchCombo.FindStringExact(Branch)
        frm.StartDate.Value = New Date(year, 1, 1)
        frm.EndDate.Value = New Date(year, 12, 31)
        frm.Button4.PerformClick()
        Pump(0.3)
        Dim lines = frm.LedgerAllMainBindingSource.Cast(Of DataRowView)().Select(Function(r) r("LedAllLedgerName").ToString() & "=" & Val(r("LedAllBalance").ToString())).ToList()
        Dim at = lines.IndexOf("Opening - " & bank & "=0")
        Assert.True(at > 0, String.Join("|", lines))
        Assert.Equal({"=500", "=380"}, lines.Skip(at + 1).Take(2).Select(Function(l) l.Substring(l.IndexOf("="))))
        Assert.Equal(frm.LedgerAllMainBindingSource.Count, frm.LedgerAllMainDataGridView.Rows.Count)
        frm.ComboBox2.Text = "Standard"
        For Each show In {frm.PrintBtn, frm.Button12}
            show.PerformClick()
            Pump(0.3)
            Dim title = ReportsData.Exported(frm.ReportViewer1.LocalReport, "ReportTittle").Single()
            Assert.Equal({frm.StartDate.Text & " To " & frm.EndDate.Text, Branch}, {CStr(title("RptDateFrmAndTo")), CStr(title("RptBranch"))})
            Assert.Equal({Branch}, ReportsData.Exported(frm.ReportViewer1.LocalReport, "Company").Select(Function(r) CStr(r("ComBranch"))))
            frm.EndDate.Value = New Date(year, 6, 30)
        Next
        frm.Close()
    End Sub

    ' An account whose name holds an apostrophe, with entries whose other side is empty (NULL),
    ' still gets its running balances: 500, then 380.
    <Fact>
    Public Sub F10_AccountsSummaryBalancesEntriesWithAnEmptySide()
        Dim year = New Random().Next(2100, 9000)
        Dim bank = NewLedger("O'Bank", "Bank", "Bank Accounts", "CashOrBank")
        Exec("INSERT INTO LedgerMainTBL (LedLedgerName, LedDate, LedDr, LedBranch, LedNarration) VALUES (@p0, @p1, 500, @p2, 'in')", bank, New Date(year, 3, 1), Branch)
        Exec("INSERT INTO LedgerMainTBL (LedLedgerName, LedDate, LedCr, LedBranch, LedNarration) VALUES (@p0, @p1, 120, @p2, 'out')", bank, New Date(year, 4, 1), Branch)
        Dim main = AccountingTests.OpenMain()
        main.AccountsSummaryToolStripMenuItem.PerformClick()
        Dim frm = Forms.AccountsSummaryFrm
        Assert.True(Pump(3, Function() frm.Visible))
        frm.BranchCombo.SelectedIndex = frm.BranchCombo.FindStringExact(Branch)
        frm.StartDate.Value = New Date(year, 1, 1)
        frm.EndDate.Value = New Date(year, 12, 31)
        Record.Exception(Sub() frm.Button4.PerformClick())
        Pump(0.3)
        Dim lines = frm.LedgerAllMainBindingSource.Cast(Of DataRowView)().Select(Function(r) r("LedAllLedgerName").ToString() & "=" & Val(r("LedAllBalance").ToString())).ToList()
        Dim at = lines.IndexOf("Opening - " & bank & "=0")
        Assert.True(at > 0, String.Join("|", lines))
        Assert.Equal({"=500", "=380"}, lines.Skip(at + 1).Take(2).Select(Function(l) l.Substring(l.IndexOf("="))))
        frm.Close()
    End Sub

    ' Ledgers of each final-accounts section (each type its own account group, named with the tag)
    ' and their entries in a year of their own: assets 500 = loan 200 + capital 380 - net loss 80
    ' (rent 60, power 20.5, commission 0.5).
    Private Shared Sub SeedFinalAccounts(ByRef year As Integer, ByRef tag As String)
        year = New Random().Next(2100, 9000)
        tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' Ledgers other tests seed by SQL have no group, which the program's ledger screens always
        ' give; the statements compare every ledger's group as text.
        Exec("UPDATE LedgerHeadTbl SET LedgerUnder = '' WHERE LedgerUnder IS NULL")
        For Each l In {({"Rent", "Indirect Expenses", "60", "0"}), ({"Power", "Indirect Expenses", "20.5", "0"}), ({"Commission", "Indirect Income", "0", "0.5"}),
                       ({"Bank", "Assets", "500", "0"}), ({"Loan", "Liabilities", "0", "200"}), ({"Capital", "Capital", "0", "380"})}
            Exec("IF NOT EXISTS (SELECT 1 FROM AccountGroupHead WHERE GroupName = @p0) INSERT INTO AccountGroupHead (GroupName, GrupUnder, GroupAct) VALUES (@p0, @p1, 'Dr')", l(1) & " " & tag, l(1))
            Exec("INSERT INTO LedgerHeadTbl (LedName, LedLedgerType, LedgerUnder, LedAct) VALUES (@p0, @p1, @p2, 'Active')", l(0) & " " & tag, l(1) & " " & tag, l(1))
            Exec("INSERT INTO LedgerMainTBL (LedLedgerName, LedDate, LedDr, LedCr, LedBranch) VALUES (@p0, @p1, @p2, @p3, @p4)", l(0) & " " & tag, New Date(year, 6, 1), CDec(l(2)), CDec(l(3)), Branch)
        Next
    End Sub

    ' Opens the horizontal statements (PandL) from the given menu item and shows the year of the
    ' branch picked from its list.
    Private Shared Function ShowHorizontal(item As ToolStripMenuItem, year As Integer) As PandL
        item.PerformClick()
        Dim frm = Forms.PandL
        Assert.True(Pump(3, Function() frm.Visible))
        frm.BranchCombo.SelectedIndex = frm.BranchCombo.FindStringExact(Branch)
        frm.StartDate.Value = New Date(year, 1, 1)
        frm.EndDate.Value = New Date(year, 12, 31)
        frm.ShowBttnn.PerformClick()
        Pump(0.3)
        Return frm
    End Function

    ' Opens the vertical P&L or balance sheet (FinalAccountsFrm) from its menu item for the year, the
    ' balances of earlier years not carried.
    Private Shared Function ViewVertical(item As ToolStripMenuItem, year As Integer) As FinalAccountsFrm
        If Forms.FinalAccountsFrm.Visible Then Forms.FinalAccountsFrm.Close()
        item.PerformClick()
        Dim frm = Forms.FinalAccountsFrm
        Assert.True(Pump(3, Function() frm.Visible AndAlso Not frm.Timer1.Enabled))
        frm.StartDate.Value = New Date(year, 1, 1)
        frm.EndDate.Value = New Date(year, 12, 31)
        frm.stockvaluationcmb.Text = "By Vouchers Value"
        frm.CarryCheck.Checked = False
        frm.ViewReport.PerformClick()
        Pump(0.3)
        Return frm
    End Function

    ' G2: Profit And Loss Account, Horizontal and Vertical: the net result is that of the ledgers.
    <Fact>
    Public Sub G2_ProfitAndLossShowsTheNetResultOfTheLedgers()
        Dim year As Integer, tag As String = Nothing
        SeedFinalAccounts(year, tag)
        Dim main = AccountingTests.OpenMain()
        Dim frm = ShowHorizontal(main.HorizontalToolStripMenuItem2, year)
        Assert.Equal(-80D, CDec(Val(frm.bal2.Text)))
        frm.Close()
        Dim vertical = ViewVertical(main.VerticalToolStripMenuItem2, year)
        Assert.Equal(-80D, CDec(Val(vertical.NetProfitTxt.Text)))
        vertical.Close()
    End Sub

    ' G3: Balance Sheet, Horizontal: each group of the year's ledgers with its balance; Vertical: each
    ' side's total is that of its ledgers and the year's result, the assets' with the branch's closing
    ' stock (of the inventory vouchers other tests leave in the branch).
    <Fact>
    Public Sub G3_BalanceSheetTotalsEachSide()
        Dim year As Integer, tag As String = Nothing
        SeedFinalAccounts(year, tag)
        Dim main = AccountingTests.OpenMain()
        Dim frm = ShowHorizontal(main.HorizontalToolStripMenuItem3, year)
        Dim lines = frm.BalanceSheetLiabilitiesBindingSource.Cast(Of DataRowView)().Concat(frm.BalanceSheetAssetsBindingSource.Cast(Of DataRowView)()).Select(Function(r) String.Join(",", r.Row.ItemArray.Skip(1).Select(Function(x) x.ToString().Trim()))).Where(Function(t) t.Contains(tag))
        Assert.Equal({"Assets #  [500.000],,,,500", "Bank #,0.0000,500.0000,500,", "Capital #  [380.000],,,,380", "Capital #,0.0000,-380.0000,380,", "Liabilities #  [200.000],,,,200", "Loan #,0.0000,-200.0000,200,"}.Select(Function(t) t.Replace("#", tag)), lines.OrderBy(Function(t) t))
        frm.Close()
        Dim vertical = ViewVertical(main.VerticalToolStripMenuItem3, year)
        Dim totals = vertical.AccTBtblBindingSource.Cast(Of DataRowView)().Where(Function(r) r("TBParticulars").ToString().StartsWith("Total ")).Select(Function(r) r("TBParticulars").ToString() & "=" & Val(r("TBTotal").ToString()))
        Assert.Equal({"Total Liabilities=500", "Total Assets=" & (500 + Val(vertical.ClosingStk.Text))}, totals)
        vertical.Close()
    End Sub

End Class
