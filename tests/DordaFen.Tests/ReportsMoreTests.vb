' Area F of the job list, continued: stock, expiry tracking and aging reports run from the main
' window's menus over vouchers and batches each test adds with its own names.
Public Class ReportsMoreTests
    Inherits ReportsData

    ''' <summary>
    ''' The code fills the name, code and barcode, and it is also every one of the four rates, with
    ''' tax class Exempted. The re-order level defaults to 0.
    ''' </summary>
    Private Shared Sub AddItem(code As String, cost As Decimal, Optional reOrder As Decimal = 0D)
        Exec("INSERT INTO ItemHeadTbl (ItemName, ItemCode, ItemBarcode, ItemUnit, ItemCategory, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemReOrderLevel) VALUES (@c, @c, @c, 'Nos', 'General', @r, @r, @r, @r, 'Exempted', @o)",
             "@c", code, "@r", cost, "@o", reOrder)
    End Sub

    ' F5: Reports > Stock Report: in minus out of the period per item, valued at cost, printed with
    ' the branch's company row alone; the re-order class keeps only items at or below their level.
    <Fact>
    Public Sub F5_StockReportShowsQuantityAndValuePerItem()
        Dim main = OpenMain()
        Dim item = Unique("F5 Item")
        ' A re-order level of 10 against the expected stock of 7 puts the item at or below its
        ' level, so ReOrderCalc must be "YES".
        AddItem(item, 4D, 10D)
        ' Stock runs 12 in from the purchase, then 5 out from the sale below: 12 - 5 = 7, valued
        ' at cost 4 gives 28.
        AddBill("Purchase", "Purchase", Unique("F5 Supplier"), item, Date.Today, 12D, 4D, 0D, 4D)
        AddBill("Sales", "Sales", Unique("F5 Customer"), item, Date.Today, 5D, 6D, 0D, 4D)
        main.StockReportToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.StockRptFrm
        Pump(1)
        Assert.Empty(Messages)
        ' The period from yesterday to today includes both bills, which are dated today.
        frm.OldDate.Value = Date.Today.AddDays(-1)
        frm.NewDate.Value = Date.Today
        frm.ViewReport.PerformClick()
        ' Waiting on the binding source's count, for at most 10 seconds, covers a fill that
        ' completes after the click.
        Pump(10, Function() frm.ItemHeadTblBindingSource.Count > 0)
        Assert.Empty(Messages)
        Dim row = frm.ItemHeadTblBindingSource.List.Cast(Of DataRowView)().Single(Function(r) CStr(r("ItemCode")) = item)
        Assert.Equal(7D, CDec(row("ItemAvailableQty")))
        Assert.Equal(28D, CDec(row("ItemStockValue")))
        Assert.Equal("YES", CStr(row("ReOrderCalc")))
        frm.TemplateCmb.Text = "Standard"
        frm.PrintBtn.PerformClick()
        Pump(0.3)
        ' Exactly one company row may be exported, and it must be the test's branch.
        Assert.Equal({Branch}, Exported(frm.ReportViewer1.LocalReport, "CompanyDetails").Select(Function(r) CStr(r("ComBranch"))))
        frm.StockClassCmb.Text = "Stock Negative Items"
        frm.ViewReport.PerformClick()
        ' The wait ends once every listed item is negative. The test item, at 7, must then be
        ' absent.
        Pump(10, Function() frm.ItemHeadTblBindingSource.List.Cast(Of DataRowView)().All(Function(r) CDec(r("ItemAvailableQty")) < 0))
        Assert.DoesNotContain(frm.ItemHeadTblBindingSource.List.Cast(Of DataRowView)(), Function(r) CStr(r("ItemCode")) = item)
        frm.Close()
    End Sub

    ' F7: Reports > Expiry Tracking: the branch's batch stock is recalculated from the vouchers, and
    ' the 7-day view lists a batch with stock expiring within the week, not one already expired.
    <Fact>
    Public Sub F7_ExpiryTrackingListsBatchesExpiringThisWeek()
        Dim main = OpenMain()
        Dim item = Unique("F7 Item"), soon = Unique("F7 Soon"), gone = Unique("F7 Gone")
        ' Both batches belong to one item and each receives a purchase of 10. "soon" expires in 3
        ' days, and "gone" expired 2 days ago.
        For Each b In {soon, gone}
            Exec("INSERT INTO BatchHead (BatchCode, BatchItemCode, BatchItemName, BatchExpiry, BatchCost, BatchLastCost, BatchLandingCost) VALUES (@c, @i, @i, @e, 1, 1, 1)",
                 "@c", b, "@i", item, "@e", If(b = soon, Date.Today.AddDays(3), Date.Today.AddDays(-2)))
            AddBill("Purchase", "Purchase", Unique("F7 Supplier"), item, Date.Today, 10D, 1D, 0D, 1D, batch:=b)
        Next
        ' Selling 3 from "soon" leaves it 10 - 3 = 7, the available quantity the 7-day view must
        ' show.
        AddBill("Sales", "Sales", Unique("F7 Customer"), item, Date.Today, 3D, 2D, 0D, 1D, batch:=soon)
        main.ExpiryTrackingToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.ExpiryDashboard
        Pump(1)
        Assert.Equal(Branch, frm.BranchCmb.Text)
        frm.Generate2Btn.PerformClick()
        Pump(1)
        Assert.Empty(Messages)
        ' The recalculated totals are read from the database, not from the form, so they prove
        ' Generate2Btn saved them.
        Assert.Equal(10D, CDec(Scalar("SELECT BatchStkIN FROM BatchHead WHERE BatchCode = @c", "@c", soon)))
        Assert.Equal(3D, CDec(Scalar("SELECT BatchStkOUT FROM BatchHead WHERE BatchCode = @c", "@c", soon)))
        frm.Btn7D.PerformClick()
        Pump(0.5)
        Dim listed = frm.BatchHeadBindingSource.List.Cast(Of DataRowView)().ToList()
        Assert.Equal(7D, CDec(listed.Single(Function(r) CStr(r("BatchCode")) = soon)("BatchAvailableQty")))
        ' No recalculated batch is left in edit, out of the filtered views.
        Assert.DoesNotContain(frm.DordaFenDBDataSet.BatchHead, Function(r) r.HasVersion(DataRowVersion.Proposed))
        ' The filter text is compared character for character, including the missing spaces before
        ' "and". Any change to the form's filter string fails this assertion.
        Assert.Equal("BatchAvailableQty <> '0'and BatchExpiry >= '" & frm.TodayPicker.Text & "'and BatchExpiry <='" & frm.DateTimePicker2.Text & "'", frm.BatchHeadBindingSource.Filter)
        Assert.Equal(Date.Today.AddDays(7), frm.DateTimePicker2.Value.Date)
        ' "gone" still has 10 in stock but is excluded because its expiry lies before today.
        Assert.DoesNotContain(listed, Function(r) CStr(r("BatchCode")) = gone)
        frm.Close()
    End Sub

    ' F15: Reports > Aging Analysis: a customer's unsettled bills are aged into bands as of today;
    ' without the party kind chosen the report refuses.
    <Fact>
    Public Sub F15_AgingAnalysisSplitsUnsettledBillsIntoBands()
        Dim main = OpenMain()
        Dim ledger = NewLedger("F15 Customer", "Customer", "Sundry Debtors")
        ' Ages 10, 45 and 200 days put 50 in 0-30, 30 in 31-60 and 20 in over 120. The balance is
        ' 50 + 30 + 20 = 100, because the settled 70 below is left out.
        AddLedgerLine("Sales", "Sales", 1, Date.Today.AddDays(-10), ledger, 50D, 0D, group:="Customer", status:="Non Settled")
        AddLedgerLine("Sales", "Sales", 2, Date.Today.AddDays(-45), ledger, 30D, 0D, group:="Customer", status:="Non Settled")
        AddLedgerLine("Sales", "Sales", 3, Date.Today.AddDays(-200), ledger, 20D, 0D, group:="Customer", status:="Non Settled")
        AddLedgerLine("Sales", "Sales", 4, Date.Today.AddDays(-5), ledger, 70D, 0D, group:="Customer", status:="Settled")
        main.AgingAnalysisStatementToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.AgingAnalysisFrm
        Pump(1)
        ' With no party kind chosen, Generate must refuse with the message checked below.
        frm.PartyCombo.Text = ""
        frm.GenerateBtn.PerformClick()
        Pump(0.5)
        Assert.Contains("Please select Customers or Suppliers first.", Messages)
        frm.PartyCombo.Text = "Customers"
        frm.BranchCombo.SelectedIndex = frm.BranchCombo.FindStringExact(Branch)
        frm.AsOfDateTimePicker.Value = Date.Today
        frm.GenerateBtn.PerformClick()
        Pump(1)
        ' Messages still holds only the earlier refusal, so the second Generate must raise no
        ' message.
        Assert.Single(Messages)
        Dim row = frm.LedgerHeadTblBindingSource.List.Cast(Of DataRowView)().Single(Function(r) CStr(r("LedName")) = ledger)
        Assert.Equal(100D, CDec(row("LedStatementBalance")))
        Assert.Equal(50D, CDec(row("Days0to30")))
        Assert.Equal(30D, CDec(row("Days31to60")))
        Assert.Equal(0D, CDec(row("Days61to90")))
        Assert.Equal(20D, CDec(row("Over120Days")))
        frm.Close()
    End Sub

    ' F5: Stock Report > Tracking of an item: a double click on the branch's own Stock Transfer row
    ' opens the voucher, after the item's history has worked out its running balance.
    <Fact>
    Public Sub F5_TrackingOpensTheBranchsStockTransfer()
        Dim main = OpenMain()
        Dim item = Unique("F5T Item")
        AddItem(item, 4D)
        ' A transfer is an outward type in AddBill, so 3 leave the branch. The item's running
        ' balance is then 0 - 3 = -3.
        Dim no = AddBill("Stock Transfer", "Stock Transfer", "", item, Date.Today, 3D, 4D, 0D, 4D)
        main.StockReportToolStripMenuItem.PerformClick()
        Dim report = Global.DordaFen.My.MyProject.Forms.StockRptFrm
        Pump(1)
        report.OldDate.Value = Date.Today.AddDays(-1)
        report.NewDate.Value = Date.Today
        report.ViewReport.PerformClick()
        Pump(10, Function() report.ItemHeadTblBindingSource.Count > 0)
        Dim itemRow = report.ItemHeadTblDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("ItemCode").Value) = item)
        ' The current cell decides which item Button9 tracks.
        report.ItemHeadTblDataGridView.CurrentCell = itemRow.Cells("ItemCode")
        report.Button9.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.TrackingFrm
        Assert.True(Pump(3, Function() frm.Visible))
        Dim voucher = Global.DordaFen.My.MyProject.Forms.MainTransaction2
        Try
            frm.ComboBox1.Text = "All Vouchers"
            frm.ItemHistoryBTN.PerformClick()
            Dim grid = frm.TransactionsTBLDataGridView
            ' Column 3 holds the voucher type, and column 15 holds the running balance after that
            ' line.
            Dim row = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) Not r.IsNewRow AndAlso CStr(r.Cells(3).Value) = "Stock Transfer")
            Assert.Equal(-3.0, CDbl(row.Cells(15).Value))
            grid.CurrentCell = row.Cells(0)
            ' OnDoubleClick is protected, so it is invoked through reflection to raise the grid's
            ' DoubleClick as a user's double-click would.
            GetType(DataGridView).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
            Assert.True(Pump(3, Function() voucher.Visible))
            Assert.Equal("Stock Transfer", voucher.TittleHead.Text)
            Assert.Equal(CStr(no), voucher.TempVcno.Text)
        Finally
            ' Every form opened here is closed even when an assertion fails, including a message
            ' form if one is showing, so later tests that use the same default instances start
            ' from closed forms.
            If voucher.Visible Then voucher.Close()
            frm.Close()
            report.Close()
            If Global.DordaFen.My.MyProject.Forms.MsgForm.Visible Then Global.DordaFen.My.MyProject.Forms.MsgForm.Close()
        End Try
    End Sub

End Class
