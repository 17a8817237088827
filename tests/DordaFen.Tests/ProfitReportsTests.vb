' F8: Analysis > Sales Profit Analysis, bill-wise: the day's Sales bills with their profit (sale
' minus cost) over a Sales voucher the test saves through the voucher screen, and the bill-wise
' column chooser (BillWiseTransactionShow) hiding a column and saving the choice.
Public Class ProfitReportsTests
    Inherits ReportsData

    ' Sells 2 of a new item (cost 40, retail 100, no tax) to a new customer through the Sales
    ' voucher, paid in cash; returns the customer.
    Private Shared Function SellThroughProgram() As String
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 10)
        Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Try
            AddLine(frm, item, 2D)
            frm.PartyMain.Text = party
            SaveVoucher(frm)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
        Assert.Equal(1, SavedHeads("Sales", party).Rows.Count)
        Return party
    End Function

    <Fact>
    Public Sub F8_ProfitBillWiseShowsTheBillsProfitAndHidesAColumn()
        ' The bill-wise column settings row a shipped database holds (all columns shown).
        Dim cols = String.Join(", ", {"SDate", "SVoucher", "SVoucherType", "SBranch", "SDestBranch", "SInvNo", "SParty", "STaxNo", "SReference", "SPriceList", "SEmployee", "SUser", "STotalQty", "SGrandTotal", "SDiscount", "STaxableAmt", "SNonTaxableAmt", "STax", "SNetAmount", "SMOP", "SMOPCashAC", "SMOPCashAmt", "SMOPBankAC", "SMOPBankAmt", "SMOPCreditAC", "SMOPCreditAmt", "SExtraAccount", "SExtraACDetails", "SExtraAccAmt", "SNetMinExtraAcc", "SNarration", "SImportingStatus", "SSGST", "SCGST", "SIGST", "SCess", "SPartyState", "SStateCode", "STransactionType", "SBusinessType", "SPrifit", "iSProfitPer", "iSFreeQty", "iSFreeAmt"})
        VExec("IF NOT EXISTS (SELECT 1 FROM CLTraSingleRpt) INSERT INTO CLTraSingleRpt (" & cols & ") VALUES (" & String.Join(", ", Enumerable.Repeat("'Show'", 44)) & ")")
        Dim id = CInt(VTable("SELECT MIN(CLSRID) FROM CLTraSingleRpt").Rows(0)(0))
        Dim saved = VTable("SELECT SBranch, SPrifit FROM CLTraSingleRpt WHERE CLSRID = @p0", id).Rows(0)
        VExec("UPDATE CLTraSingleRpt SET SBranch = 'Show', SPrifit = 'Show' WHERE CLSRID = @p0", id)
        Dim party = SellThroughProgram()
        VExec("UPDATE TransactionSingleTBL SET MSIgstTotal = 7 WHERE MSVoucherName = 'Sales' AND MSParyt = @p0", party)
        Dim main = OpenMain()
        Try
            main.SalesProfitAnalysisToolStripMenuItem.PerformClick()
            Dim selector = Global.DordaFen.My.MyProject.Forms.SalesProfitReportSelector
            Assert.True(Pump(3, Function() selector.Visible))
            selector.ListBox2.SelectedItem = "Default Report"
            selector.SaveAndNew.PerformClick()
            Dim frm = Global.DordaFen.My.MyProject.Forms.ProfitBillWiseTransactionReport
            Assert.True(Pump(3, Function() frm.Visible AndAlso Not frm.Timer1.Enabled))
            Assert.Equal(Branch, frm.ComboBox1.Text)
            frm.VoucherCmb.Text = "Sales"
            frm.DateTimePicker1.Value = Date.Today
            frm.DateTimePicker2.Value = Date.Today
            Assert.Equal("Default Report", frm.ConditionCmb.Text)
            frm.Button3.PerformClick()
            Pump(1)
            Assert.Empty(Messages)
            ' The bill's row shows its profit: 2 x (100 - 40).
            Dim bill = frm.TransactionSingleTBLDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(6).Value) = party)
            Assert.Equal(120D, CDec(bill.Cells(40).Value))
            Assert.True(frm.TransactionSingleTBLDataGridView.Columns(40).Visible)
            Dim dayProfit = CDec(VTable("SELECT SUM(MSProfitTotal) FROM TransactionSingleTBL WHERE MSVoucherName = 'Sales' AND MSBranch = @p0 AND MSDate = @p1", Branch, Date.Today).Rows(0)(0))
            Assert.Equal(dayProfit, CDec(frm.ProfitLBL.Text))
            Dim dayIgst = CDec(VTable("SELECT SUM(MSIgstTotal) FROM TransactionSingleTBL WHERE MSVoucherName = 'Sales' AND MSBranch = @p0 AND MSDate = @p1", Branch, Date.Today).Rows(0)(0))
            Assert.Equal(dayIgst, CDec(frm.igsttxt.Text))
            ' Columns: the chooser shows the saved choice; clearing Branch hides that column of the
            ' open report and Save & Close stores "Hide" for it.
            Assert.True(frm.TransactionSingleTBLDataGridView.Columns(3).Visible)
            frm.ColumnBtn.PerformClick()
            Dim show = Global.DordaFen.My.MyProject.Forms.BillWiseTransactionShow
            Assert.True(Pump(3, Function() show.Visible))
            Assert.True(show.CheckBox4.Checked)
            show.CheckBox4.Checked = False
            Assert.False(frm.TransactionSingleTBLDataGridView.Columns(3).Visible)
            show.Button35.PerformClick()
            Assert.True(Pump(3, Function() Not show.Visible))
            Assert.Equal("Hide", CStr(VTable("SELECT SBranch FROM CLTraSingleRpt WHERE CLSRID = @p0", id).Rows(0)(0)))
            frm.Close()
            selector.Close()
            Pump(0.3)
        Finally
            ' The chooser's load reads BillWiseTransactionReport.Visible, which creates that report
            ' hidden with its one-shot timer running; it is dropped so the Sales Report opens anew.
            Dim forms = Global.DordaFen.My.MyProject.Forms
            If Not forms.BillWiseTransactionReport.Visible Then forms.BillWiseTransactionReport = Nothing
            VExec("UPDATE CLTraSingleRpt SET SBranch = @p1, SPrifit = @p2 WHERE CLSRID = @p0", id, saved(0), saved(1))
        End Try
    End Sub
End Class
