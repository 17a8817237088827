' Forms around the journals: the advanced journal voucher, the journal print window, and
' the print and column-width settings of the vouchers, each driven as a user opens it.
Public Class JournalFormsTests

    ''' <summary>
    ''' Returns the My.Forms default instances, so each form name here is the same instance the
    ''' program's menus open. Once that instance is closed and disposed, the next read gives a new
    ''' one.
    ''' </summary>
    Private Shared Function Forms() As Global.DordaFen.My.MyProject.MyForms
        Return Global.DordaFen.My.MyProject.Forms
    End Function

    ''' <summary>
    ''' FindStringExact returns -1 when no item matches, which clears the selection. The Text
    ''' assignment still puts the name into the box either way.
    ''' </summary>
    Private Shared Sub Pick(combo As ComboBox, text As String)
        combo.SelectedIndex = combo.FindStringExact(text)
        combo.Text = text
    End Sub

    ''' <summary>
    ''' Closing a visible instance first makes the menu click run the form's setup from the start
    ''' instead of reusing a half-used voucher.
    ''' </summary>
    Private Shared Function OpenJournalAdv(main As MdiMainFrm) As JournalAdvFrm
        If Forms.JournalAdvFrm.Visible Then Forms.JournalAdvFrm.Close()
        main.JournalAdvacedToolStripMenuItem.PerformClick()
        ' The form is read only after the click, because the default instance may have been
        ' replaced by a fresh one.
        Dim frm = Forms.JournalAdvFrm
        ' Setup counts as done when the form is visible and its Timer1 has stopped. The failure
        ' text joins the captured messages and errors so a hang can be told apart from an
        ' exception.
        Assert.True(Pump(10, Function() frm.Visible AndAlso Not frm.Timer1.Enabled), "journal setup did not run: " & String.Join("|", Messages) & String.Join("|", Errors.Select(Function(x) x.ToString())))
        Return frm
    End Function

    <Fact>
    Public Sub AdvancedJournalIsSavedAndReadBack()
        ' NewLedger hands back the ledger name. The test then picks it in the combos and matches
        ' it in SQL.
        Dim rent = NewLedger("Rent", "Expense", "Indirect Expenses")
        Dim capital = NewLedger("Capital", "Capital", "Capital Account")
        Dim main = AccountingTests.OpenMain()
        Dim frm = OpenJournalAdv(main)
        ' The result is not asserted. This only gives the load timer time to finish before the
        ' title is read.
        Pump(3, Function() Not frm.loadclictimer.Enabled)
        Assert.Equal("JournalAdv", frm.TittleHead.Text)
        ' The number is read before saving. Saving closes the form, and the saved rows are found
        ' by this number.
        Dim vcNo = frm.VcNoTxt.Text
        ' The two lines add up to 75.25 + 4.75 = 80, which the net box shows with three decimals
        ' as "80.000".
        For Each amount In {"75.25", "4.75"}
            Pick(frm.PayFromCombo, capital)
            Pick(frm.LedgerCombo, rent)
            frm.AmountTxt.Text = amount
            frm.DescriptionTxt.Text = "Rent for April"
            frm.AddBtn.PerformClick()
            Pump(0.5)
        Next
        Assert.Equal(2, frm.LedgerVoucherTBLDataGridView.RowCount)
        Assert.Equal("80.000", frm.BillAmountNet.Text)
        frm.SaveBtn2.PerformClick()
        ' Saving is taken to have finished when the form closes itself.
        Assert.True(Pump(10, Function() Not frm.Visible), String.Join("|", Messages) & String.Join("|", Errors.Select(Function(x) x.ToString())))

        ' The @p0 and @p1 placeholders take the trailing arguments in order. Sorting by LedSinSNo
        ' keeps the lines in entry order.
        Dim v = Table("SELECT LedSinDebitLedger, LedSinAmount, LedSinNarration FROM LedgerVoucherTBL WHERE LedSinVoucherName = 'JournalAdv' AND LedSinVoucherNo = @p0 AND LedSinCreditLedger = @p1 ORDER BY LedSinSNo", vcNo, capital)
        ' The amounts must come back exactly as entered, in entry order.
        Assert.Equal({75.25D, 4.75D}, v.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("LedSinAmount"))))
        Assert.Equal(rent, CStr(v.Rows(1)("LedSinDebitLedger")))
        ' Rows are grouped per ledger and sorted by the debit sum. Capital, which has a smaller
        ' (or NULL) debit, comes first, and Rent with 80 debit comes second.
        Dim m = Table("SELECT LedLedgerName, SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedVoucherName = 'JournalAdv' AND LedVoucherNumber = @p0 AND LedLedgerName IN (@p1, @p2) GROUP BY LedLedgerName ORDER BY 2", vcNo, rent, capital)
        Assert.Equal(2, m.Rows.Count)
        ' Capital is credited with the whole 80, the sum of both lines.
        Assert.Equal(capital, CStr(m.Rows(0)(0))) : Assert.Equal(80D, CDec(m.Rows(0)(2)))
        Assert.Equal(rent, CStr(m.Rows(1)(0))) : Assert.Equal(80D, CDec(m.Rows(1)(1)))

        ' Opened again with the saved number, the voucher loads its line from the database.
        frm = OpenJournalAdv(main)
        ' Typing the saved number and clicking Load switches the form to alter mode, which the
        ' Alter check box shows.
        frm.VcNoTxt.Text = vcNo
        frm.LoadBtn.PerformClick()
        Pump(0.5)
        Assert.True(frm.Alter.Checked)
        Assert.Equal(2, frm.LedgerVoucherTBLBindingSource.Count)
        ' Cell 9 of the second grid row holds its debit ledger.
        Assert.Equal(rent, CStr(frm.LedgerVoucherTBLDataGridView.Rows(1).Cells(9).Value))
        Assert.Equal("80.000", frm.BillAmountNet.Text)
        frm.Close()
    End Sub
    ' Saves a Capital-to-Rent journal on the Journal voucher, opens it again and clicks Print (menu,
    ' then Print); runs the given action in the journal print window once it has set itself up, then
    ' closes that window. Returns the voucher number; the Journal setting's template is kept.
    Private Shared Function PrintSavedJournal(rent As String, capital As String, amount As String, inPrint As Action(Of JournalPrintFrm)) As String
        ' The voucher setting row for this branch must exist before its template is read.
        EnsureCompany()
        ' The template is kept so the Finally block can write it back. Otherwise a choice made in
        ' the print window would carry into later tests.
        Dim template = Table("SELECT DefaultPrintTemplate FROM VoucherSettingTBL WHERE VoucherName = 'Journal' AND VoucherBranch = @p0", Branch).Rows(0)(0)
        Dim main = AccountingTests.OpenMain()
        If Forms.Journalfrm3.Visible Then Forms.Journalfrm3.Close()
        main.JournalToolStripMenuItem.PerformClick()
        Dim frm = Forms.Journalfrm3
        ' Journal setup is done once Timer1 stops.
        Assert.True(Pump(10, Function() Not frm.Timer1.Enabled), String.Join("|", Messages))
        Dim vcNo = frm.VcNoTxt.Text
        Pick(frm.PayFromCombo, capital)
        Pick(frm.LedgerCombo, rent)
        frm.AmountTxt.Text = amount
        frm.DescriptionTxt.Text = "Printed rent"
        frm.AddBtn.PerformClick()
        frm.SaveBtn2.PerformClick()
        Assert.True(Pump(10, Function() Not frm.Visible), String.Join("|", Messages))

        ' The saved voucher closed itself, so the menu opens a new instance, which is read again.
        main.JournalToolStripMenuItem.PerformClick()
        frm = Forms.Journalfrm3
        Assert.True(Pump(10, Function() Not frm.Timer1.Enabled), String.Join("|", Messages))
        frm.VcNoTxt.Text = vcNo
        frm.LoadBtn.PerformClick()
        Pump(0.5)
        Assert.True(frm.Alter.Checked)
        Dim ran = False
        Dim failure As Exception = Nothing
        ' The print window is found from a timer tick, every 100 ms. The check therefore runs
        ' whether or not the Print click returns before that window closes.
        Dim printer As New Timer() With {.Interval = 100}
        AddHandler printer.Tick, Sub()
                                     Dim p = Application.OpenForms.OfType(Of JournalPrintFrm)().FirstOrDefault()
                                     ' The window must be visible and its own setup timer stopped
                                     ' before the action may touch it.
                                     If p Is Nothing OrElse Not p.Visible OrElse p.Timer1.Enabled Then Return
                                     ' The timer is stopped first so the action runs once only,
                                     ' even if it pumps messages itself.
                                     printer.Stop()
                                     Try
                                         inPrint(p)
                                         ran = True
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                     ' Button4 closes the print window, whether the action passed
                                     ' or failed.
                                     p.Button4.PerformClick()
                                 End Sub
        Try
            printer.Start()
            frm.MenuBtn.PerformClick()
            frm.Button9.PerformClick()
            ' The result is not asserted. The voucher is closed in the Finally block if it is
            ' still open.
            Pump(1, Function() Not frm.Visible)
        Finally
            printer.Dispose()
            Exec("UPDATE VoucherSettingTBL SET DefaultPrintTemplate = @p1 WHERE VoucherName = 'Journal' AND VoucherBranch = @p0", Branch, template)
            If Not frm.IsDisposed Then frm.Close()
        End Try
        ' The inner exception keeps the action's own failure.
        If failure IsNot Nothing Then Throw New Exception("in the journal print window", failure)
        ' A false value means no ready print window was ever seen.
        Assert.True(ran, "the journal print did not show: " & String.Join("|", Messages) & String.Join("|", Errors.Select(Function(x) x.ToString())))
        Return vcNo
    End Function

    ' The print button of a saved journal opens the journal print window; with the Standard
    ' template shown, its report holds the saved journal line.
    <Fact>
    Public Sub JournalPrintShowsTheSavedJournal()
        Dim rent = NewLedger("Rent", "Expense", "Indirect Expenses")
        Dim capital = NewLedger("Capital", "Capital", "Capital Account")
        ' These are filled inside the tick and checked after the print window has closed.
        Dim shown = ""
        Dim lines As List(Of IDictionary(Of String, Object)) = Nothing
        Dim vcNo = PrintSavedJournal(rent, capital, "42", Sub(p)
                                                              shown = p.VcNoTxt.Text
                                                              ' Choosing Standard and clicking Button3 builds the
                                                              ' report. Its "Table" data set is then read back as
                                                              ' one dictionary per row.
                                                              p.ComboBox2.Text = "Standard"
                                                              p.Button3.PerformClick()
                                                              lines = ReportsData.Exported(p.ReportViewer1.LocalReport, "Table")
                                                          End Sub)
        Assert.Equal(vcNo, shown)
        ' The saved journal has one line, so the report must hold exactly one row.
        Dim line = Assert.Single(lines)
        Assert.Equal(rent, line("LedSinDebitLedger"))
        Assert.Equal(capital, line("LedSinCreditLedger"))
        Assert.Equal(42D, CDec(line("LedSinAmount")))
    End Sub

    ' In the journal print window, Edit Contents (Admin) opens the print settings; the voucher head
    ' and terms typed there are saved to the journal's voucher setting.
    <Fact>
    Public Sub PrintSettingsSaveTheVoucherHeadAndTerms()
        Dim rent = NewLedger("Rent", "Expense", "Indirect Expenses")
        Dim capital = NewLedger("Capital", "Capital", "Capital Account")
        EnsureCompany()
        ' The old head and terms are kept so the Finally block can restore them.
        Dim before = Table("SELECT VoucherHead, TandC FROM VoucherSettingTBL WHERE VoucherName = 'Journal' AND VoucherBranch = @p0", Branch).Rows(0)
        ' Eight hex digits of a new Guid make the head unique, so a value left by an earlier run
        ' cannot pass the check.
        Dim head = "Journal Voucher " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim shownHead = ""
        Try
            PrintSavedJournal(rent, capital, "10", Sub(p)
                                                       ' The settings window opened from Edit Contents is
                                                       ' found by a second polling timer, for the same
                                                       ' reason as the print window.
                                                       Dim editor As New Timer() With {.Interval = 100}
                                                       AddHandler editor.Tick, Sub()
                                                                                   Dim s = Application.OpenForms.OfType(Of TransactionsPrintSettings)().FirstOrDefault()
                                                                                   If s Is Nothing OrElse Not s.Visible Then Return
                                                                                   editor.Stop()
                                                                                   ' This records what the settings window loaded
                                                                                   ' before anything is typed, to compare it with the
                                                                                   ' stored head.
                                                                                   shownHead = s.VoucherHeadTextBox.Text
                                                                                   Type(s.VoucherHeadTextBox, head)
                                                                                   Type(s.TandCTextBox, "Paid by transfer")
                                                                                   ' View Report is the step after which the test
                                                                                   ' expects the typed head and terms in
                                                                                   ' VoucherSettingTBL.
                                                                                   s.ViewReport.PerformClick()
                                                                               End Sub
                                                       Try
                                                           editor.Start()
                                                           p.EditContentsToolStripMenuItem.PerformClick()
                                                       Finally
                                                           ' Disposing the timer in Finally stops it even when
                                                           ' the click throws.
                                                           editor.Dispose()
                                                       End Try
                                                   End Sub)
            ' Convert.ToString turns a DBNull head into "", where CStr would throw. An empty
            ' stored head therefore matches an empty box.
            Assert.Equal(Convert.ToString(before("VoucherHead")), shownHead)
            Dim after = Table("SELECT VoucherHead, TandC FROM VoucherSettingTBL WHERE VoucherName = 'Journal' AND VoucherBranch = @p0", Branch).Rows(0)
            Assert.Equal(head, CStr(after("VoucherHead")))
            Assert.Equal("Paid by transfer", CStr(after("TandC")))
        Finally
            ' Both columns are written back even when an assertion above failed.
            Exec("UPDATE VoucherSettingTBL SET VoucherHead = @p1, TandC = @p2 WHERE VoucherName = 'Journal' AND VoucherBranch = @p0", Branch, before("VoucherHead"), before("TandC"))
        End Try
    End Sub

    ' From the Sales voucher's menu, Enable/Disable Columns opens the column width settings; a column
    ' ticked there is saved with its width to the Sales setting and shown again ticked on reopening.
    <Fact>
    Public Sub ColumnWidthSettingsSaveAWidthAndShowItAgain()
        EnsureCompany()
        ' The old barcode width is kept for the Finally block.
        Dim before = VTable("SELECT WBarCode FROM VoucherSettingTBL WHERE VoucherName = 'Sales' AND VoucherBranch = @p0", Branch).Rows(0)(0)
        ' Starting from '0' means ticking the barcode box has to supply a width, which the
        ' assertion after the tick checks is not "0".
        VExec("UPDATE VoucherSettingTBL SET WBarCode = '0' WHERE VoucherName = 'Sales' AND VoucherBranch = @p0", Branch)
        Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Try
            frm.EnableDisableColumnsToolStripMenuItem.PerformClick()
            ' The default instance is read only after the menu click has opened it.
            Dim settings = Forms.TransactionsColumnWidthSettings
            Assert.True(Pump(5, Function() settings.Visible), String.Join("|", Messages))
            settings.BarcodeChk.Checked = True
            Dim width = settings.WBarCodeTextBox.Text
            Assert.NotEqual("0", width)
            settings.ColumnWidthSave.PerformClick()
            ' Save reports "Saved" through the captured messages. The stored width must then equal
            ' the box.
            Assert.True(Pump(2, Function() Messages.Contains("Saved")), String.Join("|", Messages) & String.Join("|", Errors.Select(Function(x) x.ToString())))
            Assert.Equal(width, CStr(VTable("SELECT WBarCode FROM VoucherSettingTBL WHERE VoucherName = 'Sales' AND VoucherBranch = @p0", Branch).Rows(0)(0)))
            settings.Close()
            Pump(0.3)

            ' After Close, the menu opens a new settings instance, which must load the saved width
            ' and tick from the database.
            frm.EnableDisableColumnsToolStripMenuItem.PerformClick()
            settings = Forms.TransactionsColumnWidthSettings
            Assert.True(Pump(5, Function() settings.Visible), String.Join("|", Messages))
            Assert.Equal(width, settings.WBarCodeTextBox.Text)
            Assert.True(settings.BarcodeChk.Checked)
            ' A new width typed into the ticked box digit by digit ("1", "12", "120") shows the column.
            For Each typed In {"1", "12", "120"}
                settings.WBarCodeTextBox.Text = typed
            Next
            ' The last width, 120, must reach the voucher grid's column at index 18.
            Assert.Equal(120, frm.TransactionsTBLDataGridView.Columns(18).Width)
            ' A width pasted into the unticked box ticks it and stays as typed.
            settings.BarcodeChk.Checked = False
            settings.WBarCodeTextBox.Text = "80"
            Assert.Equal("80", settings.WBarCodeTextBox.Text)
            Assert.True(settings.BarcodeChk.Checked)
            ' A width typed key by key into the unticked wholesale box stays as typed.
            settings.chkwholesale.Checked = False
            ' After SelectAll, the first SelectedText replaces the whole text with "1". Each later
            ' key is inserted at the caret, giving "15" and then "150".
            settings.WSearchWholeSaleTextBox.SelectAll()
            For Each key In {"1", "5", "0"}
                settings.WSearchWholeSaleTextBox.SelectedText = key
            Next
            Assert.Equal("150", settings.WSearchWholeSaleTextBox.Text)
            ' The width must also reach the item grid's column at index 13.
            Assert.Equal(150, frm.ItemHeadTblDataGridView.Columns(13).Width)
            settings.custom2chk.Checked = False
            ' The same key-by-key entry gives "1", "12", "120" in the second custom box. Here only
            ' the text is checked.
            settings.WCustomize2TextBox.SelectAll()
            For Each key In {"1", "2", "0"}
                settings.WCustomize2TextBox.SelectedText = key
            Next
            Assert.Equal("120", settings.WCustomize2TextBox.Text)
            settings.Close()
        Finally
            ' The stored barcode width is put back even when a step above failed.
            VExec("UPDATE VoucherSettingTBL SET WBarCode = @p1 WHERE VoucherName = 'Sales' AND VoucherBranch = @p0", Branch, before)
            ' A settings window left open by a failed step is closed before the voucher.
            If Forms.TransactionsColumnWidthSettings.Visible Then Forms.TransactionsColumnWidthSettings.Close()
            frm.Close()
            Pump(0.5)
        End Try
    End Sub
End Class
