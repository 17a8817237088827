' F1: Reports > Sales Report item-wise over a Sales voucher saved through the voucher screen; the
' By Category and By Item summaries keep one row per group with the group's summed lines.
Public Class ItemWiseSummaryTests
    Inherits ReportsData

    <Fact>
    Public Sub F1_ItemWiseSummariesSumTheLinesOfEachGroup()
        ' Sale rates are 50 and 30, so the first sale's lines come to 2 × 50 = 100 and 1 × 30 =
        ' 30; the summaries below are checked against these sums.
        Dim item1 = NewItem(25D, 50D), item2 = NewItem(15D, 30D)
        StockIn(item1, 10D)
        StockIn(item2, 10D)
        Dim customer = NewParty("Customer")
        Dim voucher = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        AddLine(voucher, item1, 2D)
        AddLine(voucher, item2, 1D)
        voucher.PartyMain.Text = customer
        SaveVoucher(voucher)
        voucher.Close()
        Pump(0.5)
        ' Two saved lines show the voucher stored both items before the report is opened.
        Assert.Equal(2, SavedLines("Sales", customer).Rows.Count)

        Dim main = OpenMain()
        main.SalesReportToolStripMenuItem.PerformClick()
        Dim selector = Global.DordaFen.My.MyProject.Forms.TransactionReportSelector
        Pump(1)
        ' In the selector, By Party in ListBox1 with SaveBtn opens the item-wise report; the
        ' bill-wise test below uses ListBox2 with SaveAndNew.
        selector.ListBox1.SelectedItem = "By Party"
        selector.SaveBtn.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.ItemWiseTransactionReport
        ' The report's Timer1 is awaited off before its filters are set, so its own loading does
        ' not overwrite the dates and party.
        Pump(3, Function() Not frm.Timer1.Enabled)
        frm.DateTimePicker1.Value = Date.Today
        frm.DateTimePicker2.Value = Date.Today
        frm.PartyCombo.Text = customer
        frm.Button3.PerformClick()
        ' The grid's new-row placeholder is left out of every count, so 2 means the two saved
        ' lines.
        Pump(3, Function() frm.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow) = 2)
        Assert.Equal(2, frm.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))

        Dim summary = Global.DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions
        frm.ByCategoryToolStripMenuItem.PerformClick()
        Pump(1)
        Dim categoryRow = Assert.Single(summary.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow))
        ' By Category puts both items in one row: cell 27 holds the quantity 2 + 1 = 3 and cell 42
        ' the amount 100 + 30 = 130.
        Assert.Equal(3D, CDec(categoryRow.Cells(27).Value))
        Assert.Equal(130D, CDec(categoryRow.Cells(42).Value))
        Assert.Equal(1, summary.TransactionsTBLBindingSource.Count)

        frm.ByItemSummarizedToolStripMenuItem.PerformClick()
        Pump(1)
        Dim itemRows = summary.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
        Assert.Equal(2, itemRows.Count)
        ' Cell 12 holds the item name, which picks each item's own row.
        Assert.Equal(100D, CDec(itemRows.Single(Function(r) CStr(r.Cells(12).Value) = item1).Cells(42).Value))
        Assert.Equal(30D, CDec(itemRows.Single(Function(r) CStr(r.Cells(12).Value) = item2).Cells(42).Value))
        ' The summary stays sorted by quantity from the click above; a second sale whose item 3
        ' line outweighs item 1's single line but not its total must still total every item once.
        Dim item3 = NewItem(10D, 20D)
        StockIn(item3, 10D)
        Dim voucher2 = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        AddLine(voucher2, item1, 2D)
        AddLine(voucher2, item2, 1D)
        AddLine(voucher2, item3, 3D)
        voucher2.PartyMain.Text = customer
        SaveVoucher(voucher2)
        voucher2.Close()
        Pump(0.5)
        frm.Button3.PerformClick()
        ' Five lines are the first sale's two plus the second sale's three.
        Pump(3, Function() frm.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow) = 5)
        frm.ByItemSummarizedToolStripMenuItem.PerformClick()
        Pump(1)
        itemRows = summary.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
        Assert.Equal(3, itemRows.Count)
        ' Totals add both sales: item1 100 + 100 = 200, item2 30 + 30 = 60, item3 3 × 20 = 60;
        ' item3's line of 3 exceeds item1's line of 2 but not its total of 4.
        Assert.Equal(200D, CDec(itemRows.Single(Function(r) CStr(r.Cells(12).Value) = item1).Cells(42).Value))
        Assert.Equal(60D, CDec(itemRows.Single(Function(r) CStr(r.Cells(12).Value) = item2).Cells(42).Value))
        Assert.Equal(60D, CDec(itemRows.Single(Function(r) CStr(r.Cells(12).Value) = item3).Cells(42).Value))
        ' Errors is checked only for stack traces that pass through the report form.
        Assert.DoesNotContain(Errors, Function(x) x.StackTrace.Contains("ItemWiseTransactionReport"))
        summary.Close()
        frm.Close()
        selector.Close()
    End Sub
End Class
