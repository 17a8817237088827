' Area E (accounting vouchers): receipts, payments, journals, contra, opening balances, bill-wise
' settlement, cheque register, budgets and the journal search, driven from the main menu.
Public Class AccountingTests

    ''' <summary>
    ''' Called without parentheses as Forms.X, this returns the program's own default form
    ''' instances, so the tests see the same form that a menu click created.
    ''' </summary>
    Private Shared Function Forms() As Global.DordaFen.My.MyProject.MyForms
        Return Global.DordaFen.My.MyProject.Forms
    End Function

    ''' <summary>
    ''' FindStringExact returns -1 for a name that is not in the list, which clears the selection.
    ''' Text is set as well, so the combo shows the name either way.
    ''' </summary>
    Private Shared Sub Pick(combo As ComboBox, text As String)
        combo.SelectedIndex = combo.FindStringExact(text)
        combo.Text = text
    End Sub

    ' The main window as after login, in front of the Sales voucher its classic home opens.
    Friend Shared Function OpenMain() As MdiMainFrm
        Dim main = MainWindow.Open()
        ' The classic home opens the Sales voucher and hides the main window (MenueFrm_Load).
        If Forms.MainTransaction2.Visible Then Forms.MainTransaction2.Close()
        ' The classic home hid the main window, so it is shown again before its menu items are
        ' clicked.
        main.Show()
        Pump(0.3)
        Return main
    End Function

    ' Opens Journalfrm3 from the given menu item and waits for its one-time setup (number, rights)
    ' and for the voucher load that setting the number defers to loadclicktimer.
    Private Shared Function OpenJournal(item As ToolStripMenuItem) As Journalfrm3
        Dim main = OpenMain()
        ' Closing disposes the default instance. The menu click then gets a fresh Journalfrm3
        ' whose one-time setup runs again, instead of reusing a form left open by an earlier test.
        If Forms.Journalfrm3.Visible Then Forms.Journalfrm3.Close()
        ' Nothing means the plain Journal item. Callers pass the Contra or Opening item to open
        ' the same form in that mode.
        item = If(item, main.JournalToolStripMenuItem)
        item.PerformClick()
        Dim frm = Forms.Journalfrm3
        ' Setup counts as finished once both timers have stopped. On timeout, the collected
        ' messages are joined with "|" so the failure shows which dialogs appeared.
        Assert.True(Pump(10, Function() Not frm.Timer1.Enabled AndAlso Not frm.loadclicktimer.Enabled), "journal setup did not run: " & String.Join("|", Messages))
        Return frm
    End Function

    <Fact>
    Public Sub E6_JournalPostsBothSidesToTheLedgers()
        Dim rent = NewLedger("Rent", "Expense", "Indirect Expenses")
        Dim capital = NewLedger("Capital", "Capital", "Capital Account")
        Dim frm = OpenJournal(Nothing)
        ' The number is read before saving, because the posted rows are found by it afterwards.
        Dim vcNo = frm.VcNoTxt.Text
        ' Three lines give 125.5 + 20 + 4.5 = 150, which the net box shows with three decimals as
        ' "150.000".
        For Each amount In {"125.5", "20", "4.5"}
            Pick(frm.PayFromCombo, capital)
            Pick(frm.LedgerCombo, rent)
            frm.AmountTxt.Text = amount
            frm.DescriptionTxt.Text = "Rent for March"
            frm.AddBtn.PerformClick()
            Pump(0.5)
        Next
        Assert.Equal(3, frm.LedgerVoucherTBLDataGridView.RowCount)
        Assert.Equal("150.000", frm.BillAmountNet.Text)
        frm.SaveBtn2.PerformClick()
        Pump(1)

        ' Each added line is stored as its own row with Capital as the credit ledger. LedSinSNo
        ' keeps entry order, so row 2 is the 4.5 line.
        Dim v = Table("SELECT LedSinDebitLedger, LedSinAmount FROM LedgerVoucherTBL WHERE LedSinVoucherName = 'Journal' AND LedSinVoucherNo = @p0 AND LedSinCreditLedger = @p1 ORDER BY LedSinSNo", vcNo, capital)
        Assert.Equal({125.5D, 20D, 4.5D}, v.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("LedSinAmount"))))
        Assert.Equal(rent, CStr(v.Rows(2)("LedSinDebitLedger")))
        ' ORDER BY 2 sorts on the debit sum, so Capital, which has no debit, comes before Rent
        ' with 150. Each side then carries the full 150.
        Dim m = Table("SELECT LedLedgerName, SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName IN (@p0, @p1) GROUP BY LedLedgerName ORDER BY 2", rent, capital)
        Assert.Equal(2, m.Rows.Count)
        Assert.Equal(capital, CStr(m.Rows(0)(0))) : Assert.Equal(150D, CDec(m.Rows(0)(2)))
        Assert.Equal(rent, CStr(m.Rows(1)(0))) : Assert.Equal(150D, CDec(m.Rows(1)(1)))
        If Not frm.IsDisposed Then frm.Close()
    End Sub

    <Fact>
    Public Sub E7_ContraMovesCashToBankAndOffersOnlyCashOrBankLedgers()
        Dim cash = NewLedger("Till", "Cash", "Cash In Hand", "CashOrBank")
        Dim bank = NewLedger("Bank", "Bank", "Bank Accounts", "CashOrBank")
        Dim rent = NewLedger("Rent", "Expense", "Indirect Expenses")
        Dim frm = OpenJournal(OpenMain().ContraToolStripMenuItem)
        Assert.Equal("Contra", frm.TittleHead.Text)
        Assert.Equal("ContraCash", frm.TransaMade.Text)
        ' Both sides list cash or bank ledgers only.
        Assert.Equal(-1, frm.PayFromCombo.FindStringExact(rent))
        Assert.Equal(-1, frm.LedgerCombo.FindStringExact(rent))
        Dim vcNo = frm.VcNoTxt.Text
        Pick(frm.PayFromCombo, cash)
        Pick(frm.LedgerCombo, bank)
        frm.AmountTxt.Text = "400"
        frm.DescriptionTxt.Text = "Deposit"
        frm.AddBtn.PerformClick()
        frm.SaveBtn2.PerformClick()
        Pump(1)
        ' Sorting on LedDr puts the credited cash ledger first and the bank debited with 400
        ' second.
        Dim m = Table("SELECT LedLedgerName, LedDr, LedCr, LedVoucherType FROM LedgerMainTBL WHERE LedVoucherName = 'Contra' AND LedVoucherNumber = @p0 AND LedLedgerName IN (@p1, @p2) ORDER BY LedDr", vcNo, cash, bank)
        Assert.Equal(2, m.Rows.Count)
        Assert.Equal(cash, CStr(m.Rows(0)("LedLedgerName"))) : Assert.Equal(400D, CDec(m.Rows(0)("LedCr")))
        Assert.Equal(bank, CStr(m.Rows(1)("LedLedgerName"))) : Assert.Equal(400D, CDec(m.Rows(1)("LedDr")))
        ' The stored voucher type is "Contra", even though the form's TransaMade box shows
        ' "ContraCash".
        Assert.Equal("Contra", CStr(m.Rows(0)("LedVoucherType")))
        If Not frm.IsDisposed Then frm.Close()
    End Sub

    <Fact>
    Public Sub JournalRefusesSameLedgerOnBothSidesAndEmptySave()
        Dim capital = NewLedger("Capital", "Capital", "Capital Account")
        Dim frm = OpenJournal(Nothing)
        Pick(frm.PayFromCombo, capital)
        Pick(frm.LedgerCombo, capital)
        frm.AmountTxt.Text = "10"
        frm.AddBtn.PerformClick()
        ' The refused line is not added to the grid, so the following save has no entries and is
        ' refused as well.
        Assert.Contains("Error , Please verify entry", Messages)
        Assert.Equal(0, frm.LedgerVoucherTBLDataGridView.RowCount)
        frm.SaveBtn2.PerformClick()
        Pump(0.3)
        Assert.Contains("Cant Save without entries.", Messages)
        frm.Close()
    End Sub

    <Fact>
    Public Sub E9_OpeningVoucherNeedsTheOpeningLedgerAndTakesOneLine()
        ' This is a literal name rather than one made by NewLedger, so a ledger called "Opening"
        ' must already exist in the company.
        Dim opening = "Opening"
        Dim furniture = NewLedger("Furniture", "Fixed Assets", "Fixed Assets")
        Dim other = NewLedger("Capital", "Capital", "Capital Account")
        Dim frm = OpenJournal(OpenMain().OpeningBalanceToolStripMenuItem1)
        Assert.True(frm.Visible, String.Join("|", Messages))
        Assert.Equal("Opening", frm.TittleHead.Text)
        Pick(frm.PayFromCombo, other)
        Pick(frm.LedgerCombo, furniture)
        frm.AmountTxt.Text = "900" : frm.DescriptionTxt.Text = "Desks"
        frm.AddBtn.PerformClick()
        Assert.Contains("Debit Side Or Credit Side Must Be Opening Ledger", Messages)
        ' The number is read after the refused add and before the accepted one. The opening
        ' voucher is saved under this number.
        Dim vcNo = frm.VcNoTxt.Text
        ' Only the credit side changes. LedgerCombo still holds the furniture ledger from the
        ' refused attempt.
        Pick(frm.PayFromCombo, opening)
        frm.AmountTxt.Text = "900" : frm.DescriptionTxt.Text = "Desks"
        frm.AddBtn.PerformClick()
        Assert.Equal(1, frm.LedgerVoucherTBLDataGridView.RowCount)
        ' A second line is refused, so the grid stays at one row and only the 900 is posted.
        frm.AmountTxt.Text = "5" : frm.DescriptionTxt.Text = "More"
        frm.AddBtn.PerformClick()
        Assert.Contains("Opening voucher allowed one entry.", Messages)
        frm.SaveBtn2.PerformClick()
        Pump(1)
        Dim m = Table("SELECT LedDr FROM LedgerMainTBL WHERE LedVoucherName = 'Opening' AND LedVoucherNumber = @p0 AND LedLedgerName = @p1", vcNo, furniture)
        Assert.Equal(1, m.Rows.Count)
        Assert.Equal(900D, CDec(m.Rows(0)("LedDr")))
        If Not frm.IsDisposed Then frm.Close()
    End Sub

    ' An edit whose lines can't be stored (a cheque number longer than the lines' column) leaves
    ' the saved journal as it was.
    <Fact>
    Public Sub JournalEditThatCannotBeStoredKeepsTheSavedJournal()
        Dim rent = NewLedger("Rent", "Expense", "Indirect Expenses")
        Dim capital = NewLedger("Capital", "Capital", "Capital Account")
        Dim frm = OpenJournal(Nothing)
        Dim vcNo = frm.VcNoTxt.Text
        Pick(frm.PayFromCombo, capital)
        Pick(frm.LedgerCombo, rent)
        frm.AmountTxt.Text = "60" : frm.DescriptionTxt.Text = "Rent for May"
        frm.AddBtn.PerformClick()
        frm.SaveBtn2.PerformClick()
        ' A successful save closes the form. The test waits for that before reopening the journal.
        Assert.True(Pump(10, Function() Not frm.Visible), String.Join("|", Messages))
        frm = OpenJournal(Nothing)
        ' Typing an existing number loads the saved journal for editing. The wait ends once Alter
        ' is checked and loadclicktimer has stopped.
        frm.VcNoTxt.Text = vcNo
        Assert.True(Pump(5, Function() frm.Alter.Checked AndAlso Not frm.loadclicktimer.Enabled), String.Join("|", Messages))
        frm.ChqNoTxt.Text = "Cheque 004512 of the First National Bank, Main Street branch"
        Assert.ThrowsAny(Of Exception)(Sub() frm.SaveBtn2.PerformClick())
        ' After the failed save, the journal still has one voucher line and two ledger rows (its
        ' debit and its credit), just as it was before the edit.
        Assert.Equal(1, CInt(Table("SELECT COUNT(*) FROM LedgerVoucherTBL WHERE LedSinVoucherName = 'Journal' AND LedSinVoucherNo = @p0", vcNo).Rows(0)(0)))
        Assert.Equal(2, CInt(Table("SELECT COUNT(*) FROM LedgerMainTBL WHERE LedVoucherName = 'Journal' AND LedVoucherNumber = @p0", vcNo).Rows(0)(0)))
        frm.Close()
    End Sub

End Class
