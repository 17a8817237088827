' Area C: a voucher built from an earlier document through the import form (C13), and a saved
' voucher found through the voucher screen's search form and opened again (C14).
Public Class ImportSearchTests

    Private Function OpenSales() As MainTransaction2
        Return OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
    End Function

    ' The item names in the voucher screen's grid, in line order.
    Private Function GridItems(frm As MainTransaction2) As List(Of String)
        Dim grid = frm.TransactionsTBLDataGridView
        Dim col = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "MItemName").Index
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(col).Value)).ToList()
    End Function

    ' C13: a Sales Order with two lines is saved; a new Sales voucher for the same customer opens
    ' "Import From Other Transactions", lists the customer's open orders, takes all lines of this
    ' order and processes them: the lines arrive in the grid, are saved with the Sales voucher at
    ' its stock location, and the order is marked Imported.
    <Fact>
    Public Sub SalesOrderLinesAreImportedIntoSalesVoucher()
        Dim item1 = NewItem(40, 100)
        Dim item2 = NewItem(10, 25)
        ' The customer's name holds an apostrophe.
        Dim party = NewParty("Customer")
        VExec("UPDATE LedgerHeadTbl SET LedName = @p0 WHERE LedName = @p1", party & "'s", party)
        party &= "'s"
        StockIn(item1, 10)
        StockIn(item2, 10)
        Dim frm = OpenVoucher(Function(m) m.SalesOrderToolStripMenuItem, "Sales Order")
        Try
            AddLine(frm, item1, 2)
            AddLine(frm, item2, 3)
            frm.PartyMain.Text = party
            SaveVoucher(frm)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
        Dim order = SavedHeads("Sales Order", party)
        Assert.Equal(1, order.Rows.Count)
        Dim orderNo = CInt(order.Rows(0)("MSInvNo"))

        frm = OpenSales()
        Dim imp = Global.DordaFen.My.MyProject.Forms.ImportingFrm
        Try
            frm.PartyMain.Text = party
            frm.ImportFromOtherTransactionsToolStripMenuItem.PerformClick()
            Pump(3, Function() imp.Visible)
            imp.ComboBox1.Text = "Sales Order"
            imp.RadioButton1.Checked = True
            imp.searchbtn.PerformClick()
            Dim heads = imp.TransactionSingleTBLDataGridView
            Pump(3, Function() heads.RowCount > 0)
            Dim row = heads.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CInt(r.Cells(2).Value) = orderNo)
            Assert.True(row IsNot Nothing, "order not listed: " & String.Join(" | ", Messages))
            heads.CurrentCell = row.Cells(1)
            Pump(3, Function() imp.TransactionsTBLDataGridView1.RowCount = 2)
            Assert.Equal(2, imp.TransactionsTBLDataGridView1.RowCount)
            imp.SelectAllBtn.PerformClick()
            imp.ProcessBtn.PerformClick()
            Pump(3, Function() frm.TransactionsTBLDataGridView.RowCount = 2)
            Assert.True(frm.TransactionsTBLDataGridView.RowCount = 2, "lines not imported: " & String.Join(" | ", Messages) & " / " & String.Join(" | ", Errors))
            Assert.Equal({item1, item2}, GridItems(frm).ToArray())
            SaveVoucher(frm)
        Finally
            If imp.Visible Then imp.Close()
            frm.Close()
            Pump(0.5)
        End Try
        Dim lines = SavedLines("Sales", party)
        Assert.Equal(2, lines.Rows.Count)
        Assert.Equal(item1, CStr(lines.Rows(0)("MItemName")))
        Assert.Equal(2D, CDec(lines.Rows(0)("MQtyOUT")))
        Assert.Equal(item2, CStr(lines.Rows(1)("MItemName")))
        Assert.Equal(3D, CDec(lines.Rows(1)("MQtyOUT")))
        ' The imported lines take the voucher's stock location, as lines added by hand do.
        Assert.Equal({"<Default>", "<Default>"}, lines.Rows.Cast(Of DataRow)().Select(Function(r) r("MStkLocation").ToString()).ToArray())
        Assert.Equal(275D, CDec(SavedHeads("Sales", party).Rows(0)("MSNetTotal")))
        Assert.Equal("Imported", CStr(VTable("SELECT MSProcessStatus FROM TransactionSingleTBL WHERE MSParyt = @p0 AND MSVoucherName = 'Sales Order' AND MSBranch = @p1", party, Branch).Rows(0)(0)))
    End Sub

    ' C14: a saved Sales voucher is found through the voucher screen's search form (All dates),
    ' picked and opened: the voucher screen loads it for altering with its number and line.
    <Fact>
    Public Sub SavedVoucherIsFoundThroughSearchFormAndOpened()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 10)
        Dim frm = OpenSales()
        Try
            AddLine(frm, item, 2)
            frm.PartyMain.Text = party
            SaveVoucher(frm)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
        Dim number = CInt(SavedHeads("Sales", party).Rows(0)("MSInvNo"))

        frm = OpenSales()
        Dim search = Global.DordaFen.My.MyProject.Forms.SearchVoucherFrm
        Try
            frm.SearchVoucherBtn.PerformClick()
            Pump(3, Function() search.Visible)
            search.AllBttn.PerformClick()
            Dim grid = search.TransactionSingleTBLDataGridView
            Pump(3, Function() grid.RowCount > 0)
            Dim row = grid.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) Not IsDBNull(r.Cells(1).Value) AndAlso CInt(r.Cells(1).Value) = number)
            Assert.True(row IsNot Nothing, "voucher not listed: " & String.Join(" | ", Messages))
            grid.CurrentCell = row.Cells(1)
            search.OpenBtn.PerformClick()
            Pump(5, Function() frm.Alter.Checked AndAlso frm.PartyMain.Text = party AndAlso frm.TransactionsTBLDataGridView.RowCount > 0)
            Assert.False(search.Visible)
            Assert.True(frm.Alter.Checked, "voucher not loaded for altering: " & String.Join(" | ", Messages))
            Assert.Equal(number.ToString(), frm.VcNoTxt.Text)
            Assert.Equal(party, frm.PartyMain.Text)
            Assert.Equal({item}, GridItems(frm).ToArray())
        Finally
            If search.Visible Then search.Close()
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

End Class
