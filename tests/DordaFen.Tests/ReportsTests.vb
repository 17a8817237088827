' Area F of the job list: reports and enquiries, run from the main window's menus as a user does,
' over vouchers each test adds with its own names.
Public Class ReportsTests
    Inherits ReportsData

    ' F1: Reports > Sales Report, bill-wise: the bills of the period with their totals, then the
    ' MainBill template printed through the report viewer.
    <Fact>
    Public Sub F1_SalesBillWiseReportListsTheBillsAndPrintsThem()
        Dim main = OpenMain()
        Dim party = Unique("F1 Party")
        AddBill("Sales", "Sales", party, Unique("F1 Item"), Date.Today, 2D, 50D, 10D, 30D)
        main.SalesReportToolStripMenuItem.PerformClick()
        Dim selector = Global.DordaFen.My.MyProject.Forms.TransactionReportSelector
        Pump(1)
        selector.ListBox2.SelectedItem = "By Party"
        selector.SaveAndNew.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.BillWiseTransactionReport
        Pump(2, Function() Not frm.Timer1.Enabled)
        Assert.Equal("Sales", frm.VoucherCmb.Text)
        frm.DateTimePicker1.Value = Date.Today
        frm.DateTimePicker2.Value = Date.Today
        Assert.Equal("By Party", frm.ConditionCmb.Text)
        frm.PartyCombo.Text = party
        frm.Button3.PerformClick()
        Pump(1)
        Assert.Empty(Messages)
        Assert.Equal(1, frm.TransactionSingleTBLDataGridView.Rows.Count)
        Assert.Equal(110D, CDec(frm.netamt.Text))
        Assert.Equal(100D, CDec(frm.taxabletxt.Text))
        frm.pvtemplatescmb.Text = "Standard"
        frm.PrintBtn.PerformClick()
        Pump(1)
        Dim bill = Assert.Single(Exported(frm.ReportViewer1.LocalReport, "TransactionSingle"))
        Assert.Equal(party, bill("MSParyt"))
        Assert.Equal(110D, CDec(bill("MSNetTotal")))
        Assert.Equal("Sales Report", Assert.Single(Exported(frm.ReportViewer1.LocalReport, "ReportTittle"))("RptTittle"))
        ' A party name with an apostrophe lists its bill too.
        Dim party2 = Unique("F1 O'Hara")
        AddBill("Sales", "Sales", party2, Unique("F1 Item"), Date.Today, 1D, 20D, 0D, 10D)
        frm.PartyCombo.Text = party2
        frm.Button3.PerformClick()
        Pump(1)
        Assert.Equal(party2, CStr(Assert.Single(frm.TransactionSingleTBLDataGridView.Rows.Cast(Of DataGridViewRow)()).Cells(6).Value))
        frm.Close()
        selector.Close()
    End Sub

    ' F2: Reports > Receipt Report: the receipts of the period, narrowed to one debit ledger.
    <Fact>
    Public Sub F2_ReceiptReportListsTheReceiptsOfALedger()
        Dim main = OpenMain()
        Dim cash = Unique("F2 Cash")
        Exec("INSERT INTO LedgerVoucherTBL (LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVoucherNo, LedSinVoucherDate, LedSinSno, LedSinDebitLedger, LedSinCreditLedger, LedSinAmount, LedSinUser) VALUES ('Receipt', 'Receipt', @b, 1, @d, 1, @l, 'Some Customer', 75, @u)",
             "@b", Branch, "@d", Date.Today, "@l", cash, "@u", User)
        main.ReceiptReportToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.JournalReportFrm
        Assert.Equal("Receipt", frm.VoucherCmb.Text)
        frm.DateTimePicker1.Value = Date.Today
        frm.DateTimePicker2.Value = Date.Today
        frm.PartyCmb.Text = cash
        frm.ViewReport.PerformClick()
        Pump(0.5)
        Dim row = DirectCast(Assert.Single(frm.LedgerVoucherTBLBindingSource.List.Cast(Of DataRowView)()).Row, DordaFenDBDataSet.LedgerVoucherTBLRow)
        Assert.Equal(75D, row.LedSinAmount)
        Assert.Equal("Some Customer", row.LedSinCreditLedger)
        frm.Close()
    End Sub

    ' F12: Reports > Day Book: every ledger entry of the period, grouped by voucher; printed through
    ' the embedded report DordaFen.DayBookV2.rdlc.
    <Fact>
    Public Sub F12_DayBookListsThePeriodsEntriesAndPrintsThem()
        Dim main = OpenMain()
        Dim day = New Date(2015, 1, 1).AddDays(New Random().Next(0, 3000))
        Dim ledger = Unique("F12 Ledger")
        AddLedgerLine("Journal", "Journal", 7, day, ledger, 25D, 0D)
        AddLedgerLine("Journal", "Journal", 7, day, Unique("F12 Other"), 0D, 25D)
        main.DayBookToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.DayBookV2frm
        Pump(3, Function() frm.LedgerMainTBLBindingSource.DataSource IsNot Nothing)
        frm.StartDate.Value = day
        frm.EndDate.Value = day
        frm.Button4.PerformClick()
        Pump(5, Function() frm.LedgerMainTBLBindingSource.DataSource IsNot Nothing AndAlso frm.LedgerMainTBLBindingSource.Count > 0)
        Assert.Empty(Messages)
        Dim entries = frm.LedgerMainTBLBindingSource.List.Cast(Of DataRowView)().Where(Function(r) CInt(r("LedVoucherNumber")) = 7 AndAlso CStr(r("LedVoucherName")) = "Journal").ToList()
        Assert.Equal(25D, entries.Sum(Function(r) CDec(r("LedDr"))))
        frm.PrintBtn.PerformClick()
        Pump(1)
        Assert.Equal("DordaFen.DayBookV2.rdlc", frm.ReportViewer1.LocalReport.ReportEmbeddedResource)
        Dim printed = Exported(frm.ReportViewer1.LocalReport, "DayBookEntries")
        Assert.Contains(printed, Function(r) CStr(r("DebitLedger")) = ledger AndAlso CDec(r("LedDr")) = 25D)
        frm.Close()
    End Sub

    ' F1: after a voucher whose report is blocked for the user, a voucher with no permission row
    ' for its report is listed, not refused with the blocked voucher's value.
    <Fact>
    Public Sub F1_VoucherWithoutPermissionRowIsListedAfterABlockedOne()
        Dim main = OpenMain()
        main.SalesReportToolStripMenuItem.PerformClick()
        Dim selector = Global.DordaFen.My.MyProject.Forms.TransactionReportSelector
        Pump(1)
        selector.ListBox2.SelectedItem = "By Party"
        selector.SaveAndNew.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.BillWiseTransactionReport
        Pump(2, Function() Not frm.Timer1.Enabled)
        Exec("UPDATE UsrPrmiss SET PView = 'Block' WHERE PerUserName = @u AND PVoucher = 'Sales Report'", "@u", User)
        Try
            frm.Button3.PerformClick()
            Pump(0.5)
            Assert.Equal("User permission denied.", Global.DordaFen.My.MyProject.Forms.MsgForm.MsgLabel.Text)
            Global.DordaFen.My.MyProject.Forms.MsgForm.Close()
            frm.VoucherCmb.Text = "Proforma Invoice"
            frm.Button3.PerformClick()
            Pump(0.5)
            Assert.Equal("Proforma Invoice Report Bill Wise", frm.Text)
        Finally
            Exec("UPDATE UsrPrmiss SET PView = 'Allow' WHERE PerUserName = @u AND PVoucher = 'Sales Report'", "@u", User)
            frm.Close()
            selector.Close()
        End Try
    End Sub

End Class
