' Area G (financial statements and period control).
Public Class StatementsTests

    ' G6: a ledger whose statement is locked up to a date refuses voucher lines on or before it.
    <Fact>
    Public Sub G6_LockedStatementRefusesJournalLinesUpToTheLockDate()
        Dim locked = NewLedger("Locked", "Expense", "Indirect Expenses")
        ' The lock date is set a year ahead, so a voucher dated today falls on or before it and
        ' must be refused.
        Exec("UPDATE LedgerHeadTbl SET LedStatementLockStatus = 'Locked', LedStatementLockDate = @p1 WHERE LedName = @p0", locked, Date.Today.AddYears(1))
        Dim capital = NewLedger("Capital", "Capital", "Capital Account")
        Dim main = AccountingTests.OpenMain()
        ' A journal window left open by an earlier test is closed, so that the menu click below
        ' shows a fresh one.
        If Global.DordaFen.My.MyProject.Forms.Journalfrm3.Visible Then Global.DordaFen.My.MyProject.Forms.Journalfrm3.Close()
        main.JournalToolStripMenuItem.PerformClick()
        ' The form is fetched only after the click, which may have made a new instance.
        Dim frm = Global.DordaFen.My.MyProject.Forms.Journalfrm3
        ' Waits up to ten seconds for Timer1 to stop; if it never does, the caught message-box
        ' texts are shown.
        Assert.True(Pump(10, Function() Not frm.Timer1.Enabled), String.Join("|", Messages))
        frm.PayFromCombo.SelectedIndex = frm.PayFromCombo.FindStringExact(locked)
        frm.LedgerCombo.SelectedIndex = frm.LedgerCombo.FindStringExact(capital)
        frm.AmountTxt.Text = "10" : frm.DescriptionTxt.Text = "Late entry"
        frm.AddBtn.PerformClick()
        ' The refusal arrives as a message box, whose text Ui's catcher keeps; the empty grid
        ' shows the line was not added.
        Assert.Contains("Cant add on this date, Statement locked on this account.", Messages)
        Assert.Equal(0, frm.LedgerVoucherTBLDataGridView.RowCount)
        frm.Close()
    End Sub

End Class
