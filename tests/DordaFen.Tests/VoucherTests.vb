' Area C (sales and purchase documents) and issue 8: the voucher screen MainTransaction2 opened
' from the main menu, lines entered, saved, and the voucher read back from the company database.
Public Class VoucherTests

    ' Issue 8 / C1: a Sales voucher with two item lines and a customer, saved as cash.
    <Fact>
    Public Sub SalesVoucherWithTwoLinesAndPartyIsSavedAndPosted()
        Dim item1 = NewItem(40, 100)
        Dim item2 = NewItem(10, 25)
        Dim party = NewParty("Customer")
        Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Try
            Assert.Equal("Retail Price", frm.PricelistCombo.Text)
            AddLine(frm, item1, 2)
            AddLine(frm, item2, 3)
            Assert.Equal(2, frm.TransactionsTBLDataGridView.RowCount)
            frm.PartyMain.Text = party
            frm.SaveButn.PerformClick()
            Pump(1)
            frm.CashSaveBtn.PerformClick()
            Pump(2)
            Dim lines = VTable("SELECT MItemName, MQty, MRate, MQtyOUT, MInvNo FROM TransactionsTBL WHERE MParty = @p0 AND MVoucherName = 'Sales' ORDER BY MSlNo", party)
            Assert.Equal(2, lines.Rows.Count)
            Assert.Equal(item1, CStr(lines.Rows(0)("MItemName")))
            Assert.Equal(2D, CDec(lines.Rows(0)("MQtyOUT")))
            Dim head = VTable("SELECT MSInvNo FROM TransactionSingleTBL WHERE MSParyt = @p0 AND MSVoucherName = 'Sales'", party)
            Assert.Equal(1, head.Rows.Count)
            Dim ledger = VTable("SELECT LedLedgerName, LedDr, LedCr FROM LedgerMainTBL WHERE LedVoucherName = 'Sales' AND LedVoucherNumber = @p0 AND LedBranch = @p1", CInt(head.Rows(0)("MSInvNo")), Branch)
            Assert.NotEmpty(ledger.Rows)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

    ' Issue 8: saving a voucher without lines is refused with the program's own message.
    <Fact>
    Public Sub EmptyVoucherIsRefused()
        Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Try
            frm.SaveButn.PerformClick()
            Pump(1)
            Assert.Contains("Cant Save without entries.", Messages)
            Assert.False(frm.GrpMOP.Visible)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

End Class
