' Reports that fill as they open or from their one button: the expiry report loads its data when
' it opens, the statement selector offers its branches, and the item-wise transaction report runs
' its Button3.
Public Class ReportOpeningTests
    Inherits ReportsData

    ' Reports > Expiry Report: opening it loads the batches, and a batch in stock that expires
    ' today is listed without any other click, also after a batch without dates.
    <Fact>
    Public Sub ExpiryReportListsAnExpiringBatchWhenItOpens()
        Dim main = OpenMain()
        Dim item = Unique("EXP Item"), batch = Unique("EXPB")
        ' A batch saved without expiry (NewBatch leaves its dates NULL) comes first.
        Exec("INSERT INTO BatchHead (BatchCode, BatchItemName, BatchItemCode, BatchItemBarcode, BatchCost, BatchRetail, BatchWholsale, BatchMRP) VALUES (@c, @i, @i, @i, 10, 12, 11, 0)", "@c", batch & "N", "@i", item)
        Exec("INSERT INTO BatchHead (BatchCode, BatchPackingDate, BatchExpiry, BatchItemName, BatchItemCode, BatchItemBarcode, BatchCost, BatchRetail, BatchWholsale, BatchMRP, BatchAvailableQty) VALUES (@c, @p, @e, @i, @i, @i, 10, 12, 11, 0, 0)",
             "@c", batch, "@p", Date.Today.AddDays(-30), "@e", Date.Today, "@i", item)
        AddBill("Purchase", "Purchase", Unique("EXP Party"), item, Date.Today.AddDays(-30), 5D, 10D, 0D, 10D, batch:=batch, expiry:=Date.Today)
        main.ExpiryReportToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.ExpiryReportFrm
        Dim listed = Function() frm.BatchHeadDataGridView.Rows.Cast(Of DataGridViewRow)().Any(Function(r) CStr(r.Cells(2).Value) = batch)
        Pump(20, Function() Not frm.Timer1.Enabled AndAlso listed())
        Assert.DoesNotContain(Errors, Function(x) x.StackTrace.Contains("ExpiryReportFrm"))
        Dim row = frm.BatchHeadDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(2).Value) = batch)
        Assert.Equal(item, CStr(row.Cells(0).Value))
        Assert.Equal(5D, CDec(row.Cells(6).Value))
        frm.Close()
    End Sub

    ' Reports > Account Head Report: the selector offers the branch, and the statement it opens
    ' for that branch has the ledger's earlier entry as its opening balance.
    <Fact>
    Public Sub StatementSelectorOffersTheBranchAndRunsTheStatement()
        Dim main = OpenMain()
        Dim ledger = NewLedger("SOA Ledger", "Customer", "Sundry Debtors")
        AddLedgerLine("Sales", "Sales", 1, Date.Today.AddDays(-5), ledger, 250D, 0D)
        main.AccountHeadReportToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.StatementOfAccSelectorFRm
        Pump(1)
        Dim offered = frm.BranchCombo.Items.Cast(Of Object)().Select(Function(o) frm.BranchCombo.GetItemText(o)).ToList()
        Assert.Contains(Branch, offered)
        Assert.Equal(Branch, frm.BranchCombo.Text)
        frm.LrdSrchTxt.Text = ledger
        Pump(0.5)
        Assert.Equal(ledger, CStr(frm.LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
        frm.Button1.PerformClick()
        Dim st = Global.DordaFen.My.MyProject.Forms.StandardStatement
        Assert.True(Pump(10, Function() Not st.showtimer.Enabled), String.Join("|", Messages))
        Pump(5, Function() Val(st.OpBal.Text.Replace(",", "")) = 250)
        Assert.DoesNotContain(Errors, Function(x) x.StackTrace.Contains("StatementOfAccSelectorFRm") OrElse x.StackTrace.Contains("StandardStatement"))
        Assert.Equal(Branch, st.BranchCombo.Text)
        Assert.Equal(250D, CDec(Val(st.OpBal.Text.Replace(",", ""))))
        st.Close()
        frm.Close()
        ' The statement reads FinalAccountsFrm (StandardStatement.Validate), which makes that form with its timer running.
        Global.DordaFen.My.MyProject.Forms.FinalAccountsFrm = Nothing
    End Sub

    ' Reports > Account Head Report, bill-wise statement of a supplier: its settled vouchers list
    ' the settled bill, not the payment that settled it.
    <Fact>
    Public Sub StatementSelectorBillWiseSettledSupplierLeavesOutPayments()
        Dim main = OpenMain()
        Dim ledger = NewLedger("BW Supplier", "Supplier", "Sundry Creditors")
        AddLedgerLine("Purchase", "Purchase", 1, Date.Today, ledger, 0D, 300D, status:="Settled")
        AddLedgerLine("Payment", "Payment", 1, Date.Today, ledger, 300D, 0D, status:="Settled")
        main.AccountHeadReportToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.StatementOfAccSelectorFRm
        Pump(1)
        frm.LrdSrchTxt.Text = ledger
        Pump(0.5)
        frm.Button6.PerformClick()
        Dim bw = Global.DordaFen.My.MyProject.Forms.BillWisePrintForm
        Try
            Assert.True(Pump(10, Function() Not bw.showtimer.Enabled), String.Join("|", Messages))
            bw.ComboBox1.Text = "Settled Vouchers"
            bw.Button3.PerformClick()
            Pump(0.5)
            Dim types = bw.LedgerMainTBLBindingSource.Cast(Of DataRowView)().Select(Function(r) CStr(r("LedVoucherType"))).ToArray()
            Assert.Equal({"Purchase"}, types)
        Finally
            bw.Close()
            frm.Close()
        End Try
    End Sub

    ' Reports > Sales Report, item-wise by item: Button3 lists the item's lines of the day and
    ' totals them.
    <Fact>
    Public Sub ItemWiseReportButton3ListsTheItemsLines()
        Dim main = OpenMain()
        Dim item = Unique("IWR Item")
        AddBill("Sales", "Sales", Unique("IWR Party"), item, Date.Today, 2D, 50D, 10D, 30D)
        main.SalesReportToolStripMenuItem.PerformClick()
        Dim selector = Global.DordaFen.My.MyProject.Forms.TransactionReportSelector
        Pump(1)
        selector.ListBox1.SelectedItem = "By Item"
        selector.SaveBtn.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.ItemWiseTransactionReport
        Pump(3, Function() Not frm.Timer1.Enabled)
        Assert.Equal("By Item", frm.ConditionCmb.Text)
        frm.DateTimePicker1.Value = Date.Today
        frm.DateTimePicker2.Value = Date.Today
        frm.ItemCombo.Text = item
        frm.Button3.PerformClick()
        Pump(1)
        Assert.DoesNotContain(Errors, Function(x) x.StackTrace.Contains("ItemWiseTransactionReport"))
        Dim rows = frm.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
        Assert.Single(rows)
        Assert.Equal(2D, CDec(frm.qtytxt.Text))
        Assert.Equal(110D, CDec(frm.netamt.Text))
        frm.Close()
        selector.Close()
    End Sub
End Class
