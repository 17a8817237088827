' Counter / day closing (CounterClossingFrm, the main window's "Day Closing" side button): after a
' cash sale saved through the POS voucher, the cashier closes the counter for the day on the cash
' account the sale was paid into, with the counted opening and closing cash. (NewProperty is opened only by PropertyMain,
' which nothing in the program opens, so it has no test here.)
Public Class CounterPropertyTests

    Private Shared ReadOnly Property Forms As Global.DordaFen.My.MyProject.MyForms
        Get
            Return Global.DordaFen.My.MyProject.Forms
        End Get
    End Property

    <Fact>
    Public Sub CounterIsClosedAfterCashSale()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 10)
        Dim sale = OpenVoucher(Function(m) m.POSToolStripMenuItem, "POS")
        Try
            AddLine(sale, item, 2)
            sale.PartyMain.Text = party
            SaveVoucher(sale)
        Finally
            sale.Close()
            Pump(0.5)
        End Try
        Assert.Equal(1, SavedHeads("POS", party).Rows.Count)
        ' The cash ledger the payment panel took for the sale (the first one it offers).
        Dim number = CInt(SavedHeads("POS", party).Rows(0)("MSInvNo"))
        Dim cashLedger = LedgerRows("POS", number).First(Function(l) l.Key <> party AndAlso l.Value.Item1 > 0).Key

        Dim main = Forms.MdiMainFrm
        main.Show()
        Messages.Clear()
        Errors.Clear()
        main.Button5.PerformClick()
        Dim frm = Forms.CounterClossingFrm
        Pump(3, Function() frm.Visible AndAlso frm.LedgerHeadTblDataGridView.RowCount > 0)
        Dim closing = (New Random()).Next(1000, 900000) + 0.25D
        Try
            Dim cash = frm.LedgerHeadTblDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = cashLedger)
            frm.LedgerHeadTblDataGridView.CurrentCell = cash.Cells(0)
            frm.StartDate.Value = Date.Today
            frm.EndDate.Value = Date.Today
            frm.optxt.Text = "100"
            frm.cltxt.Text = closing.ToString(Globalization.CultureInfo.InvariantCulture)
            frm.Button4.PerformClick()
            Pump(3, Function() frm.Button4.Enabled AndAlso frm.UserAct.Text.EndsWith("Actions"))

            ' The counter's closing record: the counted cash against the opening, for the cash account.
            Dim rec = VTable("SELECT ConUsrOpeningBalance, ConUsrBalance, ConUsrBranch FROM CounterUserLogin WHERE ConUser = @p0 AND ConUsrLedger = @p3 AND ConUsrClossingBalance = @p1 AND ConUsrDate = @p2", User, closing, Date.Today, cashLedger)
            Assert.Equal(1, rec.Rows.Count)
            Assert.Equal(100D, CDec(rec.Rows(0)("ConUsrOpeningBalance")))
            Assert.Equal(closing - 100D, CDec(rec.Rows(0)("ConUsrBalance")))
            Assert.Equal(Branch, CStr(rec.Rows(0)("ConUsrBranch")))

            ' The day's cash by voucher: the POS row holds the day's POS cash debits, this sale's included.
            Dim posDr = CDec(VTable("SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = @p2 AND LedBranch = @p0 AND LedVoucherName = 'POS' AND LedDate = @p1", Branch, Date.Today, cashLedger).Rows(0)(0))
            Assert.True(posDr >= 200D)
            Dim posRow = frm.CounterClossingDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) Convert.ToString(r.Cells(0).Value) = "POS")
            Assert.Equal(posDr, CDec(posRow.Cells(2).Value))
            ' The system's cash balance at the day's end.
            Dim bal = VTable("SELECT SUM(LedDr) - SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @p2 AND LedBranch = @p0 AND LedDate <= @p1", Branch, Date.Today, cashLedger).Rows(0)(0)
            Assert.Equal(CDec(bal), CDec(Val(frm.balancetxt.Text)))
            ' The day's sales by voucher: the POS total includes this bill.
            Dim posTotal = CDec(VTable("SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSVoucherName = 'POS' AND MSBranch = @p0 AND MSDate = @p1", Branch, Date.Today).Rows(0)(0))
            Dim trRow = frm.CounterTrSummaryDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) Convert.ToString(r.Cells(0).Value) = "POS")
            Assert.Equal(posTotal, CDec(trRow.Cells(2).Value))
            Assert.Empty(Errors)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

End Class
