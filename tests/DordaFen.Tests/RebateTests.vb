' F16: Reports > Rebate Analysis Report over a Sales voucher saved through the voucher screen.
Public Class RebateTests
    Inherits ReportsData

    ' Items of one rebate supplier: their rebate % is set as the item master holds it.
    Private Shared Function RebateItem(sale As Decimal, supplier As String) As String
        Dim item = NewItem(sale / 2, sale)
        VExec("UPDATE ItemHeadTbl SET ItemRebatePer = 10, ItemSupplier = @p1 WHERE ItemName = @p0", item, supplier)
        StockIn(item, 10D)
        Return item
    End Function

    ' A Sales voucher with two lines of items at 10% rebate from one supplier: the report for that
    ' supplier shows each line's rebate % and rebate and their total; By Tax Class and By Rack sum the lines.
    <Fact>
    Public Sub F16_RebateAnalysisShowsTheRebateOfEachSoldItem()
        Dim supplier = NewParty("Supplier")
        Dim item1 = RebateItem(50D, supplier), item2 = RebateItem(30D, supplier)
        Dim customer = NewParty("Customer")
        Dim voucher = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        AddLine(voucher, item1, 2D)
        AddLine(voucher, item2, 1D)
        voucher.PartyMain.Text = customer
        SaveVoucher(voucher)
        voucher.Close()
        Pump(0.5)
        Dim invNo = CInt(Assert.Single(SavedHeads("Sales", customer).Rows.Cast(Of DataRow)())("MSInvNo"))

        Dim main = OpenMain()
        main.RebateAnalysisReportToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.RebateAnalysisReport
        Pump(3, Function() Not frm.Timer1.Enabled)
        frm.VoucherCmb.Text = "Sales"
        frm.ConditionCmb.Text = "By Party"
        frm.DateTimePicker1.Value = Date.Today
        frm.DateTimePicker2.Value = Date.Today
        Dim grid = frm.LedgerHeadTblDataGridView
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = supplier).Cells(0)
        frm.Button3.PerformClick()
        Pump(1)
        Assert.Empty(Messages)
        Dim rows = frm.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().ToList()
        Assert.Equal(2, rows.Count)
        Dim line1 = rows.Single(Function(r) CStr(r.Cells(12).Value) = item1)
        Assert.Equal(invNo, CInt(line1.Cells(4).Value))
        Assert.Equal(10D, CDec(line1.Cells(57).Value))
        Assert.Equal(10D, CDec(line1.Cells(58).Value))
        Assert.Equal(3D, CDec(rows.Single(Function(r) CStr(r.Cells(12).Value) = item2).Cells(58).Value))
        Assert.Equal(13D, CDec(frm.RebateTotal.Text))
        ' The rebate columns, past the report layout's cells, are shown.
        Assert.True(frm.TransactionsTBLDataGridView.Columns("MRebatePer").Visible AndAlso frm.TransactionsTBLDataGridView.Columns("MRebateAmt").Visible)

        frm.ByTaxClassSummarizedToolStripMenuItem.PerformClick()
        Dim summary = Global.DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions
        Pump(1)
        Dim classRow = Assert.Single(summary.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)())
        Assert.Equal(3D, CDec(classRow.Cells(27).Value))
        Assert.Equal(130D, CDec(classRow.Cells(42).Value))
        frm.ByRackSummarizedToolStripMenuItem.PerformClick()
        Pump(1)
        Dim rackRow = Assert.Single(summary.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)())
        Assert.Equal(130D, CDec(rackRow.Cells(42).Value))
        summary.Close()
        frm.Close()
    End Sub

    ' By Item run twice while the summary window stays open, sorted by quantity from the first run:
    ' item 1's total (2 + 2) moves it above item 3's single line of 3, yet every item is totalled once.
    <Fact>
    Public Sub F16_SecondItemSummaryOverTheSortedWindowTotalsEveryItem()
        Dim supplier = NewParty("Supplier"), customer = NewParty("Customer")
        Dim item1 = RebateItem(50D, supplier), item2 = RebateItem(30D, supplier), item3 = RebateItem(20D, supplier)
        For Each withItem3 In {False, True}
            Dim voucher = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
            AddLine(voucher, item1, 2D)
            AddLine(voucher, item2, 1D)
            If withItem3 Then AddLine(voucher, item3, 3D)
            voucher.PartyMain.Text = customer
            SaveVoucher(voucher)
            voucher.Close()
            Pump(0.5)
        Next

        Dim main = OpenMain()
        main.RebateAnalysisReportToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.RebateAnalysisReport
        Pump(3, Function() Not frm.Timer1.Enabled)
        frm.VoucherCmb.Text = "Sales"
        frm.ConditionCmb.Text = "By Party"
        frm.DateTimePicker1.Value = Date.Today
        frm.DateTimePicker2.Value = Date.Today
        Dim grid = frm.LedgerHeadTblDataGridView
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = supplier).Cells(0)
        frm.Button3.PerformClick()
        Pump(1)
        Assert.Equal(5, frm.TransactionsTBLDataGridView.RowCount)
        Dim summary = Global.DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions
        frm.ByItemSummarizedToolStripMenuItem.PerformClick()
        Pump(1)
        frm.ByItemSummarizedToolStripMenuItem.PerformClick()
        Pump(1)
        Dim rows = summary.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().ToList()
        Assert.Equal(3, rows.Count)
        Assert.Equal(200D, CDec(rows.Single(Function(r) CStr(r.Cells(12).Value) = item1).Cells(42).Value))
        Assert.Equal(60D, CDec(rows.Single(Function(r) CStr(r.Cells(12).Value) = item2).Cells(42).Value))
        Assert.Equal(60D, CDec(rows.Single(Function(r) CStr(r.Cells(12).Value) = item3).Cells(42).Value))
        summary.Close()
        frm.Close()
    End Sub

End Class
