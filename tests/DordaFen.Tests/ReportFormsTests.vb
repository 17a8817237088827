' The collection report, the day summary, the GST analysis and the net profit analysis,
' each opened from the main window's menu over a Sales voucher the test saves through the voucher screen.
Public Class ReportFormsTests
    Inherits ReportsData

    ' Sells qty of a new item (cost 40, retail 100, no tax) to a new customer through the Sales
    ' voucher, paid in cash; returns the item and the customer.
    Private Shared Function SellThroughProgram(qty As Decimal) As Tuple(Of String, String)
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 10)
        Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Try
            AddLine(frm, item, qty)
            frm.PartyMain.Text = party
            SaveVoucher(frm)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
        Assert.Equal(1, SavedHeads("Sales", party).Rows.Count)
        Return Tuple.Create(item, party)
    End Function

    Private Shared Function Rows(source As BindingSource) As List(Of DataRowView)
        Return source.List.Cast(Of DataRowView)().ToList()
    End Function

    ' F11: Reports > Extra Reports > Collection Report: the day's cash sales list the bill the
    ' cashier just saved.
    <Fact>
    Public Sub CollectionReportListsTheDaysCashSale()
        Dim sale = SellThroughProgram(2D)
        Dim main = OpenMain()
        main.CollectionReportToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.CashClosingReport
        Try
            Pump(1)
            frm.DateTimePicker1.Value = Date.Today
            frm.DateTimePicker2.Value = Date.Today
            frm.ViewReport.PerformClick()
            Pump(5, Function() Rows(frm.TransactionsTBLBindingSource).Any(Function(r) CStr(r("MParty")) = sale.Item2))
            Dim line = Rows(frm.TransactionsTBLBindingSource).Single(Function(r) CStr(r("MParty")) = sale.Item2)
            Assert.Equal(sale.Item1, CStr(line("MItemName")))
            Assert.Equal(200D, CDec(line("MNetTotal")))
            Assert.Contains(Rows(frm.TransactionsTBLBindingSource4), Function(r) CStr(r("MParty")) = sale.Item2)
        Finally
            frm.Close()
            Pump(0.3)
        End Try
    End Sub

    ' I3: Reports > Day Summary (POS): the day's sales summed per item and per category.
    <Fact>
    Public Sub DaySummarySumsTheDaysSalesPerItemAndCategory()
        Dim sale = SellThroughProgram(3D)
        Dim main = OpenMain()
        main.DaySummaryPOSToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.DaySummary
        Try
            Pump(1)
            frm.StartDate.Value = Date.Today
            frm.EndDate.Value = Date.Today
            frm.AllCheck.Checked = False
            frm.BranchCombo.Text = Branch
            frm.UserallChk.Checked = True
            frm.Button4.PerformClick()
            Pump(5, Function() Rows(frm.DaySummaryItemBindingSource).Any(Function(r) CStr(r("DyItmName")) = sale.Item1))
            Dim item = Rows(frm.DaySummaryItemBindingSource).Single(Function(r) CStr(r("DyItmName")) = sale.Item1)
            Assert.Equal(3D, CDec(item("DyQty")))
            Assert.Equal(300D, CDec(item("DyTotalIncl")))
            Dim expected = VTable("SELECT SUM(MQty), SUM(MNetTotal) FROM TransactionsTBL WHERE MVoucherType = 'Sales' AND MBranch = @p0 AND MDate = @p1 AND MCategory = 'General'", Branch, Date.Today).Rows(0)
            Dim general = Rows(frm.DaySummaryCategoryBindingSource).Single(Function(r) CStr(r("CDyCategory")) = "General")
            Assert.Equal(CDec(expected(0)), CDec(general("CDyQty")))
            Assert.Equal(CDec(expected(1)), CDec(general("CDyTotalIncl")))
        Finally
            frm.Close()
            Pump(0.3)
        End Try
    End Sub

    ' H2: TAX > GST Analysis: the day's SGST/CGST/IGST/cess totals per voucher type and the payable,
    ' and the day's sales tax lines with their gross total. (The voucher screen never sets a GST
    ' transaction type for a new bill, so a sale made through it carries no GST amounts.)
    <Fact>
    Public Sub GstAnalysisTotalsTheDaysTaxSummary()
        Dim sale = SellThroughProgram(2D)
        Dim main = OpenMain()
        main.GSTAnalysisToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.GSTanalysisFrm
        Try
            Pump(1)
            Assert.Equal(Branch, frm.BranchCmb.Text)
            frm.DateTimePicker1.Value = Date.Today
            frm.DateTimePicker2.Value = Date.Today
            frm.ViewReport.PerformClick()
            Pump(1, Function() frm.Panel1.Visible)
            Dim sums = Function(voucher As String) VTable("SELECT ISNULL(SUM(TSSGSTAmt), 0), ISNULL(SUM(TSCGSTAmt), 0), ISNULL(SUM(TSIGSTAmt), 0), ISNULL(SUM(TSCessAmt), 0), ISNULL(SUM(TSGrossAmt), 0) FROM TaxSummaryTBL WHERE TSVoucherName = @p0 AND TSBranch = @p1 AND TSDate = @p2", voucher, Branch, Date.Today).Rows(0)
            Dim sales = sums("Sales"), purchase = sums("Purchase")
            Assert.Equal(CDbl(sales(0)), Val(frm.sgstsales.Text))
            Assert.Equal(CDbl(sales(1)), Val(frm.cgstsales.Text))
            Assert.Equal(CDbl(sales(2)), Val(frm.igstsales.Text))
            Assert.Equal(CDbl(sales(3)), Val(frm.cesssales.Text))
            Assert.Equal(CDbl(purchase(0)), Val(frm.sgstpurchase.Text))
            Assert.Equal(Val(frm.totalgst.Text) - Val(frm.totalsrtn.Text) - (Val(frm.totalpurchase.Text) - Val(frm.totalprtn.Text)), Val(frm.totalpay.Text), 3)
            ' The sale saved its tax line, and the sales list totals it with the day's other sales.
            Assert.Equal(200D, CDec(VTable("SELECT TSGrossAmt FROM TaxSummaryTBL t JOIN TransactionSingleTBL s ON s.MSInvNo = t.TSVoucherNo AND s.MSVoucherName = t.TSVoucherName AND s.MSBranch = t.TSBranch WHERE s.MSParyt = @p0", sale.Item2).Rows(0)(0)))
            frm.allsalesbtn2.PerformClick()
            Pump(0.5)
            Assert.Equal(CDbl(sales(4)), Val(frm.grosstotal.Text))
        Finally
            frm.Close()
            Pump(0.3)
        End Try
    End Sub

    ' F9: Analysis > Net Profit Analysis: the period's sales profit includes the bill's profit.
    <Fact>
    Public Sub NetProfitAnalysisShowsTheDaysSalesProfit()
        Dim sale = SellThroughProgram(2D)
        Dim main = OpenMain()
        main.NetProfitAnalysisToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.NetProfitAnalysisFrm
        Try
            Pump(1)
            frm.DateTimePicker1.Value = Date.Today
            frm.DateTimePicker2.Value = Date.Today
            frm.BranchCmb.Text = Branch
            frm.ViewReport.PerformClick()
            Pump(1)
            Dim profit = CDec(VTable("SELECT SUM(MProfitTotal) FROM TransactionsTBL WHERE MVoucherName = 'Sales' AND MBranch = @p0 AND MDate = @p1", Branch, Date.Today).Rows(0)(0))
            Assert.Equal(120D, CDec(VTable("SELECT SUM(MProfitTotal) FROM TransactionsTBL WHERE MParty = @p0", sale.Item2).Rows(0)(0)))
            Assert.Equal(profit, CDec(Val(frm.Salestotal.Text)))
            Assert.Equal(Val(frm.TotalProfit.Text) - Val(frm.SalesRtnPro.Text) + Val(frm.IncomeTotal.Text) + Val(frm.Exptotalgr.Text), Val(frm.NetProTot.Text))
        Finally
            frm.Close()
            Pump(0.3)
        End Try
    End Sub

    ' F9: opening Net Profit Analysis leaves the user's own short date format (a Windows setting
    ' every program reads) as the user set it.
    <Fact>
    Public Sub NetProfitAnalysisKeepsTheUsersShortDateFormat()
        Const key = "HKEY_CURRENT_USER\Control Panel\International"
        Dim main = OpenMain()
        Dim old = Microsoft.Win32.Registry.GetValue(key, "sShortDate", Nothing)
        Microsoft.Win32.Registry.SetValue(key, "sShortDate", "yyyy-MM-dd")
        Try
            main.NetProfitAnalysisToolStripMenuItem.PerformClick()
            Pump(1)
            Assert.Equal("yyyy-MM-dd", Microsoft.Win32.Registry.GetValue(key, "sShortDate", Nothing))
        Finally
            If old IsNot Nothing Then Microsoft.Win32.Registry.SetValue(key, "sShortDate", old)
            Global.DordaFen.My.MyProject.Forms.NetProfitAnalysisFrm.Close()
            Pump(0.3)
        End Try
    End Sub
End Class
