' Issue 19: jobs that add several rows through a grid's new row or bound boxes (budgets, year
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

    ' G5: End Of The Year: the closing balances of a year are generated and the year closed. Close
    ' ends with End (the program stops), so its three steps before that are run as its handler runs
    ' them. The year row and one balance row per ledger with a balance are kept, the P&L result too.
    <Fact>
    Public Sub G5_YearCloseKeepsEachLedgersClosingBalance()
        Dim year = New Random().Next(2200, 2900)
        Dim bank = "Bank " & Guid.NewGuid().ToString("N").Substring(0, 8), loan = "Loan " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Exec("INSERT INTO LedgerHeadTbl (LedName, LedLedgerType, LedgerUnder, LED_TITTLE, LedAct) VALUES (@p0, 'Bank', 'Bank Accounts', 'ASSETS', 'Active'), (@p1, 'Loan', 'Loans', 'LIABILITIES', 'Active')", bank, loan)
        Exec("INSERT INTO LedgerMainTBL (LedLedgerName, LedDate, LedDr, LedCr, LedBranch) VALUES (@p0, @p2, 500, 0, @p3), (@p1, @p2, 0, 200, @p3)", bank, loan, New Date(year, 6, 1), Branch)
        Dim main = AccountingTests.OpenMain()
        main.EndOfTheYearToolStripMenuItem.PerformClick()
        Dim frm = Forms.EndOfTheYear
        Assert.True(Pump(3, Function() frm.Visible))
        frm.NextFyStart.Value = New Date(year + 1, 1, 1)
        frm.NextFyEnd.Value = New Date(year + 1, 12, 31)
        frm.PandLPreviousPeriod.PerformClick()
        Pump(0.3)
        Assert.Equal(300D, CDec(frm.TotalLBL.Text))
        For Each [step] In {"FYClose", "FYDelete", "FYAdd"}
            GetType(EndOfTheYear).GetMethod([step], Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, Nothing)
        Next
        Dim fy = Table("SELECT FYID, IsClosed FROM FinancialYearTBL WHERE StartDate = @p0 AND Branch = @p1", New Date(year, 1, 1), Branch)
        Assert.Equal(1, fy.Rows.Count)
        Assert.Equal("Yes", CStr(fy.Rows(0)(1)))
        Dim kept = Table("SELECT Ledger, ClosingBalance FROM YearEndBalanceTBL WHERE FYID = @p0 ORDER BY ClosingBalance", fy.Rows(0)(0))
        Assert.Equal({"PROFIT AND LOSS ACCOUNT", loan, bank}, kept.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
        Assert.Equal({-300D, -200D, 500D}, kept.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r(1))))
        frm.Close()
    End Sub

    ' F10: Reports > Accounts Summary lists each cash or bank account's entries of the period under an
    ' opening line, with the running balance of each.
    <Fact>
    Public Sub F10_AccountsSummaryListsEachEntryWithItsBalance()
        Dim year = New Random().Next(2200, 2900)
        Dim bank = NewLedger("Bank", "Bank", "Bank Accounts", "CashOrBank")
        Exec("INSERT INTO LedgerMainTBL (LedLedgerName, LedDate, LedDr, LedCr, LedBranch, LedNarration) VALUES (@p0, @p1, 500, 0, @p3, 'in'), (@p0, @p2, 0, 120, @p3, 'out')", bank, New Date(year, 3, 1), New Date(year, 4, 1), Branch)
        Dim main = AccountingTests.OpenMain()
        main.AccountsSummaryToolStripMenuItem.PerformClick()
        Dim frm = Forms.AccountsSummaryFrm
        Assert.True(Pump(3, Function() frm.Visible))
        frm.StartDate.Value = New Date(year, 1, 1)
        frm.EndDate.Value = New Date(year, 12, 31)
        frm.Button4.PerformClick()
        Pump(0.3)
        Dim lines = frm.LedgerAllMainBindingSource.Cast(Of DataRowView)().Select(Function(r) r("LedAllLedgerName").ToString() & "=" & Val(r("LedAllBalance").ToString())).ToList()
        Dim at = lines.IndexOf("Opening - " & bank & "=0")
        Assert.True(at > 0, String.Join("|", lines))
        Assert.Equal({"=500", "=380"}, lines.Skip(at + 1).Take(2).Select(Function(l) l.Substring(l.IndexOf("="))))
        frm.Close()
    End Sub

End Class
