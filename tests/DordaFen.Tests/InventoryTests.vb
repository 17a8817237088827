' Area D (inventory movements): stock vouchers of MainTransaction2 opened from the main menu,
' saved, and their stock lines read back from the company database.
Public Class InventoryTests

    ' D1, D2: opening stock and stock adjustments IN/OUT save their line with the quantity into
    ' or out of stock.
    <Theory>
    <InlineData("OpeningStockToolStripMenuItem", "Opening Stock", True)>
    <InlineData("StockAdjustmentINToolStripMenuItem", "Stock Adjustment IN", True)>
    <InlineData("StockAdjustmentOUTToolStripMenuItem", "Stock Adjustment OUT", False)>
    Public Sub StockVoucherMovesStock(menu As String, title As String, stockIn As Boolean)
        Dim item = NewItem(40, 100)
        If Not stockIn Then VoucherHelpers.StockIn(item, 5)
        Dim frm = OpenVoucher(Function(m) CType(m.GetType().GetProperty(menu, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(m), ToolStripMenuItem), title)
        Try
            AddLine(frm, item, 3)
            SaveVoucher(frm)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
        Dim lines = VTable("SELECT MQtyIN, MQtyOUT, MStkLocation FROM TransactionsTBL WHERE MItemName = @p0 AND MVoucherName = @p1 AND MBranch = @p2", item, title, Branch)
        Assert.Equal(1, lines.Rows.Count)
        Assert.Equal(If(stockIn, 3D, 0D), CDec(lines.Rows(0)("MQtyIN")))
        Assert.Equal(If(stockIn, 0D, 3D), CDec(lines.Rows(0)("MQtyOUT")))
        Assert.Equal("<Default>", CStr(lines.Rows(0)("MStkLocation")))
    End Sub

End Class
