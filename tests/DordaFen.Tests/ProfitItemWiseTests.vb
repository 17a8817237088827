' F8: Analysis > Sales Profit Analysis, item-wise: the day's Sales lines with their profit (sale
' minus cost) over a Sales voucher the test saves through the voucher screen.
Public Class ProfitItemWiseTests
    Inherits ReportsData

    <Fact>
    Public Sub F8_ProfitItemWiseShowsTheItemsProfit()
        ' Sells 2 of a new item (cost 40, retail 100, no tax) to a new customer, paid in cash.
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        ' The item gets a stock of 10 before the sale, so the 2 sold come out of stock that is
        ' already there.
        StockIn(item, 10)
        Dim voucher = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Try
            AddLine(voucher, item, 2D)
            voucher.PartyMain.Text = party
            SaveVoucher(voucher)
        Finally
            voucher.Close()
            Pump(0.5)
        End Try
        ' The new party keeps other tests' bills out of this count, so exactly one head shows that
        ' the save went through before the report is read.
        Assert.Equal(1, SavedHeads("Sales", party).Rows.Count)
        Dim main = OpenMain()
        main.SalesProfitAnalysisToolStripMenuItem.PerformClick()
        Dim selector = Global.DordaFen.My.MyProject.Forms.SalesProfitReportSelector
        Assert.True(Pump(3, Function() selector.Visible))
        ' Choosing Default Report and pressing Save opens the item-wise report form, which the
        ' next line takes from the program's forms.
        selector.ListBox1.SelectedItem = "Default Report"
        selector.SaveBtn.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.ProfitItemWiseTransactionReport
        Try
            ' The wait also covers Timer1 stopping, so the filters below are set only after the
            ' form has finished its load.
            Assert.True(Pump(3, Function() frm.Visible AndAlso Not frm.Timer1.Enabled))
            Assert.Equal("Default Report", frm.ConditionCmb.Text)
            Assert.Equal(Branch, frm.ComboBox1.Text)
            frm.VoucherCmb.Text = "Sales"
            frm.DateTimePicker1.Value = Date.Today
            frm.DateTimePicker2.Value = Date.Today
            frm.Button3.PerformClick()
            Pump(1)
            ' A clean run leaves no message boxes and no logged error that names the report form.
            Assert.Empty(Messages)
            Assert.DoesNotContain(Errors, Function(x) x.ToString().Contains("ProfitItemWiseTransactionReport"))
            ' The item's line shows its profit: 2 x (100 - 40).
            Dim line = frm.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(12).Value) = item)
            Assert.Equal(2D, CDec(line.Cells(27).Value))
            Assert.Equal(120D, CDec(line.Cells(51).Value))
        Finally
            frm.Close()
            selector.Close()
            Pump(0.3)
        End Try
    End Sub

    ' F8 by party with Last Purchase Cost chosen: each line's profit % comes from the new profit
    ' over that cost, as the voucher saves it: (100 - 40) / 40 = 150%.
    <Fact>
    Public Sub F8_ProfitItemWiseCostingShowsTheMargin()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 10)
        Dim voucher = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Try
            AddLine(voucher, item, 2D)
            voucher.PartyMain.Text = party
            SaveVoucher(voucher)
        Finally
            voucher.Close()
            Pump(0.5)
        End Try
        Dim main = OpenMain()
        main.SalesProfitAnalysisToolStripMenuItem.PerformClick()
        Dim selector = Global.DordaFen.My.MyProject.Forms.SalesProfitReportSelector
        Assert.True(Pump(3, Function() selector.Visible))
        selector.ListBox1.SelectedItem = "Default Report"
        selector.SaveBtn.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.ProfitItemWiseTransactionReport
        Try
            Assert.True(Pump(3, Function() frm.Visible AndAlso Not frm.Timer1.Enabled))
            frm.VoucherCmb.Text = "Sales"
            frm.ConditionCmb.Text = "By Party"
            ' The short pump lets the form handle the change to By Party before the party box is
            ' filled.
            Pump(0.3)
            frm.PartyCombo.Text = party
            ' Last Purchase Cost is the item's cost of 40, so the margin in cell 52 reads 150
            ' while the profit in cell 51 stays 120.
            frm.CostingCmb.Text = "Last Purchase Cost"
            frm.DateTimePicker1.Value = Date.Today
            frm.DateTimePicker2.Value = Date.Today
            frm.Button3.PerformClick()
            Pump(1)
            Dim line = frm.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(12).Value) = item)
            Assert.Equal(120D, CDec(line.Cells(51).Value))
            Assert.Equal(150D, CDec(line.Cells(52).Value))
        Finally
            ' Both forms are closed even when an assertion fails, so the next test does not find
            ' them still open.
            frm.Close()
            selector.Close()
            Pump(0.3)
        End Try
    End Sub
End Class
