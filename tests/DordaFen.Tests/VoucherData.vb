' SQL helpers of the sales, purchase and inventory tests, which run on what a new company holds
' (TestData).
Public Module VoucherData
    Public Sub VExec(sql As String, ParamArray values As Object())
        Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function VTable(sql As String, ParamArray values As Object()) As DataTable
        Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim t As New DataTable()
            Using da As New SqlDataAdapter(cmd)
                da.Fill(t)
            End Using
            Return t
        End Using
    End Function
End Module

' Items and parties with unique names, and the voucher screen opened as the main menu opens it.
Public Module VoucherHelpers
    ' A stock item (GOODS, no unit conversion, continued) with the given cost and sale rate; returns its name.
    Public Function NewItem(cost As Decimal, sale As Decimal) As String
        Dim code = "T" & Guid.NewGuid().ToString("N").Substring(0, 10)
        Dim name = "Item " & code
        VExec("INSERT INTO ItemHeadTbl (ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchaseVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemBatchStatus, ItemContinuation, ItemAnywareSearch, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemLastCost, ItemAverageCost, ItemLandingCost, ItemSection, ItemServiceReminder, ItemServiceRemindDays, ItemDueTittle, ItemWarranty, ItemCountryOfOrigin, ItemAddons, ItemSupplier, ItemRebatePer, ItemMinMaxStatus, ItemMinRate, ItemMaxRate) " &
              "VALUES (@p0, @p0, @p1, @p1, 'GOODS', 'Nos', 'Conversion Disabled', 'General', 'General', 'General', @p2, @p3, @p3, @p3, 'Standard', 0, 0, 0, 0, 0, 0, 0, '', 0, 'Active', 0, 'Disable', 'Continue', @p0, @p3, @p3, @p3, @p3, @p3, @p2, @p2, @p2, '', 'Disabled', '0', '', '', '', 'Disable', '', 0, 'Disable', 0, 0)",
              name, code, cost, sale)
        Return name
    End Function

    ' A party ledger (customer or supplier); returns its name.
    Public Function NewParty(kind As String) As String
        Dim name = kind & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim under = If(kind = "Customer", "Sundry Debtors", "Sundry Creditors")
        VExec("INSERT INTO LedgerHeadTbl (LedName, LedLedgerType, LedgerUnder, LedAccountSpecific, LedAct, LedStatementLockStatus, LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit, LedCreditDaysPermission) VALUES (@p0, @p1, @p2, @p1, 'Active', '', 0, 'Allow', 0, 'Allow')", name, kind, under)
        Return name
    End Function

    ' Opens MainTransaction2 from the main menu item (as a user clicks Transactions > title) and
    ' waits until its settings timer has filtered this title's voucher setting.
    Public Function OpenVoucher(menuItem As Func(Of MdiMainFrm, ToolStripMenuItem), title As String) As MainTransaction2
        Dim main = MainWindow.Open()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        ' The classic home screen (MenueFrm) opens the Sales voucher itself and hides the main window.
        Pump(2, Function() forms.MainTransaction2.Visible)
        If forms.MainTransaction2.Visible Then forms.MainTransaction2.Close() : Pump(0.5)
        main.Show()
        Messages.Clear()
        menuItem(main).PerformClick()
        Dim frm = forms.MainTransaction2
        Pump(5, Function() frm.TittleHead.Text = title AndAlso frm.VoucherSettingTBLDataGridView.CurrentRow IsNot Nothing AndAlso CStr(frm.VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value) = title)
        Pump(0.5)
        Return frm
    End Function

    ' Types the item's name in the search box and clicks Add, as a user picks an item, then types the quantity.
    Public Sub AddLine(frm As MainTransaction2, item As String, qty As Decimal)
        frm.ItemSearchModeComboBox.Text = "Item Name Search"
        frm.SearchText2.Text = item
        Pump(3, Function() frm.ItemHeadTblDataGridView.CurrentRow IsNot Nothing AndAlso CStr(frm.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value) = item)
        Dim before = frm.TransactionsTBLDataGridView.RowCount
        frm.AddBtn.PerformClick()
        Pump(3, Function() frm.TransactionsTBLDataGridView.RowCount > before)
        ' The quantity is typed into the line's Qty cell, as a user edits the grid.
        Dim grid = frm.TransactionsTBLDataGridView
        grid.CurrentCell = grid.CurrentRow.Cells(28)
        grid.BeginEdit(True)
        grid.EditingControl.Text = qty.ToString()
        grid.EndEdit()
        Pump(0.2)
    End Sub

    ' Clicks Save and then, in the payment panel, the save button of the payment mode (Cash for
    ' sales and purchases; vouchers without payment save with None).
    Public Sub SaveVoucher(frm As MainTransaction2)
        frm.SaveButn.PerformClick()
        Pump(1)
        If frm.MOPCashBtn.Enabled Then frm.CashSaveBtn.PerformClick() Else frm.NoneSaveBtn.PerformClick()
        Pump(2)
    End Sub

    ' The lines a voucher of this title saved for the party, in line order.
    Public Function SavedLines(title As String, party As String) As DataTable
        Return VTable("SELECT MItemName, MQty, MRate, MQtyIN, MQtyOUT, MNetTotal, MInvNo, MStkLocation FROM TransactionsTBL WHERE MParty = @p0 AND MVoucherName = @p1 AND MBranch = @p2 ORDER BY MSlNo", party, title, Branch)
    End Function

    ' The header rows a voucher of this title saved for the party.
    Public Function SavedHeads(title As String, party As String) As DataTable
        Return VTable("SELECT MSInvNo, MSModeOfPayment, MSNetTotal FROM TransactionSingleTBL WHERE MSParyt = @p0 AND MSVoucherName = @p1 AND MSBranch = @p2", party, title, Branch)
    End Function

    ' The ledger rows a voucher posted: ledger name -> (Dr, Cr).
    Public Function LedgerRows(title As String, number As Integer) As Dictionary(Of String, Tuple(Of Decimal, Decimal))
        Dim rows As New Dictionary(Of String, Tuple(Of Decimal, Decimal))
        For Each r As DataRow In VTable("SELECT LedLedgerName, LedDr, LedCr FROM LedgerMainTBL WHERE LedVoucherName = @p0 AND LedVoucherNumber = @p1 AND LedBranch = @p2", title, number, Branch).Rows
            rows(CStr(r(0))) = Tuple.Create(CDec(r(1)), CDec(r(2)))
        Next
        Return rows
    End Function

    ' Stock on hand for an item at the default location of the branch (an opening stock line).
    Public Sub StockIn(item As String, qty As Decimal)
        VExec("INSERT INTO TransactionsTBL (MVoucherName, MVoucherType, MInvNo, MBranch, MItemName, MItemCode, MStkLocation, MQty, MQtyIN, MQtyOUT, MDate) " &
              "SELECT 'Opening Stock', 'Opening Stock', 0, @p0, ItemName, ItemCode, '<Default>', @p2, @p2, 0, @p3 FROM ItemHeadTbl WHERE ItemName = @p1",
              Branch, item, qty, Date.Today)
    End Sub
End Module
