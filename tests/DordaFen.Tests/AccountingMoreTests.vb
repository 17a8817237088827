' Area E and G jobs the first accounting tests leave out: receipt and payment vouchers (RecPayFrm),
' party receipts and payments, and the statements.
Public Class AccountingMoreTests

    ''' <summary>
    ''' My.Forms hands out the project's default form instances, so the tests see the same
    ''' RecPayFrm, RecPayPartyFrm or TBFrm object that a menu click shows.
    ''' </summary>
    Private Shared Function Forms() As Global.DordaFen.My.MyProject.MyForms
        Return Global.DordaFen.My.MyProject.Forms
    End Function

    ' Opens RecPayFrm from the given menu item and waits for its one-time setup (number, rights, load).
    Private Shared Function OpenRecPay(receipt As Boolean) As RecPayFrm
        Dim main = AccountingTests.OpenMain()
        ' This runs before the menu click so that the number taken during the form's setup already
        ' lies past the lines other tests wrote.
        SkipUsedNumbers(If(receipt, "Receipt", "Payment"))
        ' An instance left open would already be visible with Timer1 stopped, and the wait below
        ' would pass without a fresh setup; closing it makes the click run setup again.
        If Forms.RecPayFrm.Visible Then Forms.RecPayFrm.Close()
        If receipt Then main.ReceiptToolStripMenuItem1.PerformClick() Else main.PaymentToolStripMenuItem1.PerformClick()
        Dim frm = Forms.RecPayFrm
        ' Timer1 being switched off is taken as the end of setup; the wait gives up after 10 and
        ' the message lists every collected message and error.
        Assert.True(Pump(10, Function() frm.Visible AndAlso Not frm.Timer1.Enabled), "voucher setup did not run: " & String.Join("|", Messages) & String.Join("|", Errors))
        Return frm
    End Function

    ' Other tests write voucher lines straight into the table; the next new number goes past them.
    Private Shared Sub SkipUsedNumbers(voucher As String)
        ' Val turns each stored voucher number into a number, and DefaultIfEmpty gives 0 when
        ' there are no lines; with numbers "3" and "12" stored, used is 12.
        Dim used = Table("SELECT LedSinVoucherNo FROM LedgerVoucherTBL WHERE LedSinVoucherName = @p0 AND LedSinBranch = @p1", voucher, Branch).Rows.Cast(Of DataRow)().Select(Function(r) Val(r(0).ToString())).DefaultIfEmpty(0).Max()
        ' The last clause makes this only ever raise the counter: with LastINVNo at "15" and used
        ' at 12 the row is left alone, and with no settings row nothing changes.
        Exec("UPDATE VoucherSettingTBL SET LastINVNo = @p0 WHERE VoucherName = @p1 AND VoucherBranch = @p2 AND CAST(LastINVNo AS INT) < @p0", CStr(used), voucher, Branch)
    End Sub

    ' Picks a ledger in the search box, adds its line and types the net amount into the line.
    Private Shared Sub AddLine(frm As RecPayFrm, ledger As String, amount As String)
        frm.SearchText2.Text = ledger
        ' This short pump lets the search box's handlers run before AddBtn reads the chosen
        ' ledger.
        Pump(0.2)
        frm.AddBtn.PerformClick()
        Dim grid = frm.LedgerVoucherTBLDataGridView
        ' Cell 16 is the amount cell of the row that AddBtn has just made current.
        grid.CurrentCell = grid.CurrentRow.Cells(16)
        ' Going through BeginEdit, the editing control and EndEdit runs the grid's edit path as
        ' typing would, so the form's end-edit handling recomputes the totals.
        grid.BeginEdit(True)
        grid.EditingControl.Text = amount
        grid.EndEdit()
        Pump(0.2)
    End Sub

    <Fact>
    Public Sub E1_ReceiptCreditsTheLedgerAndDebitsTheCashAccount()
        Dim commission = NewLedger("Commission", "Income", "Indirect Income")
        Dim cash = NewLedger("Cash", "Cash", "Cash In Hand", "CashOrBank")
        Dim rent = NewLedger("Rent", "Income", "Indirect Income")
        Dim frm = OpenRecPay(True)
        Assert.Equal("Receipt", frm.TittleHead.Text)
        Assert.Equal("Receipt", frm.VoucherTypeLabel1.Text)
        ' The cash or bank ledger goes in the header combo, not among the lines.
        Assert.NotEqual(-1, frm.Accounts.FindStringExact(cash))
        Assert.Equal(-1, frm.Accounts.FindStringExact(commission))
        ' The header account is chosen before any line is added; in the payment test, AddBtn with
        ' nothing picked only shows a message.
        frm.Accounts.SelectedIndex = frm.Accounts.FindStringExact(cash)
        AddLine(frm, commission, "250")
        ' On a receipt the line's ledger is in cell 8, the column saved as the credit ledger; the
        ' payment test reads cell 9, the debit side.
        Assert.Equal(commission, CStr(frm.LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value))
        AddLine(frm, rent, "40")
        Assert.Equal(2, frm.LedgerVoucherTBLDataGridView.RowCount)
        ' 250 + 40 = 290, shown with three decimals.
        Assert.Equal("290.000", frm.BillAmountNet.Text)
        ' Saving takes two steps: SaveBtn2 checks the voucher and shows the confirmation box
        ' GroupBox2, and SaveBtnn writes the voucher.
        frm.SaveBtn2.PerformClick()
        Assert.True(frm.GroupBox2.Visible, String.Join("|", Messages))
        frm.SaveBtnn.PerformClick()
        Pump(1)
        ' LastINVNo is read back as the number just saved; this only works because SkipUsedNumbers
        ' left the counter at or past every used number and the save advanced it.
        Dim vcNo = Table("SELECT LastINVNo FROM VoucherSettingTBL WHERE VoucherName = 'Receipt' AND VoucherBranch = @p0", Branch).Rows(0)(0)
        ' Each line is stored once with the cash ledger as its debit side, so the commission line
        ' shows up as a single row carrying its own 250.
        Dim v = Table("SELECT LedSinDebitLedger, LedSinAmount FROM LedgerVoucherTBL WHERE LedSinVoucherName = 'Receipt' AND LedSinVoucherNo = @p0 AND LedSinCreditLedger = @p1", vcNo, commission)
        Assert.Equal(1, v.Rows.Count)
        Assert.Equal(cash, CStr(v.Rows(0)("LedSinDebitLedger")))
        Assert.Equal(250D, CDec(v.Rows(0)("LedSinAmount")))
        Assert.Equal(2, CInt(Table("SELECT COUNT(*) FROM LedgerVoucherTBL WHERE LedSinVoucherName = 'Receipt' AND LedSinVoucherNo = @p0", vcNo).Rows(0)(0)))
        ' ORDER BY 2, 3 sorts by the debit sum, then the credit sum: rent (0, 40), commission (0,
        ' 250), cash (290, 0), the order the three assertions below expect.
        Dim m = Table("SELECT LedLedgerName, SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedVoucherName = 'Receipt' AND LedVoucherNumber = @p0 GROUP BY LedLedgerName ORDER BY 2, 3", vcNo)
        Assert.Equal({rent, commission, cash}, m.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
        Assert.Equal({40D, 250D, 0D}, m.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r(2))))
        Assert.Equal(290D, CDec(m.Rows(2)(1)))
        Assert.Empty(Errors)
        ' The check avoids closing a form that was already disposed during the save.
        If Not frm.IsDisposed Then frm.Close()
    End Sub

    <Fact>
    Public Sub E1_PaymentDebitsTheLedgerCreditsTheBankAndRefusesALineWithoutLedger()
        Dim rent = NewLedger("Rent", "Expense", "Indirect Expenses")
        Dim bank = NewLedger("Bank", "Bank", "Bank Accounts", "CashOrBank")
        Dim frm = OpenRecPay(False)
        Assert.Equal("Payment", frm.VoucherTypeLabel1.Text)
        ' With no ledger typed, AddBtn must refuse and add no row.
        frm.AddBtn.PerformClick()
        Assert.Contains("Please Select A Leadger", Messages)
        Assert.Equal(0, frm.LedgerVoucherTBLDataGridView.RowCount)
        frm.Accounts.SelectedIndex = frm.Accounts.FindStringExact(bank)
        AddLine(frm, rent, "80")
        Assert.Equal(rent, CStr(frm.LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value))
        frm.SaveBtn2.PerformClick()
        frm.SaveBtnn.PerformClick()
        Pump(1)
        ' Ordering by LedDr puts the credited bank row (debit 0) before the rent row debited 80.
        Dim m = Table("SELECT LedLedgerName, LedDr, LedCr FROM LedgerMainTBL WHERE LedVoucherName = 'Payment' AND LedLedgerName IN (@p0, @p1) ORDER BY LedDr", rent, bank)
        Assert.Equal(2, m.Rows.Count)
        Assert.Equal(bank, CStr(m.Rows(0)("LedLedgerName"))) : Assert.Equal(80D, CDec(m.Rows(0)("LedCr")))
        Assert.Equal(rent, CStr(m.Rows(1)("LedLedgerName"))) : Assert.Equal(80D, CDec(m.Rows(1)("LedDr")))
        Assert.Empty(Errors)
        If Not frm.IsDisposed Then frm.Close()
    End Sub

    ' An edit whose lines can't be stored (a cheque number longer than the lines' column) leaves
    ' the saved receipt as it was.
    <Fact>
    Public Sub E1_ReceiptEditThatCannotBeStoredKeepsTheSavedReceipt()
        Dim commission = NewLedger("Commission", "Income", "Indirect Income")
        Dim cash = NewLedger("Cash", "Cash", "Cash In Hand", "CashOrBank")
        Dim frm = OpenRecPay(True)
        frm.Accounts.SelectedIndex = frm.Accounts.FindStringExact(cash)
        AddLine(frm, commission, "120")
        frm.SaveBtn2.PerformClick()
        frm.SaveBtnn.PerformClick()
        Pump(1)
        Dim vcNo = CStr(Table("SELECT LastINVNo FROM VoucherSettingTBL WHERE VoucherName = 'Receipt' AND VoucherBranch = @p0", Branch).Rows(0)(0))
        frm = OpenRecPay(True)
        ' Typing an existing number into VcNoTxt loads that receipt; Alter becoming checked marks
        ' edit mode, and the stopped loadclktimer marks the load as done.
        frm.VcNoTxt.Text = vcNo
        Assert.True(Pump(5, Function() frm.Alter.Checked AndAlso Not frm.loadclktimer.Enabled), String.Join("|", Messages))
        ' Only the header changes here; the one commission line of 120 stays as saved.
        frm.ChqNoTxt.Text = "Cheque 004512 of the First National Bank, Main Street branch"
        frm.SaveBtn2.PerformClick()
        ' The failure has to come out of PerformClick as an exception; the counts below then show
        ' that the old lines were not removed.
        Assert.ThrowsAny(Of Exception)(Sub() frm.SaveBtnn.PerformClick())
        ' One voucher line and two ledger postings (commission credited, cash debited) are what
        ' the first save wrote.
        Assert.Equal(1, CInt(Table("SELECT COUNT(*) FROM LedgerVoucherTBL WHERE LedSinVoucherName = 'Receipt' AND LedSinVoucherNo = @p0", vcNo).Rows(0)(0)))
        Assert.Equal(2, CInt(Table("SELECT COUNT(*) FROM LedgerMainTBL WHERE LedVoucherName = 'Receipt' AND LedVoucherNumber = @p0", vcNo).Rows(0)(0)))
        frm.Close()
    End Sub

    ' Opens RecPayPartyFrm ("Receipt (Customers)" or "Payment (Suppliers)") from its menu item.
    Private Shared Function OpenParty(receipt As Boolean, Optional item As Func(Of MdiMainFrm, ToolStripMenuItem) = Nothing) As RecPayPartyFrm
        Dim main = AccountingTests.OpenMain()
        ' The discount entries post under these same two voucher names, as the E3 and E5 queries
        ' show.
        SkipUsedNumbers(If(receipt, "Receipt (Customers)", "Payment (Suppliers)"))
        If Forms.RecPayPartyFrm.Visible Then Forms.RecPayPartyFrm.Close()
        If item IsNot Nothing Then
            item(main).PerformClick()
        ElseIf receipt Then
            main.ReceiptFromCustomersToolStripMenuItem.PerformClick()
        Else
            main.PaymentToSuppliersToolStripMenuItem.PerformClick()
        End If
        Dim frm = Forms.RecPayPartyFrm
        Assert.True(Pump(10, Function() frm.Visible AndAlso Not frm.Timer1.Enabled), "voucher setup did not run: " & String.Join("|", Messages) & String.Join("|", Errors))
        Return frm
    End Function

    <Fact>
    Public Sub E2_CustomerReceiptCreditsTheCustomerAndRefusesAZeroVoucher()
        Dim customer = NewLedger("Customer", "Customer", "Sundry Debtors")
        Dim cash = NewLedger("Cash", "Cash", "Cash In Hand", "CashOrBank")
        Dim frm = OpenParty(True)
        Assert.Equal("Receipt (Customers)", frm.VoucherTypeLabel1.Text)
        frm.Accounts.SelectedIndex = frm.Accounts.FindStringExact(cash)
        frm.SearchText2.Text = customer
        Pump(0.2)
        frm.AddBtn.PerformClick()
        Pump(0.5)
        Dim grid = frm.LedgerVoucherTBLDataGridView
        ' The new line starts at zero, so the first SaveBtn2 must be refused with the MsgForm text
        ' checked below.
        Assert.Equal(customer, CStr(grid.CurrentRow.Cells(8).Value))
        frm.SaveBtn2.PerformClick()
        Assert.Equal("Error : A voucher with a zero value cannot be saved.", Forms.MsgForm.MsgLabel.Text)
        ' MsgForm is closed before the amount is typed and the save is tried again.
        Forms.MsgForm.Close()
        grid.CurrentCell = grid.CurrentRow.Cells(16)
        grid.BeginEdit(True)
        grid.EditingControl.Text = "300"
        grid.EndEdit()
        Pump(0.2)
        Assert.Equal("300.000", frm.BillAmountNet.Text)
        frm.SaveBtn2.PerformClick()
        Assert.True(frm.GroupBox2.Visible, String.Join("|", Messages))
        frm.SaveBtnn.PerformClick()
        Pump(1)
        ' Ordered by LedDr, the customer (credited 300, debit 0) comes before cash (debited 300).
        Dim m = Table("SELECT LedLedgerName, LedDr, LedCr FROM LedgerMainTBL WHERE LedVoucherName = 'Receipt (Customers)' AND LedLedgerName IN (@p0, @p1) ORDER BY LedDr", customer, cash)
        Assert.Equal(2, m.Rows.Count)
        Assert.Equal(customer, CStr(m.Rows(0)("LedLedgerName"))) : Assert.Equal(300D, CDec(m.Rows(0)("LedCr")))
        Assert.Equal(cash, CStr(m.Rows(1)("LedLedgerName"))) : Assert.Equal(300D, CDec(m.Rows(1)("LedDr")))
        Assert.Empty(Errors)
        ' Each form is looked up by Name in Application.OpenForms, so forms the save never opened
        ' are skipped and the ones it left open are closed before the next test.
        For Each f In {"RecPayPartyFrm", "BillWiseSettle02", "MsgForm"}
            Dim open = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Name = f)
            If open IsNot Nothing Then open.Close()
        Next
    End Sub

    ' Posts a one-party voucher on the open RecPayPartyFrm: the account in the header, the party line, its amount, Save.
    Private Shared Sub PostParty(frm As RecPayPartyFrm, party As String, account As String, amount As String)
        frm.Accounts.SelectedIndex = frm.Accounts.FindStringExact(account)
        frm.SearchText2.Text = party
        Pump(0.2)
        frm.AddBtn.PerformClick()
        Pump(0.5)
        Dim grid = frm.LedgerVoucherTBLDataGridView
        grid.CurrentCell = grid.CurrentRow.Cells(16)
        grid.BeginEdit(True)
        grid.EditingControl.Text = amount
        grid.EndEdit()
        Pump(0.2)
        frm.SaveBtn2.PerformClick()
        Assert.True(frm.GroupBox2.Visible, String.Join("|", Messages))
        frm.SaveBtnn.PerformClick()
        Pump(1)
        Assert.Empty(Errors)
        For Each f In {"RecPayPartyFrm", "BillWiseSettle02", "MsgForm"}
            Dim open = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Name = f)
            If open IsNot Nothing Then open.Close()
        Next
    End Sub

    ' Dr and Cr posted for the two ledgers by the voucher, as "ledger:dr:cr" texts.
    Private Shared Function Postings(voucher As String, ParamArray ledgers As String()) As String()
        ' Only the first two ledgers are queried; rows come ordered by name, one per posting.
        Dim m = Table("SELECT LedLedgerName, LedDr, LedCr FROM LedgerMainTBL WHERE LedVoucherName = @p0 AND LedLedgerName IN (@p1, @p2) ORDER BY LedLedgerName", voucher, ledgers(0), ledgers(1))
        ' "0.##" drops trailing zeros and a NULL counts as 0, so debit NULL and credit 450.0000
        ' give "Bank:0:450" and 12.5000 gives "12.5".
        Return m.Rows.Cast(Of DataRow)().Select(Function(r) String.Format("{0}:{1:0.##}:{2:0.##}", r(0), If(IsDBNull(r(1)), 0D, CDec(r(1))), If(IsDBNull(r(2)), 0D, CDec(r(2))))).ToArray()
    End Function

    <Fact>
    Public Sub E4_SupplierPaymentDebitsTheSupplierAndCreditsTheBank()
        Dim supplier = NewLedger("Supplier", "Supplier", "Sundry Creditors")
        Dim bank = NewLedger("Bank", "Bank", "Bank Accounts", "CashOrBank")
        Dim frm = OpenParty(False)
        Assert.Equal("Payment (Suppliers)", frm.VoucherTypeLabel1.Text)
        PostParty(frm, supplier, bank, "450")
        ' Both sides are sorted, so the result does not depend on how the ledger names sort.
        Assert.Equal({bank & ":0:450", supplier & ":450:0"}.OrderBy(Function(x) x), Postings("Payment (Suppliers)", supplier, bank).OrderBy(Function(x) x))
    End Sub

    <Fact>
    Public Sub E3_DiscountAllowedDebitsTheDiscountLedgerOnly()
        Dim customer = NewLedger("Customer", "Customer", "Sundry Debtors")
        Dim cash = NewLedger("Cash", "Cash", "Cash In Hand", "CashOrBank")
        Dim frm = OpenParty(True, Function(w) w.DiscountAllowedToCustomersToolStripMenuItem)
        Assert.Equal("Discount Allowed", frm.ActLBL.Text)
        ' The account offered is the discount ledger alone, no cash or bank.
        Assert.Equal(-1, frm.Accounts.FindStringExact(cash))
        ' Accounts holds exactly one entry, the discount ledger named on ActLBL.
        Assert.Equal(1, frm.Accounts.Items.Count)
        PostParty(frm, customer, "Discount Allowed", "12.5")
        ' Checking NotEqual 0 instead of exactly 1 still passes when earlier runs left rows for
        ' the shared Discount Allowed ledger.
        Dim m = Table("SELECT LedDr FROM LedgerMainTBL WHERE LedVoucherName = 'Receipt (Customers)' AND LedLedgerName = 'Discount Allowed' AND LedDr = 12.5")
        Assert.NotEqual(0, m.Rows.Count)
        ' Postings returns rows for both ledgers; only the customer's row is kept, credited 12.5.
        Assert.Equal({customer & ":0:12.5"}, Postings("Receipt (Customers)", customer, "Discount Allowed").Where(Function(x) x.StartsWith(customer)).ToArray())
    End Sub

    <Fact>
    Public Sub E5_DiscountReceivedCreditsTheDiscountLedgerAndDebitsTheSupplier()
        Dim supplier = NewLedger("Supplier", "Supplier", "Sundry Creditors")
        Dim frm = OpenParty(False, Function(m) m.DiscountReceivedFromSuppliersToolStripMenuItem)
        Assert.Equal("Discount Received", frm.ActLBL.Text)
        Assert.Equal(1, frm.Accounts.Items.Count)
        PostParty(frm, supplier, "Discount Received", "7")
        ' The supplier is debited the 7 that the Discount Received ledger is credited.
        Assert.Equal({supplier & ":7:0"}, Postings("Payment (Suppliers)", supplier, "Discount Received").Where(Function(x) x.StartsWith(supplier)).ToArray())
    End Sub

    <Fact>
    Public Sub G1_TrialBalanceTotalsEachLedgerForThePeriod()
        Dim main = AccountingTests.OpenMain()
        Dim rent = NewLedger("Rent", "Expense", "Indirect Expenses")
        ' The capital ledger's group has an apostrophe in its name.
        Dim drawings = "Owner's Drawings " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The new group sits under Capital with a Cr nature, so the capital ledger below belongs
        ' to a credit group.
        Exec("INSERT INTO AccountGroupHead (GroupName, GrupUnder, GroupAct) VALUES (@p0, 'Capital', 'Cr')", drawings)
        Dim capital = NewLedger("Capital", drawings, "Capital")
        If Forms.TBFrm.Visible Then Forms.TBFrm.Close()
        main.TrialBalanceToolStripMenuItem1.PerformClick()
        Dim frm = Forms.TBFrm
        Pump(0.5)
        ' Start date plus one day lies inside the report period, so all four journal lines count.
        Dim day = frm.StartDate.Value.Date.AddDays(1)
        ' Rent gets 60 + 15 = 75 on the debit side and capital 60 + 15 = 75 on the credit side.
        For Each line In {New Object() {rent, 60D, 0D}, New Object() {capital, 0D, 60D}, New Object() {rent, 15D, 0D}, New Object() {capital, 0D, 15D}}
            Exec("INSERT INTO LedgerMainTBL (LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumber, LedSNo, LedLedgerName, LedDr, LedCr) VALUES ('Journal', 'Journal', @p0, @p1, '1', 1, @p2, @p3, @p4)", Branch, day, line(0), line(1), line(2))
        Next
        ' A line after the period is left out.
        Exec("INSERT INTO LedgerMainTBL (LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumber, LedSNo, LedLedgerName, LedDr, LedCr) VALUES ('Journal', 'Journal', @p0, @p1, '1', 1, @p2, 1000, 0)", Branch, frm.EndDate.Value.Date.AddDays(5), rent)
        frm.ShowBttnn.PerformClick()
        Pump(0.5)
        ' ShowBttnn writes the totals into LedgerHeadTbl; ordering by TotalDebit puts capital (0)
        ' before rent (75).
        Dim t = Table("SELECT LedName, TotalDebit, TotalCredit, LedStatementBalance FROM LedgerHeadTbl WHERE LedName IN (@p0, @p1) ORDER BY TotalDebit", rent, capital)
        Assert.Equal(capital, CStr(t.Rows(0)("LedName")))
        ' The balance is debit minus credit, 0 − 75 = −75 for capital and 75 − 0 = 75 for rent.
        Assert.Equal(75D, CDec(t.Rows(0)("TotalCredit"))) : Assert.Equal(-75D, CDec(t.Rows(0)("LedStatementBalance")))
        Assert.Equal(75D, CDec(t.Rows(1)("TotalDebit"))) : Assert.Equal(75D, CDec(t.Rows(1)("LedStatementBalance")))
        ' Column 2 holds each report line's text: group headings such as INDIRECT EXPENSES appear
        ' in upper case, and the drawings line is trimmed first so its indent does not matter.
        Dim lines = frm.AccTBtblBindingSource.List.Cast(Of DataRowView)().Select(Function(r) r.Row(2).ToString()).ToList()
        Assert.Contains(lines, Function(x) x.StartsWith("INDIRECT EXPENSES  ["))
        Assert.Contains(lines, Function(x) x.Trim().StartsWith(drawings & "  ["))
        Assert.Empty(Errors)
        frm.Close()
        ' Only the group row is removed; the ledgers and journal lines this test wrote stay in the
        ' tables.
        Exec("DELETE FROM AccountGroupHead WHERE GroupName = @p0", drawings)
    End Sub

    ' A customer receipt edit whose lines can't be stored (an amount past the money range) leaves
    ' the saved receipt as it was.
    <Fact>
    Public Sub E2_CustomerReceiptEditThatCannotBeStoredKeepsTheSavedReceipt()
        Dim customer = NewLedger("Customer", "Customer", "Sundry Debtors")
        Dim cash = NewLedger("Cash", "Cash", "Cash In Hand", "CashOrBank")
        PostParty(OpenParty(True), customer, cash, "80")
        Dim vcNo = CStr(Table("SELECT LastINVNo FROM VoucherSettingTBL WHERE VoucherName = 'Receipt (Customers)' AND VoucherBranch = @p0", Branch).Rows(0)(0))
        Dim frm = OpenParty(True)
        frm.VcNoTxt.Text = vcNo
        ' Here the load is started with LoadBtn, and only Alter is waited for.
        frm.LoadBtn.PerformClick()
        Assert.True(Pump(5, Function() frm.Alter.Checked), String.Join("|", Messages))
        Dim grid = frm.LedgerVoucherTBLDataGridView
        ' The loaded voucher has a single line, so row 0 is the customer line of 80.
        grid.CurrentCell = grid.Rows(0).Cells(16)
        grid.BeginEdit(True)
        ' 10^15 is above money's largest value (about 9.22×10^14), so storing the lines has to
        ' fail.
        grid.EditingControl.Text = "1000000000000000"
        grid.EndEdit()
        Pump(0.2)
        frm.SaveBtn2.PerformClick()
        Assert.True(frm.GroupBox2.Visible, String.Join("|", Messages))
        ' The confirmation appears first, then the write throws out of PerformClick; the counts
        ' that follow show that the saved line and both postings are still there.
        Assert.ThrowsAny(Of Exception)(Sub() frm.SaveBtnn.PerformClick())
        Assert.Equal(1, CInt(Table("SELECT COUNT(*) FROM LedgerVoucherTBL WHERE LedSinVoucherName = 'Receipt (Customers)' AND LedSinVoucherNo = @p0", vcNo).Rows(0)(0)))
        Assert.Equal(2, CInt(Table("SELECT COUNT(*) FROM LedgerMainTBL WHERE LedVoucherName = 'Receipt (Customers)' AND LedVoucherNumber = @p0", vcNo).Rows(0)(0)))
        frm.Close()
    End Sub

End Class
