' Shift close, the day summary PDF, past Z reports, area renames, statements, the balance sheet and
' voucher rules, each run from the main window's menu.
Public Class MenuJobsTests

    Private Shared ReadOnly Property Forms As Global.DordaFen.My.MyProject.MyForms
        Get
            Return Global.DordaFen.My.MyProject.Forms
        End Get
    End Property

    Private Shared Function Rows(source As BindingSource) As List(Of DataRowView)
        Return source.List.Cast(Of DataRowView)().ToList()
    End Function

    ' A shift of the user, open, with its Cash tender opened at 100 and a cash sale of 115 in it;
    ' the user's other open shifts are closed first. Returns the shift id.
    Private Shared Function OpenShiftWithSale(party As String) As Integer
        VExec("UPDATE Shifts SET Status = 'Closed', ClosingDate = OpeningDate WHERE UserName = @p0 AND Status = 'Open'", User)
        VExec("INSERT INTO Shifts (UserName, OpeningDate, Status) VALUES (@p0, @p1, 'Open')", User, Date.Now)
        Dim shift = CInt(VTable("SELECT MAX(ShiftID) FROM Shifts WHERE UserName = @p0", User).Rows(0)(0))
        VExec("INSERT INTO ShiftTenderTbl (TShiftID, TShiftUser, TMopAccounts, TOpening, TCounted) VALUES (@p0, @p1, 'Cash', 100, 0)", shift, User)
        Dim no = ReportsData.AddBill("POS", "Sales", party, ReportsData.Unique("Item"), Date.Today, 1D, 115D, 0D, 50D)
        VExec("UPDATE TransactionSingleTBL SET MSShift = @p0 WHERE MSVoucherName = 'POS' AND MSInvNo = @p1", CStr(shift), no)
        Return shift
    End Function

    ' I3: Day Summary's Close opens the shift's closing count; the counted cash closes the shift,
    ' and the report then shows the tender's cash in hand and its variation.
    <Fact>
    Public Sub I3_ShiftIsClosedFromDaySummaryWithCountAndVariation()
        Dim main = ReportsData.OpenMain()
        Dim shift = OpenShiftWithSale(NewParty("Customer"))
        main.DaySummaryPOSToolStripMenuItem.PerformClick()
        Dim frm = Forms.DaySummary
        Pump(1)
        frm.RadioButton2.Checked = True
        Assert.Equal(CStr(shift), frm.ShiftIDLabel1.Text)
        Assert.Equal("Close Shift", frm.CloseAndShowBtn.Text)
        frm.CloseAndShowBtn.PerformClick()
        Pump(1)
        Dim count = Forms.ShiftFrm
        Assert.Equal("Closing Balance", count.Label1.Text)
        count.ShiftTenderTblDataGridView.CurrentCell = count.ShiftTenderTblDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = "Cash").Cells(4)
        For Each k In {"2", "0", "0"}
            count.NumberPadPanel.Controls.OfType(Of Button)().First(Function(b) b.Text = k).PerformClick()
        Next
        count.ContinueBtn.PerformClick()
        Pump(1)
        Assert.Equal("Closed", CStr(VTable("SELECT Status FROM Shifts WHERE ShiftID = @p0", shift).Rows(0)(0)))
        frm.CloseAndShowBtn.PerformClick()
        Pump(1)
        Dim tender = VTable("SELECT TCounted, TCashinHand, TVariation FROM ShiftTenderTbl WHERE TShiftID = @p0", shift).Rows(0)
        Assert.Equal(200D, CDec(tender(0)))
        Assert.Equal(215D, CDec(tender(1)))
        Assert.Equal(-15D, CDec(tender(2)))
        Assert.Empty(Errors)
        frm.Close()
    End Sub

    ' K2: the Day Summary shared as PDF holds the day's figures.
    <Fact>
    Public Sub K2_SharedDaySummaryPdfHoldsTheDaysFigures()
        Dim main = ReportsData.OpenMain()
        Dim item = ReportsData.Unique("Item")
        ReportsData.AddBill("POS", "Sales", NewParty("Customer"), item, Date.Today, 3D, 41D, 0D, 20D)
        main.DaySummaryPOSToolStripMenuItem.PerformClick()
        Dim frm = Forms.DaySummary
        Pump(1)
        frm.RadioButton1.Checked = True
        frm.StartDate.Value = Date.Today
        frm.EndDate.Value = Date.Today
        frm.AllCheck.Checked = False
        frm.BranchCombo.Text = Branch
        frm.UserallChk.Checked = True
        frm.Button4.PerformClick()
        Pump(5, Function() Rows(frm.DaySummaryItemBindingSource).Any(Function(r) CStr(r("DyItmName")) = item))
        frm.pvtemplatescmb.Text = "Standard"
        frm.PrintBtn.PerformClick()
        Pump(1)
        Dim pdf = IO.Path.Combine(Application.StartupPath, "Documents", "Rebate Analysis", "Day Summary  " & Date.Today.ToString("dd-MM-yyyy") & " To " & Date.Today.ToString("dd-MM-yyyy") & ".pdf")
        If IO.File.Exists(pdf) Then IO.File.Delete(pdf)
        frm.WhatsAppSend.PerformClick()
        Pump(1)
        Dim text = IO.File.ReadAllText(pdf)
        Assert.Contains("(" & item & ")", text)
        Assert.Contains("123", text)
        frm.Close()
    End Sub

    ' G6: a payment from a bank account whose statement is locked is refused.
    <Fact>
    Public Sub G6_PaymentOnALockedBankAccountIsRefused()
        Dim rent = NewLedger("Rent", "Expense", "Indirect Expenses")
        Dim bank = NewLedger("Bank", "Bank", "Bank Accounts", "CashOrBank")
        AccountsData.Exec("UPDATE LedgerHeadTbl SET LedStatementLockStatus = 'Locked', LedStatementLockDate = @p1 WHERE LedName = @p0", bank, Date.Today.AddDays(5))
        Dim main = AccountingTests.OpenMain()
        If Forms.RecPayFrm.Visible Then Forms.RecPayFrm.Close()
        main.PaymentToolStripMenuItem1.PerformClick()
        Dim frm = Forms.RecPayFrm
        Assert.True(Pump(10, Function() frm.Visible AndAlso Not frm.Timer1.Enabled))
        frm.Accounts.SelectedIndex = frm.Accounts.FindStringExact(bank)
        frm.SearchText2.Text = rent
        Pump(0.2)
        frm.AddBtn.PerformClick()
        Dim grid = frm.LedgerVoucherTBLDataGridView
        grid.CurrentCell = grid.CurrentRow.Cells(16)
        grid.BeginEdit(True)
        grid.EditingControl.Text = "55"
        grid.EndEdit()
        Pump(0.2)
        frm.SaveBtn2.PerformClick()
        frm.SaveBtnn.PerformClick()
        Pump(1)
        Assert.Contains("Cant save on this date, Statement locked on this account.", Messages)
        Assert.Equal(0, AccountsData.Table("SELECT * FROM LedgerMainTBL WHERE LedLedgerName IN (@p0, @p1)", rent, bank).Rows.Count)
        If Not frm.IsDisposed Then frm.Close()
        ' The lock is taken off again: a reopened voucher of a later class checks the first cash or bank
        ' ledger of its list, which may be this one.
        AccountsData.Exec("UPDATE LedgerHeadTbl SET LedStatementLockStatus = NULL WHERE LedName = @p0", bank)
    End Sub

    ' I2: Reports > Tenders & Z-Report: choosing a past Z-report builds its summary, whose cash
    ' row holds the shift's cash sale.
    <Fact>
    Public Sub I2_PastZReportOpens()
        Dim main = ReportsData.OpenMain()
        Dim shift = ReportsData.Unique("Shift")
        Dim no = ReportsData.AddBill("POS", "Sales", NewParty("Customer"), ReportsData.Unique("Item"), Date.Today, 1D, 77D, 0D, 30D)
        ' The POS voucher names the default bank and credit accounts on a cash bill.
        VExec("UPDATE TransactionSingleTBL SET MSShift = @p0, MSMOPBankAccount = '<Default>', MSMOPCreditAccount = '<Default>' WHERE MSVoucherName = 'POS' AND MSInvNo = @p1", shift, no)
        VExec("INSERT INTO ZPOSReport (Zdate, ZUser, ZShift, ZBranch, ZOpeningCash, ZClosingCash) VALUES (@p0, @p1, @p2, @p3, 100, 177)", Date.Today, User, shift, Branch)
        main.TendersZReportToolStripMenuItem.PerformClick()
        Dim frm = Forms.ZReportFrm
        Pump(1)
        frm.FromDT.Value = Date.Today
        frm.ToDT.Value = Date.Today
        ' A search of another branch first: all branches and users then lists the shift again.
        frm.CheckBox1.Checked = True
        frm.BranchCombo.Text = "Other Branch"
        frm.SearchBtn.PerformClick()
        frm.AllCheck.Checked = True
        frm.CheckBox1.Checked = True
        frm.SearchBtn.PerformClick()
        Pump(0.5)
        Dim grid = frm.ZPOSReportDataGridView
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = shift).Cells(1)
        Pump(1)
        Assert.Empty(Errors)
        Assert.Equal(1, frm.TransactionSingleTBLBindingSource.Count)
        Dim cash = frm.MOPSummaryDataGridView.Rows.Cast(Of DataGridViewRow)().Single()
        Assert.Equal("Cash", CStr(cash.Cells(0).Value))
        Assert.Equal(77D, CDec(cash.Cells(1).Value))
        Assert.Equal("RptBranch = '" & Branch & "'", frm.ReportTittleBindingSource.Filter)
        frm.Close()
    End Sub

    ' I2: a past Z-report of a branch whose name holds an apostrophe builds its summary for that
    ' branch.
    <Fact>
    Public Sub I2_PastZReportOfBranchWithApostropheOpens()
        Dim main = ReportsData.OpenMain()
        Dim shift = ReportsData.Unique("Shift"), branchName = ReportsData.Unique("St John's")
        VExec("INSERT INTO ZPOSReport (Zdate, ZUser, ZShift, ZBranch, ZOpeningCash, ZClosingCash) VALUES (@p0, @p1, @p2, @p3, 100, 100)", Date.Today, User, shift, branchName)
        main.TendersZReportToolStripMenuItem.PerformClick()
        Dim frm = Forms.ZReportFrm
        Try
            Pump(1)
            frm.FromDT.Value = Date.Today
            frm.ToDT.Value = Date.Today
            frm.AllCheck.Checked = True
            frm.CheckBox1.Checked = True
            frm.SearchBtn.PerformClick()
            Pump(0.5)
            Dim grid = frm.ZPOSReportDataGridView
            grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = shift).Cells(1)
            Pump(1)
            Assert.Empty(Errors)
            Assert.Equal("RptBranch = '" & branchName.Replace("'", "''") & "'", frm.ReportTittleBindingSource.Filter)
        Finally
            frm.Close()
        End Try
    End Sub

    ' B18: renaming an area and changing its driver in one edit keeps both.
    <Fact>
    Public Sub B18_RenameWithDriverChangeKeepsBoth()
        Dim area = ReportsData.Unique("Area")
        Dim driver1 = NewLedger("Driver", "Employee", "Employees"), driver2 = NewLedger("Driver", "Employee", "Employees")
        VExec("INSERT INTO AreaPartyTBL (PartyAreaName, PartyAreaDelDriver) VALUES (@p0, @p1)", area, driver1)
        Dim main = ReportsData.OpenMain()
        main.AreaOfPartyToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Forms.AreaList
        list.TextBox1.Text = area
        Pump(0.5)
        list.AreaPartyTBLDataGridView.CurrentCell = list.AreaPartyTBLDataGridView.Rows(0).Cells(0)
        list.EditBtn.PerformClick()
        Pump(1)
        Forms.EditArea.TextBox1.Text = area & "X"
        Forms.EditArea.ComboBox1.SelectedIndex = Forms.EditArea.ComboBox1.FindStringExact(driver2)
        Forms.EditArea.SaveAndNew.PerformClick()
        Pump(1)
        Dim row = VTable("SELECT PartyAreaDelDriver FROM AreaPartyTBL WHERE PartyAreaName = @p0", area & "X")
        Assert.Equal(1, row.Rows.Count)
        Assert.Equal(driver2, CStr(row.Rows(0)(0)))
        list.Close()
    End Sub

    ' A chart of accounts node under parent (0 for a title), made once; returns its serial.
    Private Shared Function ChartNode(name As String, parent As Decimal) As Decimal
        VExec("IF NOT EXISTS (SELECT 1 FROM ChartOfAccounts WHERE COAAccount = @p0 AND COAParantSerial = @p1) INSERT INTO ChartOfAccounts (COASerial, COAType, COAParantSerial, COAAccount, COAAct) SELECT ISNULL(MAX(COASerial), 0) + 1, 'SUB GROUP', @p1, @p0, 'Cr' FROM ChartOfAccounts", name, parent)
        Return CDec(VTable("SELECT COASerial FROM ChartOfAccounts WHERE COAAccount = @p0 AND COAParantSerial = @p1", name, parent).Rows(0)(0))
    End Function

    ' A ledger placed in the chart at the given path, with one posting today.
    Private Shared Function ChartLedger(path As String(), dr As Decimal, cr As Decimal) As String
        Dim name = NewLedger("Ledger", "General", path(0))
        AccountsData.Exec("UPDATE LedgerHeadTbl SET LED_TITTLE = @p1, LED_MAINGROUP = @p2, LED_GROUP = @p3, LED_SUBGROUP = '' WHERE LedName = @p0", name, path(0), path(1), path(2))
        ReportsData.AddLedgerLine("Journal", "Journal", 1, Date.Today, name, dr, cr)
        Return name
    End Function

    Private Shared Function Shows(source As BindingSource, text As String) As Boolean
        Return Rows(source).Any(Function(r) String.Join("|", r.Row.ItemArray).Contains(text))
    End Function

    ' The statement's template combo offers Standard, in view on the form; its preview shows that
    ' template of the statement's folder.
    Private Shared Sub PreviewStandard(templates As ComboBox, preview As Button, viewer As Microsoft.Reporting.WinForms.ReportViewer, folder As String)
        Assert.True(templates.FindForm().ClientRectangle.Contains(templates.Bounds))
        templates.SelectedIndex = templates.FindStringExact("Standard")
        Messages.Clear()
        preview.PerformClick()
        Pump(0.5)
        Assert.Empty(Messages)
        Assert.Equal(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(FinanceReportFrm).Assembly.Location), "Templates", "Reports", folder, "Standard.rdlc"), viewer.LocalReport.ReportPath)
        Assert.NotEmpty(viewer.LocalReport.Render("PDF"))
    End Sub

    ' G4: Accounts > Trial Balance New, the branch picked from its list: the trial balance, balance
    ' sheet and P&L list the chart's groups with their ledgers' totals, and each previews with its
    ' Standard template.
    <Fact>
    Public Sub G4_NewStatementsShowTheLedgersTotals()
        ' The P&L group's name carries an apostrophe, as a user's group name may.
        Dim bank = ReportsData.Unique("Bank"), sales = ReportsData.Unique("Owner's Sales")
        ChartNode(bank, ChartNode("ASSETS", 0))
        ChartNode(sales, ChartNode("Operating Revenue", ChartNode("INCOME / REVENUE", 0)))
        Dim asset = ChartLedger({"ASSETS", bank, ""}, 300D, 0D)
        ChartLedger({"INCOME / REVENUE", "Operating Revenue", sales}, 0D, 300D)
        Dim main = AccountingTests.OpenMain()
        main.TrialBalanceNewBetaReleaseToolStripMenuItem.PerformClick()
        Dim frm = Forms.FinanceReportFrm
        Pump(1)
        frm.StartDate.Value = Date.Today
        frm.EndDate.Value = Date.Today
        frm.BranchCombo.SelectedIndex = frm.BranchCombo.FindStringExact(Branch)
        frm.TbRadio.Checked = True
        Assert.True(Pump(60, Function() Shows(frm.AccTBtblBindingSource, bank & "  [300")), String.Join("|", Errors))
        Assert.True(Shows(frm.AccTBtblBindingSource, asset))
        PreviewStandard(frm.pvtemplatescmb, frm.pvtemplatepreviewbtn, frm.ReportViewer1, "TrialBalance")
        frm.BSRadio.Checked = True
        Assert.True(Pump(60, Function() Shows(frm.BalanceSheetVerticalTBLBindingSource, bank & "  [300")), String.Join("|", Errors))
        PreviewStandard(frm.BSTemplateCombo, frm.BSPreviewBtn, frm.ReportViewer3, "Balance Sheet")
        frm.PLRadio.Checked = True
        Assert.True(Pump(60, Function() Shows(frm.PandLVerticalTBLBindingSource, sales & "  [-300")), String.Join("|", Errors))
        PreviewStandard(frm.PanLTemplateCombo, frm.PandLPreviewBtn, frm.ReportViewer2, "ProfitAndLossStatement")
        frm.Close()
    End Sub

    ' Under a culture with a decimal comma, the balance sheet's asset totals keep their fraction:
    ' the Total Dr line shows the same sum as the assets' Dr box.
    <Fact>
    Public Sub BalanceSheetAssetTotalsKeepTheirFractionUnderADecimalComma()
        Dim bank = ReportsData.Unique("Bank")
        ChartNode(bank, ChartNode("ASSETS", 0))
        ChartLedger({"ASSETS", bank, ""}, 300.25D, 0D)
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Dim main = AccountingTests.OpenMain()
            main.TrialBalanceNewBetaReleaseToolStripMenuItem.PerformClick()
            Dim frm = Forms.FinanceReportFrm
            Pump(1)
            frm.StartDate.Value = Date.Today
            frm.EndDate.Value = Date.Today
            frm.BranchCombo.SelectedIndex = frm.BranchCombo.FindStringExact(Branch)
            frm.BSRadio.Checked = True
            Assert.True(Pump(60, Function() Shows(frm.BalanceSheetVerticalTBLBindingSource, "Total Dr : ")), String.Join("|", Errors))
            Assert.Contains(",", frm.AssetDrTxt.Text)
            Assert.True(Shows(frm.BalanceSheetVerticalTBLBindingSource, "Total Dr : " & frm.AssetDrTxt.Text & "|"), frm.AssetDrTxt.Text)
            frm.Close()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    ' On a GST branch a line is added before any customer is chosen, with the item's SGST and CGST.
    <Fact>
    Public Sub GstLineIsAddedBeforeTheCustomer()
        Dim item = NewItem(40, 100)
        VExec("UPDATE ItemHeadTbl SET ItemSGSTPer = 9, ItemCGSTPer = 9, ItemIGSTPer = 18 WHERE ItemName = @p0", item)
        StockIn(item, 10)
        VExec("UPDATE CompanyTBL SET ComTaxType = 'GST' WHERE ComBranch = @p0", Branch)
        Dim main = MainWindow.Open()
        main.CompanyTBLTableAdapter.Fill(main.DordaFenDBDataSet.CompanyTBL)
        Try
            Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
            AddLine(frm, item, 2)
            Dim line = frm.TransactionsTBLDataGridView.CurrentRow
            Assert.Empty(Errors)
            Assert.Equal(9D, CDec(line.Cells(37).Value))
            Assert.Equal(18D, CDec(line.Cells(38).Value))
            frm.Close()
            Pump(0.5)
        Finally
            VExec("UPDATE CompanyTBL SET ComTaxType = 'VAT' WHERE ComBranch = @p0", Branch)
            main.CompanyTBLTableAdapter.Fill(main.DordaFenDBDataSet.CompanyTBL)
        End Try
    End Sub

    ' A ledger whose group and subgroup are NULL in the database is listed under its main group
    ' on the profit and loss statement.
    <Fact>
    Public Sub ProfitAndLossListsALedgerWithoutGroup()
        Dim ledger = ChartLedger({"INCOME / REVENUE", "Operating Revenue", ""}, 0D, 120D)
        AccountsData.Exec("UPDATE LedgerHeadTbl SET LED_GROUP = NULL, LED_SUBGROUP = NULL WHERE LedName = @p0", ledger)
        Dim main = AccountingTests.OpenMain()
        main.TrialBalanceNewBetaReleaseToolStripMenuItem.PerformClick()
        Dim frm = Forms.FinanceReportFrm
        Pump(1)
        frm.StartDate.Value = Date.Today
        frm.EndDate.Value = Date.Today
        frm.BranchCombo.SelectedIndex = frm.BranchCombo.FindStringExact(Branch)
        frm.PLRadio.Checked = True
        Assert.True(Pump(60, Function() Shows(frm.PandLVerticalTBLBindingSource, ledger)), String.Join("|", Errors))
        frm.Close()
    End Sub
End Class
