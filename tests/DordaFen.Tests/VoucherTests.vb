' Area C (sales and purchase documents): the voucher screen MainTransaction2 opened
' from the main menu, lines entered, saved, and the voucher read back from the company database.
Public Class VoucherTests

    ' Opens the voucher from its menu item, enters the lines (item, quantity) and the party, and
    ' saves it; returns the messages the program showed.
    Private Function EnterAndSave(menu As String, title As String, party As String, ParamArray lines As Tuple(Of String, Decimal)()) As List(Of String)
        Dim frm = OpenVoucher(Function(m) CType(m.GetType().GetProperty(menu, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(m), ToolStripMenuItem), title)
        Try
            For Each l In lines
                AddLine(frm, l.Item1, l.Item2)
            Next
            Assert.Equal(lines.Length, frm.TransactionsTBLDataGridView.RowCount)
            frm.PartyMain.Text = party
            SaveVoucher(frm)
            Return Messages.ToList()
        Finally
            frm.Close()
            Pump(0.5)
        End Try
    End Function

    Private Function Line(item As String, qty As Decimal) As Tuple(Of String, Decimal)
        Return Tuple.Create(item, qty)
    End Function

    ' C1: a Sales voucher with two item lines and a customer, paid in cash: the lines
    ' take the retail price and go out of stock, the header holds the net amount, and the ledger
    ' credits Sales and debits the cash side.
    <Fact>
    Public Sub SalesVoucherWithTwoLinesAndPartyIsSavedAndPosted()
        Dim item1 = NewItem(40, 100)
        Dim item2 = NewItem(10, 25)
        Dim party = NewParty("Customer")
        StockIn(item1, 10)
        StockIn(item2, 10)
        EnterAndSave("SalesToolStripMenuItem", "Sales", party, Line(item1, 2), Line(item2, 3))
        Dim lines = SavedLines("Sales", party)
        Assert.Equal(2, lines.Rows.Count)
        Assert.Equal(item1, CStr(lines.Rows(0)("MItemName")))
        Assert.Equal(100D, CDec(lines.Rows(0)("MRate")))
        Assert.Equal(2D, CDec(lines.Rows(0)("MQtyOUT")))
        Assert.Equal(3D, CDec(lines.Rows(1)("MQtyOUT")))
        Dim head = SavedHeads("Sales", party)
        Assert.Equal(1, head.Rows.Count)
        Assert.Equal(275D, CDec(head.Rows(0)("MSNetTotal")))
        Assert.Equal("Cash", CStr(head.Rows(0)("MSModeOfPayment")))
        Dim ledger = LedgerRows("Sales", CInt(head.Rows(0)("MSInvNo")))
        Assert.Equal(275D, ledger("Sales").Item2)
        Assert.Equal(275D, ledger(party).Item1)
        ' The cash side: the company's Cash ledger, the first the payment panel offers, debits the bill.
        Assert.Equal(275D, ledger("Cash").Item1)
    End Sub

    ' G6: a cash Sales voucher dated on the lock date of the Cash ledger's statement is refused at
    ' any time of day (the voucher date carries the time, the lock date does not), and nothing is saved.
    <Fact>
    Public Sub SaleOnTheCashLockDateIsRefused()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 10)
        VExec("UPDATE LedgerHeadTbl SET LedStatementLockStatus = 'Locked', LedStatementLockDate = @p0 WHERE LedName = 'Cash'", Date.Today)
        Try
            Dim msgs = EnterAndSave("SalesToolStripMenuItem", "Sales", party, Line(item, 1))
            Assert.Contains("Cant save on this date, Statement locked on this account.", msgs)
            Assert.Equal(0, SavedLines("Sales", party).Rows.Count)
        Finally
            VExec("UPDATE LedgerHeadTbl SET LedStatementLockStatus = NULL, LedStatementLockDate = NULL WHERE LedName = 'Cash'")
        End Try
    End Sub

    ' Saving a voucher without lines is refused with the program's own message.
    <Fact>
    Public Sub EmptyVoucherIsRefused()
        Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Try
            ' Ctrl+Q (to the line's quantity) on the empty bill moves nowhere.
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {New KeyEventArgs(Keys.Control Or Keys.Q)})
            frm.SaveButn.PerformClick()
            Pump(1)
            Assert.Contains("Cant Save without entries.", Messages)
            Assert.False(frm.GrpMOP.Visible)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

    ' C1: with negative stock set to Reject, a sale of more than the stock on hand is refused
    ' and nothing is saved.
    <Fact>
    Public Sub SaleBeyondStockIsRefused()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 1)
        Dim msgs = EnterAndSave("SalesToolStripMenuItem", "Sales", party, Line(item, 2))
        Assert.Contains("Stock level is zero or negative. This transaction cannot be processed.", msgs)
        Assert.Equal(0, SavedLines("Sales", party).Rows.Count)
    End Sub

    ' C9: a Purchase from a supplier, paid in cash: the line takes the cost price and comes into
    ' stock, and the ledger debits Purchase and credits the cash side.
    <Fact>
    Public Sub PurchaseIsSavedIntoStock()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Supplier")
        EnterAndSave("PurchaseToolStripMenuItem", "Purchase", party, Line(item, 5))
        Dim lines = SavedLines("Purchase", party)
        Assert.Equal(1, lines.Rows.Count)
        Assert.Equal(40D, CDec(lines.Rows(0)("MRate")))
        Assert.Equal(5D, CDec(lines.Rows(0)("MQtyIN")))
        Assert.Equal(0D, CDec(lines.Rows(0)("MQtyOUT")))
        Dim head = SavedHeads("Purchase", party)
        Assert.Equal(200D, CDec(head.Rows(0)("MSNetTotal")))
        Dim ledger = LedgerRows("Purchase", CInt(head.Rows(0)("MSInvNo")))
        Assert.True(ledger.ContainsKey(party))
        Assert.Equal(200D, ledger("Purchase").Item1)
        Assert.Contains(ledger, Function(r) r.Key <> party AndAlso r.Value.Item1 = 0D AndAlso r.Value.Item2 = 200D)
    End Sub

    ' C3: a Sales Return takes the goods back into stock at the retail price.
    <Fact>
    Public Sub SalesReturnIsSavedIntoStock()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        EnterAndSave("SalesReturnToolStripMenuItem", "Sales Return", party, Line(item, 1))
        Dim lines = SavedLines("Sales Return", party)
        Assert.Equal(1, lines.Rows.Count)
        Assert.Equal(1D, CDec(lines.Rows(0)("MQtyIN")))
        Assert.Equal(100D, CDec(lines.Rows(0)("MNetTotal")))
        Assert.Equal(1, SavedHeads("Sales Return", party).Rows.Count)
    End Sub

    ' C10: a Purchase Return sends the goods back out of stock at cost.
    <Fact>
    Public Sub PurchaseReturnIsSavedOutOfStock()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Supplier")
        StockIn(item, 5)
        EnterAndSave("PurchaseReturnToolStripMenuItem", "Purchase Return", party, Line(item, 2))
        Dim lines = SavedLines("Purchase Return", party)
        Assert.Equal(1, lines.Rows.Count)
        Assert.Equal(2D, CDec(lines.Rows(0)("MQtyOUT")))
        Assert.Equal(80D, CDec(lines.Rows(0)("MNetTotal")))
    End Sub

    ' C4, C5, C6, C11: quotation, proforma invoice, sales order and purchase order are saved
    ' with their lines but move no stock and post no ledger rows.
    <Theory>
    <InlineData("QuotationToolStripMenuItem", "Quotation", "Customer")>
    <InlineData("ProformaInvoiceToolStripMenuItem", "Proforma Invoice", "Customer")>
    <InlineData("SalesOrderToolStripMenuItem", "Sales Order", "Customer")>
    <InlineData("PurchaseOrderToolStripMenuItem", "Purchase Order", "Supplier")>
    Public Sub DocumentWithoutStockEffectIsSaved(menu As String, title As String, kind As String)
        Dim item = NewItem(40, 100)
        Dim party = NewParty(kind)
        EnterAndSave(menu, title, party, Line(item, 3))
        Dim lines = SavedLines(title, party)
        Assert.Equal(1, lines.Rows.Count)
        Assert.Equal(3D, CDec(lines.Rows(0)("MQty")))
        Assert.Equal(0D, CDec(lines.Rows(0)("MQtyIN")))
        Assert.Equal(0D, CDec(lines.Rows(0)("MQtyOUT")))
        Dim head = SavedHeads(title, party)
        Assert.Equal(1, head.Rows.Count)
        Assert.Empty(LedgerRows(title, CInt(head.Rows(0)("MSInvNo"))).Where(Function(r) r.Key = party))
    End Sub

    ' C7, C8: a delivery note and a job card take the goods out of stock.
    <Theory>
    <InlineData("DeliveryNoteToolStripMenuItem", "Delivery Note")>
    <InlineData("JobCardToolStripMenuItem", "Job Card")>
    Public Sub DocumentIssuingGoodsIsSavedOutOfStock(menu As String, title As String)
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 5)
        EnterAndSave(menu, title, party, Line(item, 2))
        Dim lines = SavedLines(title, party)
        Assert.Equal(1, lines.Rows.Count)
        Assert.Equal(2D, CDec(lines.Rows(0)("MQtyOUT")))
        Assert.Equal(1, SavedHeads(title, party).Rows.Count)
    End Sub

    ' C12: a receipt note brings the goods into stock at cost.
    <Fact>
    Public Sub ReceiptNoteIsSavedIntoStock()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Supplier")
        EnterAndSave("ReceiptNoteToolStripMenuItem", "Receipt Note", party, Line(item, 4))
        Dim lines = SavedLines("Receipt Note", party)
        Assert.Equal(1, lines.Rows.Count)
        Assert.Equal(4D, CDec(lines.Rows(0)("MQtyIN")))
        Assert.Equal(160D, CDec(lines.Rows(0)("MNetTotal")))
    End Sub

    ' C1, weighing scale on (identifier 21, 5 PLU and 5 weight digits, so a scale barcode is 12
    ' long): a scanned item barcode of 11 characters is an ordinary barcode, added as a line of 1.
    <Fact>
    Public Sub ShortItemBarcodeIsAddedWithTheScaleOn()
        Dim item = NewItem(40, 100)
        Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Dim main = Global.DordaFen.My.MyProject.Forms.MdiMainFrm
        Dim boxes As Control() = {main.WeighingScaleStatusComboBox, main.WScaleWeightIdendificationTextBox, main.WScaleBarcodeDigitsTextBox, main.WScaleWeightDigitsTextBox, main.WScaleWeightFractionTextBox}
        Dim old = boxes.Select(Function(b) b.Text).ToArray()
        Try
            For i = 0 To boxes.Length - 1 : boxes(i).Text = {"Enable", "21", "5", "5", "1000"}(i) : Next
            frm.ItemSearchModeComboBox.Text = "Barcode Scan"
            ' NewItem's barcode is its code, "T" and 10 characters.
            frm.SearchText2.Text = item.Substring(5)
            Pump(3, Function() frm.ItemHeadTblDataGridView.CurrentRow IsNot Nothing AndAlso CStr(frm.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value) = item)
            frm.AddBtn.PerformClick()
            Pump(1)
            Assert.Equal(1, frm.TransactionsTBLDataGridView.RowCount)
            Assert.Equal(item, CStr(frm.TransactionsTBLDataGridView.Rows(0).Cells(15).Value))
            Assert.Equal(1D, CDec(frm.TransactionsTBLDataGridView.Rows(0).Cells(28).Value))
        Finally
            For i = 0 To boxes.Length - 1 : boxes(i).Text = old(i) : Next
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

End Class
