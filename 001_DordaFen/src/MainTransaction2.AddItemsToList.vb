' Turns the item found by the last lookup into a new line of the transaction grid, or hands it to
' a group-item or finished-goods form instead. Two near-identical paths run, chosen by whether
' HeavyItemListTxt reads "Manage Heavy Item List"; they differ in how a batch code is resolved to
' an item and in whether the item grid is unbound afterwards. A new line is filled by fixed cell
' index from four sources: the item grid, the selected unit conversion row, the current batch row
' in DataGridView3 and the current voucher setting row. Tax, price, discount, cost and quantity
' are then set, and CalculateValues runs last. BatchScanTemp carries a "BATCH" marker from the
' batch lookup to the line-filling steps and is cleared once the line is added.
Imports System.Data.SqlClient

Partial Public Class MainTransaction2
    Inherits Form

    ''' <summary>
    ''' Each call handles at most one lookup result: it adds a single line, opens one of the two
    ''' helper forms, or shows the empty-result message, and then opens add-ons when the item's cell
    ''' 41 reads "Enable". It reads CurrentRow of several grids without checking for Nothing. So the
    ''' item grid and the voucher setting grid must each have a current row before the call, and so
    ''' must the unit conversion and batch grids on the paths that use them.
    ''' </summary>
    Private Function AddItemsToList() As String

        ' With the heavy item list text, a batch code is resolved by re-querying ItemHeadTbl by
        ' the batch's barcode, and the item grid is unbound at the end so that each lookup result
        ' is used once. The Else path further down keeps the item grid bound and reads the batch
        ' from BatchHead itself.
        If HeavyItemListTxt.Text = "Manage Heavy Item List" Then

            ' Batch mode is only resolved here when DataGridView3 already holds rows. If it is
            ' empty, the mode stays "Batch Code Scan", which is not in the mode list below, so no
            ' line is added and only the add-ons check runs.
            If ItemSearchModeComboBox.Text = "Batch Code Scan" Then

                ' DataGridView3 is not filled in this path. Its current row is taken as the
                ' scanned batch, and each later batch section reads that same row.
                If DataGridView3.RowCount <> 0 Then
                    ItemSearchModeComboBox.Text = "Barcode Scan"
                    ' In the batch grid's current row, cell 5 holds the barcode used to find the
                    ' item. The search box is overwritten with it, so the ItemHeadTbl query and
                    ' the later merge comparison against line cell 18 both use that barcode
                    ' instead of the typed batch code.
                    SearchText2.Text = DataGridView3.CurrentRow.Cells(5).Value
                    ' Later sections test this marker to take line cells 24, 25 and 63, the costs
                    ' and the rates from DataGridView3 rather than from the item head. The end of
                    ' this method resets it.
                    BatchScanTemp.Text = "BATCH"
                    ' Unbinding first discards the previous lookup result, so the grid shows only
                    ' what the barcode query returns. An unknown barcode leaves the grid with zero
                    ' rows and leads to the message below.
                    ItemHeadTblDataGridView.DataSource = Nothing


                    ' The Using block closes con2 on exit. The connection is never opened
                    ' explicitly, because SqlDataAdapter.Fill opens a closed connection for the
                    ' fill and closes it again.
                    Using con2 As New SqlConnection(MdiMainFrm.DTConText.Text)
                        ' TOP 1 keeps at most one row even if several items share the barcode. In
                        ' this column order: 1 ItemName, 3 ItemCode, 4 ItemBarcode, 5 ItemMode, 7
                        ' ItemUnitConv, 11 to 14 cost, sale, wholesale and MRP rates, 17 and 18
                        ' purchase and sales VAT, 19 to 22 SGST, CGST, IGST and CESS, 27 discount,
                        ' 36 to 40 PriceList01 to 05, 41 ItemAddons, 44 to 46 last, average and
                        ' landing cost. These match the cell indexes read below.
                        Dim cmd2 As New SqlCommand("
                                SELECT TOP 1 ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchaseVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, ItemImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemFollowUp, ItemBatchStatus, ItemWarranty, ItemCountryOfOrigin, ItemSection, ItemServiceReminder, ItemServiceRemindDays, ItemDueTittle, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemAddons, ItemSupplier, ItemRebatePer, ItemLastCost, ItemAverageCost, ItemLandingCost 
                                FROM ItemHeadTbl 
                                WHERE ItemBarcode = @Search
                                ORDER BY ItemBarcode", con2)
                        ' The barcode goes in as a parameter, so quotes or other characters in it
                        ' are passed as data rather than as SQL text. AddWithValue types the
                        ' parameter as a string taken from SearchText2.
                        cmd2.Parameters.AddWithValue("@Search", SearchText2.Text)
                        Dim da2 As SqlDataAdapter
                        Dim dt2 As DataTable
                        dt2 = New DataTable
                        da2 = New SqlDataAdapter(cmd2)
                        da2.Fill(dt2)
                        ' The cell reads below take the item from this grid's CurrentRow, so the
                        ' row bound here is the one that becomes the new line.
                        ItemHeadTblDataGridView.DataSource = dt2
                    End Using

                End If

            End If


            ' Zero rows means the lookup found nothing. Either answer to the message leaves the
            ' transaction grid unchanged; only the search box state differs.
            If ItemHeadTblDataGridView.RowCount = 0 Then
                Beep()
                Dim response As Integer
                ' Display message.
                response = MsgBox("There are no items. Continue anyway?", vbYesNo Or vbCritical Or vbDefaultButton2, "Error")
                If response = vbNo Then    ' User chose No.
                    Beep()
                Else
                    ' Choosing Yes clears the search box and puts focus back in it, ready for the
                    ' next scan or entry.
                    SearchText2.Text = ""
                    SearchText2.Focus()
                End If
            Else

                ' Cell 5 is ItemMode in the query's column order. A group item adds no line here;
                ' it is handed to GroupItemFrm together with the current search mode.
                If ItemHeadTblDataGridView.CurrentRow.Cells(5).Value = "GROUP ITEMS" Then
                    ' TopMost keeps the form above this one. Show comes before the fields are set,
                    ' and Timer1 is enabled only after ItemCode and SearchSelection are written,
                    ' so the form's timer starts with both values in place.
                    GroupItemFrm.TopMost = True
                    GroupItemFrm.Show()
                    ' Cell 3 is ItemCode in the query's column order. It is the only item field
                    ' passed to the form; the rest of the row stays in this grid.
                    GroupItemFrm.ItemCode.Text = ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
                    GroupItemFrm.SearchSelection.Text = ItemSearchModeComboBox.Text
                    GroupItemFrm.Timer1.Enabled = True
                ElseIf ItemHeadTblDataGridView.CurrentRow.Cells(5).Value = "FINISHED GOODS" And VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then
                    FinishedGoodsFrm.TopMost = True
                    FinishedGoodsFrm.Show()
                    ' The form receives the item code and search mode the same way as the group
                    ' form, with its timer enabled last.
                    FinishedGoodsFrm.ItemCode.Text = ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
                    FinishedGoodsFrm.SearchSelection.Text = ItemSearchModeComboBox.Text
                    FinishedGoodsFrm.Timer1.Enabled = True
                Else
                    ' Only these eight search modes add a line. "Batch Code Scan" is not among
                    ' them, so a batch code that did not resolve to a barcode above adds nothing.
                    If _
(ItemSearchModeComboBox.Text = "Item Name Search" Or ItemSearchModeComboBox.Text = "Anywhere Search" Or _
 ItemSearchModeComboBox.Text = "Item Code Smart Search" Or ItemSearchModeComboBox.Text = "Item Code Search" Or _
 ItemSearchModeComboBox.Text = "Tax Class / HSN Search" Or ItemSearchModeComboBox.Text = "Barcode Scan" Or _
 ItemSearchModeComboBox.Text = "Def Language Search" Or ItemSearchModeComboBox.Text = "Description Search" And ItemHeadTblDataGridView.RowCount <> 0) Then


                        ' AddNew on the binding source creates the line and moves the position to
                        ' it. This makes it the grid's current row, so every CurrentRow write
                        ' below lands on the new line until the barcode merge moves the current
                        ' cell.
                        If ItemHeadTblDataGridView.RowCount <> 0 Then
                            TransactionsTBLBindingSource.AddNew()
                            ' Every new line gets "Yes" in cells 118 and 119. Cells 1 to 13 and 76
                            ' copy the voucher header: title, voucher type from the voucher
                            ' setting row, voucher number, party, tax number, reference, date,
                            ' time, price list, employee, payment mode, user, branch and stock
                            ' location.
                            TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = "Yes"
                            TransactionsTBLDataGridView.CurrentRow.Cells(119).Value = "Yes"
                            TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TittleHead.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = VcNoTxt.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = PartyMain.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TaxNoTXT.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = ReferMain.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = DatePicMain.Value
                            ' "HH" is the 24-hour clock, so 14:30 is stored as "14:30" and 02:30
                            ' as "02:30".
                            TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TimePicMain.Value.ToString("HH:mm")
                            TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = PricelistCombo.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = EmployeeTxt.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = StkLocCombo.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MSModeOfPaymentComboBox.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = UserLbL.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text

                            ' This renumbers every row of the grid, not just the new one: the row
                            ' at index i gets serial i + 1 in cell 14. With two existing lines
                            ' plus the new one, the serials become 1, 2 and 3, even if earlier
                            ' lines were numbered differently before.
                            Dim intmain1 As Integer = 0, intcount1 As Integer
                            intcount1 = TransactionsTBLDataGridView.RowCount - 1
                            intmain1 = 0
                            While (intmain1 <= intcount1)
                                TransactionsTBLDataGridView.Rows(intmain1).Cells(14).Value = intmain1 + 1
                                intmain1 = intmain1 + 1
                            End While
                            ' Sorting on the serial column in ascending order makes display order
                            ' follow the serials just assigned. The merge step below depends on
                            ' this order when the last matching row in display order is taken as
                            ' the newest.
                            TransactionsTBLDataGridView.Sort(TransactionsTBLDataGridView.Columns(14), System.ComponentModel.ListSortDirection.Ascending)

                            ' Cell 7 is ItemUnitConv. With conversion disabled, the line uses the
                            ' item's own name, barcode and unit and its three stored costs.
                            If ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = "Conversion Disabled" Then
                                ' Line cells 15, 18 and 20 get ItemName, ItemBarcode and ItemUnit.
                                ' Cell 18 is the value the barcode merge compares with the search
                                ' box later.
                                TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = ItemHeadTblDataGridView.CurrentRow.Cells(6).Value

                                ' Cells 123, 125 and 127 take ItemLastCost, ItemAverageCost and
                                ' ItemLandingCost. The three checks that follow replace each one
                                ' with ItemCostRate (cell 11) when it is DBNull, Nothing or
                                ' evaluates to 0 under Val.
                                TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = ItemHeadTblDataGridView.CurrentRow.Cells(44).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = ItemHeadTblDataGridView.CurrentRow.Cells(45).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = ItemHeadTblDataGridView.CurrentRow.Cells(46).Value

                                ' Example: last cost DBNull, average cost 42 and landing cost "0",
                                ' with cost rate 40, end as 40, 42 and 40 in cells 123, 125 and
                                ' 127. Val reads only a leading number, so text that does not
                                ' start with a digit also counts as 0 and is replaced.
                                If IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(123).Value) OrElse TransactionsTBLDataGridView.CurrentRow.Cells(123).Value Is Nothing OrElse Val(TransactionsTBLDataGridView.CurrentRow.Cells(123).Value) = 0 Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                                End If

                                If IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(125).Value) OrElse TransactionsTBLDataGridView.CurrentRow.Cells(125).Value Is Nothing OrElse Val(TransactionsTBLDataGridView.CurrentRow.Cells(125).Value) = 0 Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                                End If

                                If IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(127).Value) OrElse TransactionsTBLDataGridView.CurrentRow.Cells(127).Value Is Nothing OrElse Val(TransactionsTBLDataGridView.CurrentRow.Cells(127).Value) = 0 Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                                End If

                            End If
                            ' With conversion enabled, the selected row of
                            ' UnitConvertionHeadDataGridView supplies the name, barcode and unit
                            ' instead. When that grid has no rows, neither this block nor the
                            ' disabled block runs, and cells 15, 18, 20 and the three cost cells
                            ' are not written here.
                            If _
                                ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = "Conversion Enabled" And _
                                UnitConvertionHeadDataGridView.RowCount <> "0" Then

                                ' The conversion row's cells 2, 3 and 4 take the place of the
                                ' item's name, barcode and unit. So cell 18 holds the unit's
                                ' barcode, which is what the merge later compares with the search
                                ' box.
                                TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(2).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(3).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(4).Value
                                ' The conversion row's cells 11, 12 and 13 are the three costs for
                                ' that unit. Any that is DBNull, Nothing or zero falls back to the
                                ' conversion row's cell 5, the same cell used below as its cost
                                ' price.
                                TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(11).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(12).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(13).Value
                                If IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(123).Value) OrElse TransactionsTBLDataGridView.CurrentRow.Cells(123).Value Is Nothing OrElse Val(TransactionsTBLDataGridView.CurrentRow.Cells(123).Value) = 0 Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(5).Value
                                End If

                                If IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(125).Value) OrElse TransactionsTBLDataGridView.CurrentRow.Cells(125).Value Is Nothing OrElse Val(TransactionsTBLDataGridView.CurrentRow.Cells(125).Value) = 0 Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(5).Value
                                End If

                                If IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(127).Value) OrElse TransactionsTBLDataGridView.CurrentRow.Cells(127).Value Is Nothing OrElse Val(TransactionsTBLDataGridView.CurrentRow.Cells(127).Value) = 0 Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(5).Value
                                End If

                            End If
                            ' These fields come from the item head whichever unit is chosen. In
                            ' the query's column order they are: other-language name, item code,
                            ' item mode, category, manufacturer, rack, country of origin, tax
                            ' class, section, service reminder flag and days, rebate and supplier.
                            ' Cell 121 always starts at 0.
                            TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = ItemHeadTblDataGridView.CurrentRow.Cells(2).Value

                            TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = ItemHeadTblDataGridView.CurrentRow.Cells(5).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = ItemHeadTblDataGridView.CurrentRow.Cells(8).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = ItemHeadTblDataGridView.CurrentRow.Cells(9).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = ItemHeadTblDataGridView.CurrentRow.Cells(10).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = ItemHeadTblDataGridView.CurrentRow.Cells(31).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = ItemHeadTblDataGridView.CurrentRow.Cells(15).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = ItemHeadTblDataGridView.CurrentRow.Cells(32).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = ItemHeadTblDataGridView.CurrentRow.Cells(33).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = ItemHeadTblDataGridView.CurrentRow.Cells(34).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = ItemHeadTblDataGridView.CurrentRow.Cells(43).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = 0
                            TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = ItemHeadTblDataGridView.CurrentRow.Cells(42).Value

                            'BATCH SCANNING
                            'BATCH SCANNING
                            'BATCH SCANNING
                            'BATCH SCANNING
                            If BatchScanTemp.Text = "BATCH" And DataGridView3.RowCount <> 0 Then
                                ' On a batch scan the batch row supplies cells 24, 25 and 63 of
                                ' the line. Its cells 14 and 15 also overwrite the three costs set
                                ' above, without any zero fallback: cells 123 and 125 both get
                                ' batch cell 14, and cell 127 gets batch cell 15.
                                TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = DataGridView3.CurrentRow.Cells(1).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = DataGridView3.CurrentRow.Cells(2).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(63).Value = DataGridView3.CurrentRow.Cells(6).Value

                                TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = DataGridView3.CurrentRow.Cells(14).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = DataGridView3.CurrentRow.Cells(14).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = DataGridView3.CurrentRow.Cells(15).Value
                            End If
                            'BATCH SCANNING
                            'BATCH SCANNING
                            'BATCH SCANNING
                            'BATCH SCANNING

                            If TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = "Enabled" Then
                                ' Cell 103 holds ItemServiceReminder and cell 104 holds
                                ' ItemServiceRemindDays. Example: a voucher on day 10 with 30
                                ' remind days sets NextDueCmb and cell 105 to day 40 of that
                                ' count. A blank day count gives Val 0, so the due date equals the
                                ' voucher date.
                                Dim ddays As Integer
                                ddays = Val(TransactionsTBLDataGridView.CurrentRow.Cells(104).Value)
                                NextDueCmb.Value = DatePicMain.Value.AddDays(ddays)
                                TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = NextDueCmb.Value
                            End If

                            ' Cell 106 takes ItemDueTittle for every item, whether or not the
                            ' reminder is enabled.
                            TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = ItemHeadTblDataGridView.CurrentRow.Cells(35).Value

                            ' Tax rates are set by the company tax type. Under VAT only cell 27
                            ' can be non-zero, and cells 37, 39, 41 and 43 are zeroed. A tax type
                            ' other than "VAT" or "GST" writes none of these five cells.
                            If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
                                If TaxModeCmb.Text = "Without Tax" Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                                Else

                                    ' Inward voucher types take the item's purchase VAT (cell 17).
                                    ' Sales Return is among them, so a returned sale is taxed like
                                    ' a purchase.
                                    If _
                                 VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or _
                                    VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or _
                                      VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or _
                                        VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" _
                                    Then

                                        TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = ItemHeadTblDataGridView.CurrentRow.Cells(17).Value
                                        TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"

                                    End If
                                    ' Outward voucher types take the item's sales VAT (cell 18).
                                    ' Purchase Return, Stock Transfer and Location Transfer are
                                    ' among them. A voucher type in neither list leaves all five
                                    ' tax cells unwritten on the new line.
                                    If _
                                 VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or _
                                 VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or _
                                 VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or _
                                 VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Or _
                                 VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" _
                                    Then

                                        TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = ItemHeadTblDataGridView.CurrentRow.Cells(18).Value
                                        TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                                    End If
                                End If

                            End If
                            ' Under GST, cell 27 is zeroed even with tax. Which GST cells are
                            ' filled depends on the transaction type and the business type
                            ' together.
                            If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                                If TaxModeCmb.Text = "Without Tax" Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                                Else
                                    TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                                    ' Same-state B to B puts SGST (item cell 19) in line cell 37
                                    ' and CGST (item cell 20) in cell 39. IGST and CESS stay 0.
                                    If GSTTType.Text = "INTRASTATE - SAME STATE" And GSTBusType.Text = "B to B" Then
                                        TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                                        TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                                        TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                                    End If
                                    ' Same-state B to C uses the same SGST and CGST split and adds
                                    ' ItemCESSPer (item cell 22) in cell 43. This is the only
                                    ' combination that fills cell 43.
                                    If GSTTType.Text = "INTRASTATE - SAME STATE" And GSTBusType.Text = "B to C" Then
                                        TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                                        TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                                        TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = ItemHeadTblDataGridView.CurrentRow.Cells(22).Value
                                    End If
                                    ' Across states only IGST (item cell 21) is used, in cell 41.
                                    ' No combination sets cells 37 to 43 for INTERSTATE with B to
                                    ' C, nor for any other text in the two boxes.
                                    If GSTTType.Text = "INTERSTATE - OTHER STATE" And GSTBusType.Text = "B to B" Then
                                        TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = ItemHeadTblDataGridView.CurrentRow.Cells(21).Value
                                        TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                                    End If
                                End If
                            End If
                            ' Cell 31 is the line rate, chosen by the price list box. On a batch
                            ' scan, the batch's cells 10 to 13 give cost, retail, wholesale and
                            ' MRP, and PriceList01 to 05 give 0. A price list text outside these
                            ' nine leaves cell 31 unwritten.
                            If BatchScanTemp.Text = "BATCH" And DataGridView3.RowCount <> 0 Then
                                If PricelistCombo.Text = "Cost Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = DataGridView3.CurrentRow.Cells(10).Value
                                If PricelistCombo.Text = "Retail Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = DataGridView3.CurrentRow.Cells(11).Value
                                If PricelistCombo.Text = "WholeSale Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = DataGridView3.CurrentRow.Cells(12).Value
                                If PricelistCombo.Text = "Maximum Retail Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = DataGridView3.CurrentRow.Cells(13).Value
                                If PricelistCombo.Text = "PriceList01" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                If PricelistCombo.Text = "PriceList02" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                If PricelistCombo.Text = "PriceList03" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                If PricelistCombo.Text = "PriceList04" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                If PricelistCombo.Text = "PriceList05" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0

                            Else
                                ' Without conversion the item head's rates are used, in query
                                ' order: cost 11, sale 12, wholesale 13, MRP 14, and PriceList01
                                ' to 05 from cells 36 to 40.
                                If ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = "Conversion Disabled" Then

                                    If PricelistCombo.Text = "Cost Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                                    If PricelistCombo.Text = "Retail Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
                                    If PricelistCombo.Text = "WholeSale Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
                                    If PricelistCombo.Text = "Maximum Retail Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(14).Value
                                    If PricelistCombo.Text = "PriceList01" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(36).Value
                                    If PricelistCombo.Text = "PriceList02" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(37).Value
                                    If PricelistCombo.Text = "PriceList03" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(38).Value
                                    If PricelistCombo.Text = "PriceList04" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(39).Value
                                    If PricelistCombo.Text = "PriceList05" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(40).Value

                                End If
                                If _
                                    ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = "Conversion Enabled" And _
                                    UnitConvertionHeadDataGridView.RowCount <> "0" Then
                                    ' A converted unit takes its rates from the conversion row's
                                    ' cells 5 to 8. The five price lists have no per-unit value
                                    ' there and give 0.
                                    If PricelistCombo.Text = "Cost Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(5).Value
                                    If PricelistCombo.Text = "Retail Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(6).Value
                                    If PricelistCombo.Text = "WholeSale Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(7).Value
                                    If PricelistCombo.Text = "Maximum Retail Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(8).Value

                                    If PricelistCombo.Text = "PriceList01" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                    If PricelistCombo.Text = "PriceList02" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                    If PricelistCombo.Text = "PriceList03" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                    If PricelistCombo.Text = "PriceList04" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                    If PricelistCombo.Text = "PriceList05" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                End If
                            End If

                            ' Cell 32 is the discount percent. On sales-side vouchers and Sales
                            ' Return, a non-zero DiscPers box overrides the item's own
                            ' ItemDiscountPer (cell 27), which is used when the box is 0 or blank.
                            ' Example: box "5" with item discount 12 gives 5; an empty box gives
                            ' 12.
                            If _
                          VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or _
                          VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or _
                          VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or _
                          VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" _
                      Then
                                If Val(DiscPers.Text) = 0 _
                                Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = ItemHeadTblDataGridView.CurrentRow.Cells(27).Value
                                Else
                                    TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = Val(DiscPers.Text)
                                End If
                            ElseIf _
                             VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or _
                             VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or _
                             VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                                ' Purchase-side vouchers never use the item discount: they take
                                ' the box value or 0. Every other voucher type starts the line at
                                ' 0.
                                If Val(DiscPers.Text) = 0 _
                                Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                                Else
                                    TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = Val(DiscPers.Text)
                                End If
                            Else
                                TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                            End If

                            ' The discount amount is rate times percent over 100, taken from cell
                            ' 31 as it stands now. The tax-included adjustment further down may
                            ' still change cell 31. Example: rate 250 at 10 percent gives 25.
                            TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = _
                            (TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * TransactionsTBLDataGridView.CurrentRow.Cells(32).Value) / 100

                            ' Cell 50 gets the batch's cell 14 or, when that is missing, blank or
                            ' zero, the batch's cell 10 (its cost price above). A non-blank value
                            ' that is not a number makes Convert.ToDecimal throw a
                            ' FormatException. Cells 51 to 53 take the batch's sale, wholesale and
                            ' MRP rates.
                            If BatchScanTemp.Text = "BATCH" And DataGridView3.RowCount <> 0 Then
                                Dim sr As Object
                                sr = DataGridView3.CurrentRow.Cells(14).Value
                                If sr Is Nothing OrElse IsDBNull(sr) OrElse sr.ToString.Trim = "" OrElse _
                                    Convert.ToDecimal(sr) = 0 Then

                                    TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = DataGridView3.CurrentRow.Cells(10).Value
                                Else
                                    TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = DataGridView3.CurrentRow.Cells(14).Value
                                End If


                                TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = DataGridView3.CurrentRow.Cells(11).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = DataGridView3.CurrentRow.Cells(12).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = DataGridView3.CurrentRow.Cells(13).Value

                                ' Cells 97, 99 and 101 take the item head's sale, wholesale and
                                ' MRP rates even on a batch scan, so they can differ from the
                                ' batch rates in cells 51 to 53.
                                TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = ItemHeadTblDataGridView.CurrentRow.Cells(14).Value

                            Else
                                ' Without a batch and with conversion disabled, cell 50 is
                                ' ItemLastCost, or ItemCostRate when last cost is missing, blank
                                ' or zero. Example: last cost 0 and cost rate 38 give 38. Both
                                ' cells 51 to 53 and 97, 99, 101 take the item's sale, wholesale
                                ' and MRP.
                                If ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = "Conversion Disabled" Then
                                    Dim dt As Object

                                    dt = ItemHeadTblDataGridView.CurrentRow.Cells(44).Value
                                    If dt Is Nothing OrElse IsDBNull(dt) OrElse dt.ToString.Trim = "" OrElse _
                                    Convert.ToDecimal(dt) = 0 Then

                                        TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                                    Else
                                        TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = ItemHeadTblDataGridView.CurrentRow.Cells(44).Value

                                    End If
                                    TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = ItemHeadTblDataGridView.CurrentRow.Cells(14).Value

                                    TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = ItemHeadTblDataGridView.CurrentRow.Cells(14).Value

                                End If
                                ' For a converted unit, cell 50 is the conversion row's cell 11
                                ' or, when that is DBNull or 0, its cell 5. Cells 51 to 53 and
                                ' cells 97, 99, 101 all take the unit's cells 6 to 8.
                                If _
                                    ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = "Conversion Enabled" And _
                                    UnitConvertionHeadDataGridView.RowCount <> "0" Then
                                    If IsDBNull(UnitConvertionHeadDataGridView.CurrentRow.Cells(11).Value) _
                                    OrElse UnitConvertionHeadDataGridView.CurrentRow.Cells(11).Value = 0 Then
                                        TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(5).Value
                                    Else
                                        TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(11).Value
                                    End If

                                    TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(6).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(7).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(8).Value

                                    TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(6).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(7).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(8).Value
                                End If
                            End If
                            ' Batch status, the conversion flag and the description are copied
                            ' across unconditionally. Cells 111 to 114 start at "0".
                            TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = ItemHeadTblDataGridView.CurrentRow.Cells(29).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = ItemHeadTblDataGridView.CurrentRow.Cells(7).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = ItemHeadTblDataGridView.CurrentRow.Cells(24).Value

                            TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
                            TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = "0"
                            TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = "0"
                            TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = "0"


                            ' Merging applies only to "Barcode Scan" when voucher setting cell 100
                            ' reads "Enable" (a new branch's voucher defaults leave it NULL). Every
                            ' other mode always adds a separate line with quantity WeightOrQty.
                            If ItemSearchModeComboBox.Text = "Barcode Scan" And VoucherSettingTBLDataGridView.CurrentRow.Cells(100).Value & "" = "Enable" Then

                                ' Focus and the current cell move to the quantity column (cell 28)
                                ' of the new line first. Zeroing the quantity lets the merge loop
                                ' below add WeightOrQty to 0 when the only match is the new line
                                ' itself.
                                TransactionsTBLDataGridView.Focus()
                                TransactionsTBLDataGridView.CurrentCell = _
                                    TransactionsTBLDataGridView.CurrentRow.Cells(28)
                                TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = 0

                                Dim foundRows As New List(Of DataGridViewRow)()

                                Dim searchValue As String
                                ' The newly chosen rate is captured before any removal, because
                                ' the merge may delete the new line. The tax-included step below
                                ' then writes this rate, not the old line's, into the line that
                                ' survives.
                                searchValue = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                                ' Matches compare cell 18, the barcode written above, with the
                                ' search box. Both are trimmed and compared case-insensitively,
                                ' and the grid's placeholder new row is skipped. Example: "ab12 "
                                ' matches "AB12".
                                For Each row As DataGridViewRow In TransactionsTBLDataGridView.Rows
                                    If Not row.IsNewRow AndAlso _
                                     row.Cells(18).Value IsNot Nothing AndAlso _
                                     row.Cells(18).Value.ToString().Trim().Equals(SearchText2.Text.Trim(), StringComparison.OrdinalIgnoreCase) Then
                                        foundRows.Add(row)
                                    End If
                                Next


                                ' When no row's cell 18 equals the scanned text, nothing is
                                ' removed and the new line takes WeightOrQty as its quantity. This
                                ' happens, for instance, when the unit barcode written to cell 18
                                ' differs from SearchText2.
                                If foundRows.Count > 0 Then
                                    ' A single match means the new line is the only one with that
                                    ' barcode, so nothing is removed and it keeps the quantity.
                                    If foundRows.Count > 1 Then
                                        ' Removes the last matching line in display order and
                                        ' leaves the first one to receive the quantity. With lines
                                        ' kept in serial order, the removed line is the one this
                                        ' call just added. Example: an existing line at quantity 2
                                        ' plus one scan with WeightOrQty 1 ends as a single line
                                        ' at 3. Through the binding source: Mono's grid takes a
                                        ' bound row out of its view only.
                                        TransactionsTBLBindingSource.Remove(foundRows(foundRows.Count - 1).DataBoundItem)
                                    End If
                                    ' The second pass finds the first remaining match, makes it
                                    ' current and adds WeightOrQty to its quantity. With the new
                                    ' line alone, its quantity goes from 0 to WeightOrQty. Val
                                    ' treats a blank quantity as 0.
                                    For Each row As DataGridViewRow In TransactionsTBLDataGridView.Rows
                                        If Not row.IsNewRow AndAlso _
                                         row.Cells(18).Value IsNot Nothing AndAlso _
                                         row.Cells(18).Value.ToString().Trim().Equals(SearchText2.Text.Trim(), StringComparison.OrdinalIgnoreCase) Then
                                            ' Selected highlights the merged line. Assigning
                                            ' CurrentCell then makes it the grid's CurrentRow, so
                                            ' the quantity write and the tax step after the loop
                                            ' both act on it.
                                            row.Selected = True
                                            TransactionsTBLDataGridView.CurrentCell = row.Cells(28)
                                            TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value) + Val(WeightOrQty)
                                            Exit For ' Exit after processing the match
                                        End If
                                    Next
                                Else
                                    ' This is reached when even the new line does not match. For
                                    ' example, cell 18 is never written when a conversion-enabled
                                    ' item has no conversion row.
                                    TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(WeightOrQty)
                                End If
                                ' This turns a tax-inclusive rate into a net one: rate divided by
                                ' (cell 27 + 100), times 100. Example: 110 with 10 in cell 27
                                ' gives 100. Under GST, cell 27 is 0, so the divisor is 100 and
                                ' the rate stays as it was. Cell 27 is read from whichever line is
                                ' current after the merge.
                                If TaxModeCmb.Text = "Rate Included Tax" Then
                                    'CALCULATE TAX INCLUDED RATE
                                    TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = Val(searchValue)
                                    ' Values pass through String variables and Val, so a blank
                                    ' rate or tax becomes 0. Val also reads only the leading
                                    ' number, so "12.5%" counts as 12.5.
                                    Dim ratess As String = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                                    Dim VatAmt01 As String = TransactionsTBLDataGridView.CurrentRow.Cells(27).Value
                                    Dim totss As String = Val(VatAmt01) + 100
                                    Dim ato As String = Val(ratess) / Val(totss) * 100
                                    ' The result is written back through Val, so the cell gets a
                                    ' number rather than the string held in ato.
                                    TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = Val(ato)
                                End If
                                'CALCULATE TAX INCLUDED RATE
                                CalculateValues()
                            Else

                                ' Without merging, the new line takes WeightOrQty as its quantity
                                ' and then the same tax-inclusive conversion applies. In both
                                ' paths, CalculateValues runs only once the rate and quantity are
                                ' final.
                                TransactionsTBLDataGridView.Focus()
                                TransactionsTBLDataGridView.CurrentCell = _
                                    TransactionsTBLDataGridView.CurrentRow.Cells(28)
                                TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = WeightOrQty

                                If TaxModeCmb.Text = "Rate Included Tax" Then
                                    'CALCULATE TAX INCLUDED RATE
                                    Dim ratess As String = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                                    Dim VatAmt01 As String = TransactionsTBLDataGridView.CurrentRow.Cells(27).Value

                                    Dim totss As String = Val(VatAmt01) + 100
                                    Dim ato As String = Val(ratess) / Val(totss) * 100
                                    TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = Val(ato)
                                End If
                                'CALCULATE TAX INCLUDED RATE
                                CalculateValues()
                            End If


                            ' After a batch scan, the mode returns to "Batch Code Scan" and the
                            ' marker is cleared. The next entry is then read as a batch code
                            ' again, and later lines do not reuse this batch row.
                            If BatchScanTemp.Text = "BATCH" And DataGridView3.RowCount <> 0 Then
                                ItemSearchModeComboBox.Text = "Batch Code Scan"
                                BatchScanTemp.Text = ""
                                SearchText2.Text = ""
                                SearchText2.Focus()
                            Else
                                ' A barcode scan returns focus to the empty search box for the
                                ' next scan. Other search modes clear the box but move the current
                                ' cell to column 27 of the line.
                                If ItemSearchModeComboBox.Text = "Barcode Scan" Then
                                    SearchText2.Text = ""
                                    SearchText2.Focus()
                                Else
                                    SearchText2.Text = ""
                                    TransactionsTBLDataGridView.CurrentCell = TransactionsTBLDataGridView.CurrentRow.Cells(27)
                                End If
                            End If


                        End If
                    End If
                End If
                ' Cell 41 is ItemAddons. This check also runs for group and finished-goods items.
                ' It has to come before the grid is unbound on the next step, because it reads the
                ' grid's current row.
                If ItemHeadTblDataGridView.CurrentRow.Cells(41).Value = "Enable" Then
                    OpenAddOns()
                End If


                ' Unbinding consumes the lookup. A repeated call without a new search finds zero
                ' rows and shows the message instead of adding the same item again.
                ItemHeadTblDataGridView.DataSource = Nothing
            End If

        Else

            ' This method never unbinds the item grid in this path, so a later call can add the
            ' same result again.
            If ItemHeadTblDataGridView.RowCount = "0" Then
                Beep()
                Dim response As Integer
                ' Display message.
                response = MsgBox("There are no items. Continue anyway?", vbYesNo Or vbCritical Or vbDefaultButton2, "Error")
                ' No is again the default answer. It beeps and keeps the search text, while Yes
                ' clears the box and refocuses it.
                If response = vbNo Then    ' User chose No.
                    Beep()
                Else
                    SearchText2.Text = ""
                    SearchText2.Focus()
                End If
            Else

                ' Here the batch code is looked up in BatchHead directly. A found batch switches
                ' the mode to "Barcode Scan" and puts the batch's cell 5 in the search box, but
                ' the item grid is not re-queried, so the item fields come from the row it already
                ' shows. An unknown code clears the marker and the search text, and the mode stays
                ' "Batch Code Scan", which adds no line below.
                If ItemSearchModeComboBox.Text = "Batch Code Scan" Then
                    ' con6 is a field kept on the form. It is closed first because SqlConnection
                    ' only accepts a new ConnectionString while closed.
                    If con6.State = ConnectionState.Open Then con6.Close()
                    con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                    con6.Open()
                    ' CreateCommand returns a new command on each call, so @BatchCode is added to
                    ' an empty parameter list rather than next to one from an earlier call.
                    cmd6 = con6.CreateCommand()
                    cmd6.CommandType = CommandType.Text
                    cmd6.CommandText = "SELECT * FROM BatchHead where BatchCode = @BatchCode"
                    cmd6.Parameters.AddWithValue("@BatchCode", SearchText2.Text)
                    cmd6.ExecuteNonQuery()
                    Dim dt6 As DataTable
                    dt6 = New DataTable
                    Dim da6 As SqlDataAdapter
                    da6 = New SqlDataAdapter(cmd6)
                    ' The adapter runs on the already open con6 and leaves it open, so it is
                    ' closed explicitly after the grid is bound.
                    da6.Fill(dt6)
                    DataGridView3.DataSource = dt6
                    con6.Close()
                    If DataGridView3.RowCount <> "0" Then
                        ItemSearchModeComboBox.Text = "Barcode Scan"
                        SearchText2.Text = DataGridView3.CurrentRow.Cells(5).Value
                        BatchScanTemp.Text = "BATCH"
                    Else
                        BatchScanTemp.Text = ""
                        SearchText2.Text = ""
                    End If
                End If

                ' Here the group and finished-goods decision reads ItemModeTextBox rather than the
                ' grid's cell 5. The item code still comes from the grid's cell 3.
                If ItemModeTextBox.Text = "GROUP ITEMS" Then
                    GroupItemFrm.TopMost = True
                    GroupItemFrm.Show()
                    GroupItemFrm.ItemCode.Text = ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
                    GroupItemFrm.SearchSelection.Text = ItemSearchModeComboBox.Text
                    GroupItemFrm.Timer1.Enabled = True
                ElseIf ItemModeTextBox.Text = "FINISHED GOODS" And VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then
                    FinishedGoodsFrm.TopMost = True
                    FinishedGoodsFrm.Show()
                    FinishedGoodsFrm.ItemCode.Text = ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
                    FinishedGoodsFrm.SearchSelection.Text = ItemSearchModeComboBox.Text
                    FinishedGoodsFrm.Timer1.Enabled = True
                Else
                    ' These are the same eight modes as in the heavy-item path. A failed batch
                    ' lookup leaves "Batch Code Scan" selected, which is not in this list, so only
                    ' the add-ons check runs.
                    If _
(ItemSearchModeComboBox.Text = "Item Name Search" Or ItemSearchModeComboBox.Text = "Anywhere Search" Or _
 ItemSearchModeComboBox.Text = "Item Code Smart Search" Or ItemSearchModeComboBox.Text = "Item Code Search" Or _
 ItemSearchModeComboBox.Text = "Tax Class / HSN Search" Or ItemSearchModeComboBox.Text = "Barcode Scan" Or _
 ItemSearchModeComboBox.Text = "Def Language Search" Or ItemSearchModeComboBox.Text = "Description Search" And ItemHeadTblDataGridView.RowCount <> "0") Then


                        If ItemHeadTblDataGridView.RowCount <> "0" Then
                            ' From here the line is built cell for cell as in the heavy-item path.
                            ' A change to one path's cell mapping must be repeated in the other to
                            ' keep both kinds of entry consistent.
                            TransactionsTBLBindingSource.AddNew()
                            TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = "Yes"
                            TransactionsTBLDataGridView.CurrentRow.Cells(119).Value = "Yes"
                            TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TittleHead.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = VcNoTxt.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = PartyMain.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TaxNoTXT.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = ReferMain.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = DatePicMain.Value
                            ' Same 24-hour "HH" format as the other branch.
                            TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TimePicMain.Value.ToString("HH:mm")
                            TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = PricelistCombo.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = EmployeeTxt.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = StkLocCombo.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MSModeOfPaymentComboBox.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = UserLbL.Text
                            TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text

                            ' Serial renumbering runs over all rows, i + 1 per row index, followed
                            ' by the sort that keeps display order equal to serial order.
                            Dim intmain1 As Integer = 0, intcount1 As Integer
                            intcount1 = TransactionsTBLDataGridView.RowCount - 1
                            intmain1 = 0
                            While (intmain1 <= intcount1)
                                TransactionsTBLDataGridView.Rows(intmain1).Cells(14).Value = intmain1 + 1
                                intmain1 = intmain1 + 1
                            End While
                            TransactionsTBLDataGridView.Sort(TransactionsTBLDataGridView.Columns(14), System.ComponentModel.ListSortDirection.Ascending)

                            ' Unit and cost selection works as before. Conversion disabled uses
                            ' the item's own unit and costs with a cost-rate fallback; conversion
                            ' enabled uses the selected conversion row, if there is one.
                            If ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = "Conversion Disabled" Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = ItemHeadTblDataGridView.CurrentRow.Cells(6).Value

                                TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = ItemHeadTblDataGridView.CurrentRow.Cells(44).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = ItemHeadTblDataGridView.CurrentRow.Cells(45).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = ItemHeadTblDataGridView.CurrentRow.Cells(46).Value

                                If IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(123).Value) OrElse TransactionsTBLDataGridView.CurrentRow.Cells(123).Value Is Nothing OrElse Val(TransactionsTBLDataGridView.CurrentRow.Cells(123).Value) = 0 Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                                End If

                                If IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(125).Value) OrElse TransactionsTBLDataGridView.CurrentRow.Cells(125).Value Is Nothing OrElse Val(TransactionsTBLDataGridView.CurrentRow.Cells(125).Value) = 0 Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                                End If

                                If IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(127).Value) OrElse TransactionsTBLDataGridView.CurrentRow.Cells(127).Value Is Nothing OrElse Val(TransactionsTBLDataGridView.CurrentRow.Cells(127).Value) = 0 Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                                End If

                            End If
                            If _
                                ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = "Conversion Enabled" And _
                                UnitConvertionHeadDataGridView.RowCount <> "0" Then

                                TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(2).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(3).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(4).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(11).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(12).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(13).Value
                                If IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(123).Value) OrElse TransactionsTBLDataGridView.CurrentRow.Cells(123).Value Is Nothing OrElse Val(TransactionsTBLDataGridView.CurrentRow.Cells(123).Value) = 0 Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(5).Value
                                End If

                                If IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(125).Value) OrElse TransactionsTBLDataGridView.CurrentRow.Cells(125).Value Is Nothing OrElse Val(TransactionsTBLDataGridView.CurrentRow.Cells(125).Value) = 0 Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(5).Value
                                End If

                                If IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(127).Value) OrElse TransactionsTBLDataGridView.CurrentRow.Cells(127).Value Is Nothing OrElse Val(TransactionsTBLDataGridView.CurrentRow.Cells(127).Value) = 0 Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(5).Value
                                End If

                            End If
                            TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = ItemHeadTblDataGridView.CurrentRow.Cells(2).Value

                            TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = ItemHeadTblDataGridView.CurrentRow.Cells(5).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = ItemHeadTblDataGridView.CurrentRow.Cells(8).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = ItemHeadTblDataGridView.CurrentRow.Cells(9).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = ItemHeadTblDataGridView.CurrentRow.Cells(10).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = ItemHeadTblDataGridView.CurrentRow.Cells(31).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = ItemHeadTblDataGridView.CurrentRow.Cells(15).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = ItemHeadTblDataGridView.CurrentRow.Cells(32).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = ItemHeadTblDataGridView.CurrentRow.Cells(33).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = ItemHeadTblDataGridView.CurrentRow.Cells(34).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = ItemHeadTblDataGridView.CurrentRow.Cells(43).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = 0
                            TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = ItemHeadTblDataGridView.CurrentRow.Cells(42).Value

                            'BATCH SCANNING
                            'BATCH SCANNING
                            'BATCH SCANNING
                            'BATCH SCANNING
                            If BatchScanTemp.Text = "BATCH" And DataGridView3.RowCount <> "0" Then
                                ' The batch overrides cells 24, 25, 63 and the three costs. This
                                ' happens only while the marker set by the BatchHead lookup above
                                ' is "BATCH".
                                TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = DataGridView3.CurrentRow.Cells(1).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = DataGridView3.CurrentRow.Cells(2).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(63).Value = DataGridView3.CurrentRow.Cells(6).Value

                                TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = DataGridView3.CurrentRow.Cells(14).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = DataGridView3.CurrentRow.Cells(14).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = DataGridView3.CurrentRow.Cells(15).Value
                            End If
                            'BATCH SCANNING
                            'BATCH SCANNING
                            'BATCH SCANNING
                            'BATCH SCANNING

                            If TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = "Enabled" Then
                                ' Example: 7 remind days on a voucher dated the 1st give a next
                                ' due date of the 8th, in both NextDueCmb and cell 105.
                                Dim ddays As Integer
                                ddays = Val(TransactionsTBLDataGridView.CurrentRow.Cells(104).Value)
                                NextDueCmb.Value = DatePicMain.Value.AddDays(ddays)
                                TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = NextDueCmb.Value
                            End If

                            TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = ItemHeadTblDataGridView.CurrentRow.Cells(35).Value

                            ' Under VAT, Without Tax zeroes all five tax cells. Otherwise inward
                            ' vouchers get purchase VAT and outward ones get sales VAT, with the
                            ' GST cells at 0.
                            If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
                                If TaxModeCmb.Text = "Without Tax" Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                                Else

                                    If _
                                 VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or _
                                    VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or _
                                      VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or _
                                        VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" _
                                    Then

                                        TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = ItemHeadTblDataGridView.CurrentRow.Cells(17).Value
                                        TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"

                                    End If
                                    If _
                                 VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or _
                                 VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or _
                                 VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or _
                                 VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Or _
                                 VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" _
                                    Then

                                        TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = ItemHeadTblDataGridView.CurrentRow.Cells(18).Value
                                        TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                                    End If
                                End If

                            End If
                            ' Under GST, cell 27 stays 0. Within the state the tax splits into
                            ' SGST and CGST, with CESS only for B to C; interstate B to B uses
                            ' IGST alone.
                            If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                                If TaxModeCmb.Text = "Without Tax" Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                                    TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                                Else
                                    TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                                    If GSTTType.Text = "INTRASTATE - SAME STATE" And GSTBusType.Text = "B to B" Then
                                        TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                                        TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                                        TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                                    End If
                                    If GSTTType.Text = "INTRASTATE - SAME STATE" And GSTBusType.Text = "B to C" Then
                                        TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                                        TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                                        TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = ItemHeadTblDataGridView.CurrentRow.Cells(22).Value
                                    End If
                                    If GSTTType.Text = "INTERSTATE - OTHER STATE" And GSTBusType.Text = "B to B" Then
                                        TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                                        TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = ItemHeadTblDataGridView.CurrentRow.Cells(21).Value
                                        TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                                    End If
                                End If
                            End If
                            ' Rate selection in cell 31 keeps the same precedence: batch rates,
                            ' then item head rates, then conversion-row rates.
                            If BatchScanTemp.Text = "BATCH" And DataGridView3.RowCount <> "0" Then
                                If PricelistCombo.Text = "Cost Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = DataGridView3.CurrentRow.Cells(10).Value
                                If PricelistCombo.Text = "Retail Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = DataGridView3.CurrentRow.Cells(11).Value
                                If PricelistCombo.Text = "WholeSale Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = DataGridView3.CurrentRow.Cells(12).Value
                                If PricelistCombo.Text = "Maximum Retail Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = DataGridView3.CurrentRow.Cells(13).Value
                                If PricelistCombo.Text = "PriceList01" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                If PricelistCombo.Text = "PriceList02" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                If PricelistCombo.Text = "PriceList03" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                If PricelistCombo.Text = "PriceList04" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                If PricelistCombo.Text = "PriceList05" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0

                            Else
                                If ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = "Conversion Disabled" Then

                                    If PricelistCombo.Text = "Cost Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                                    If PricelistCombo.Text = "Retail Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
                                    If PricelistCombo.Text = "WholeSale Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
                                    If PricelistCombo.Text = "Maximum Retail Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(14).Value
                                    If PricelistCombo.Text = "PriceList01" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(36).Value
                                    If PricelistCombo.Text = "PriceList02" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(37).Value
                                    If PricelistCombo.Text = "PriceList03" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(38).Value
                                    If PricelistCombo.Text = "PriceList04" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(39).Value
                                    If PricelistCombo.Text = "PriceList05" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = ItemHeadTblDataGridView.CurrentRow.Cells(40).Value

                                End If
                                If _
                                    ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = "Conversion Enabled" And _
                                    UnitConvertionHeadDataGridView.RowCount <> "0" Then
                                    If PricelistCombo.Text = "Cost Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(5).Value
                                    If PricelistCombo.Text = "Retail Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(6).Value
                                    If PricelistCombo.Text = "WholeSale Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(7).Value
                                    If PricelistCombo.Text = "Maximum Retail Price" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(8).Value

                                    If PricelistCombo.Text = "PriceList01" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                    If PricelistCombo.Text = "PriceList02" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                    If PricelistCombo.Text = "PriceList03" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                    If PricelistCombo.Text = "PriceList04" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                    If PricelistCombo.Text = "PriceList05" Then TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                                End If
                            End If

                            ' Example on a Purchase voucher: DiscPers "3" gives 3, and an empty
                            ' box gives 0, whatever the item's own discount.
                            If _
                          VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or _
                          VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or _
                          VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or _
                          VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" _
                      Then
                                If Val(DiscPers.Text) = 0 _
                                Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = ItemHeadTblDataGridView.CurrentRow.Cells(27).Value
                                Else
                                    TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = Val(DiscPers.Text)
                                End If
                            ElseIf _
                             VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or _
                             VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or _
                             VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                                If Val(DiscPers.Text) = 0 _
                                Then
                                    TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                                Else
                                    TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = Val(DiscPers.Text)
                                End If
                            Else
                                TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                            End If

                            ' Example: rate 80 at 2.5 percent gives a discount amount of 2.
                            TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = _
                            (TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * TransactionsTBLDataGridView.CurrentRow.Cells(32).Value) / 100

                            ' Cell 50 comes from the batch, falling back to the batch cost; cells
                            ' 97, 99 and 101 again come from the item head.
                            If BatchScanTemp.Text = "BATCH" And DataGridView3.RowCount <> "0" Then
                                Dim sr As Object
                                sr = DataGridView3.CurrentRow.Cells(14).Value
                                If sr Is Nothing OrElse IsDBNull(sr) OrElse sr.ToString.Trim = "" OrElse _
                                    Convert.ToDecimal(sr) = 0 Then

                                    TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = DataGridView3.CurrentRow.Cells(10).Value
                                Else
                                    TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = DataGridView3.CurrentRow.Cells(14).Value
                                End If


                                TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = DataGridView3.CurrentRow.Cells(11).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = DataGridView3.CurrentRow.Cells(12).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = DataGridView3.CurrentRow.Cells(13).Value

                                TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
                                TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = ItemHeadTblDataGridView.CurrentRow.Cells(14).Value

                            Else
                                ' Without a batch, cell 50 is the item's last cost or its cost
                                ' rate, and the unit's own costs apply when conversion is enabled.
                                If ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = "Conversion Disabled" Then
                                    Dim dt As Object

                                    dt = ItemHeadTblDataGridView.CurrentRow.Cells(44).Value
                                    If dt Is Nothing OrElse IsDBNull(dt) OrElse dt.ToString.Trim = "" OrElse _
                                    Convert.ToDecimal(dt) = 0 Then

                                        TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                                    Else
                                        TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = ItemHeadTblDataGridView.CurrentRow.Cells(44).Value

                                    End If
                                    TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = ItemHeadTblDataGridView.CurrentRow.Cells(14).Value

                                    TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = ItemHeadTblDataGridView.CurrentRow.Cells(14).Value

                                End If
                                If _
                                    ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = "Conversion Enabled" And _
                                    UnitConvertionHeadDataGridView.RowCount <> "0" Then
                                    If IsDBNull(UnitConvertionHeadDataGridView.CurrentRow.Cells(11).Value) _
                                    OrElse UnitConvertionHeadDataGridView.CurrentRow.Cells(11).Value = 0 Then
                                        TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(5).Value
                                    Else
                                        TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(11).Value
                                    End If

                                    TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(6).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(7).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(8).Value

                                    TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(6).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(7).Value
                                    TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = UnitConvertionHeadDataGridView.CurrentRow.Cells(8).Value
                                End If
                            End If
                            TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = ItemHeadTblDataGridView.CurrentRow.Cells(29).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = ItemHeadTblDataGridView.CurrentRow.Cells(7).Value
                            TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = ItemHeadTblDataGridView.CurrentRow.Cells(24).Value

                            TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
                            TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = "0"
                            TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = "0"
                            TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = "0"


                            ' The barcode merge follows the same rule as in the heavy-item path.
                            ' The new quantity is zeroed, matches on cell 18 are collected, the
                            ' last duplicate is dropped and WeightOrQty is added to the first
                            ' match.
                            If ItemSearchModeComboBox.Text = "Barcode Scan" And VoucherSettingTBLDataGridView.CurrentRow.Cells(100).Value & "" = "Enable" Then

                                TransactionsTBLDataGridView.Focus()
                                TransactionsTBLDataGridView.CurrentCell = _
                                    TransactionsTBLDataGridView.CurrentRow.Cells(28)
                                TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = 0

                                Dim foundRows As New List(Of DataGridViewRow)()

                                Dim searchValue As String
                                ' Example with Rate Included Tax under VAT: a scanned rate of 105,
                                ' with 5 in cell 27 of the surviving line, becomes 100 on that
                                ' line before CalculateValues runs.
                                searchValue = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                                For Each row As DataGridViewRow In TransactionsTBLDataGridView.Rows
                                    If Not row.IsNewRow AndAlso _
                                     row.Cells(18).Value IsNot Nothing AndAlso _
                                     row.Cells(18).Value.ToString().Trim().Equals(SearchText2.Text.Trim(), StringComparison.OrdinalIgnoreCase) Then
                                        foundRows.Add(row)
                                    End If
                                Next


                                If foundRows.Count > 0 Then
                                    If foundRows.Count > 1 Then
                                        ' Same merge rule as the other branch: the last match in
                                        ' display order is dropped and the first match keeps the
                                        ' quantity. Through the binding source, as above.
                                        TransactionsTBLBindingSource.Remove(foundRows(foundRows.Count - 1).DataBoundItem)
                                    End If
                                    For Each row As DataGridViewRow In TransactionsTBLDataGridView.Rows
                                        If Not row.IsNewRow AndAlso _
                                         row.Cells(18).Value IsNot Nothing AndAlso _
                                         row.Cells(18).Value.ToString().Trim().Equals(SearchText2.Text.Trim(), StringComparison.OrdinalIgnoreCase) Then
                                            row.Selected = True
                                            TransactionsTBLDataGridView.CurrentCell = row.Cells(28)
                                            TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value) + Val(WeightOrQty)
                                            Exit For ' Exit after processing the match
                                        End If
                                    Next
                                Else
                                    ' This runs when no line carries the scanned text in cell 18;
                                    ' the new line then keeps WeightOrQty as its own quantity.
                                    TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(WeightOrQty)
                                End If
                                If TaxModeCmb.Text = "Rate Included Tax" Then
                                    'CALCULATE TAX INCLUDED RATE
                                    TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = Val(searchValue)
                                    Dim ratess As String = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                                    Dim VatAmt01 As String = TransactionsTBLDataGridView.CurrentRow.Cells(27).Value
                                    Dim totss As String = Val(VatAmt01) + 100
                                    Dim ato As String = Val(ratess) / Val(totss) * 100
                                    TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = Val(ato)
                                End If
                                'CALCULATE TAX INCLUDED RATE
                                CalculateValues()
                            Else

                                TransactionsTBLDataGridView.Focus()
                                TransactionsTBLDataGridView.CurrentCell = _
                                    TransactionsTBLDataGridView.CurrentRow.Cells(28)
                                ' Here cell 28 takes WeightOrQty as it is, without Val, unlike the
                                ' merge path.
                                TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = WeightOrQty

                                If TaxModeCmb.Text = "Rate Included Tax" Then
                                    'CALCULATE TAX INCLUDED RATE
                                    Dim ratess As String = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                                    Dim VatAmt01 As String = TransactionsTBLDataGridView.CurrentRow.Cells(27).Value

                                    Dim totss As String = Val(VatAmt01) + 100
                                    Dim ato As String = Val(ratess) / Val(totss) * 100
                                    TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = Val(ato)
                                End If
                                'CALCULATE TAX INCLUDED RATE
                                CalculateValues()
                            End If


                            ' The reset for the next entry matches the heavy-item path. After a
                            ' BatchHead lookup, the mode goes back to "Batch Code Scan" so that
                            ' the next scan is again read as a batch code.
                            If BatchScanTemp.Text = "BATCH" And DataGridView3.RowCount <> "0" Then
                                ItemSearchModeComboBox.Text = "Batch Code Scan"
                                BatchScanTemp.Text = ""
                                SearchText2.Text = ""
                                SearchText2.Focus()
                            Else
                                If ItemSearchModeComboBox.Text = "Barcode Scan" Then
                                    SearchText2.Text = ""
                                    SearchText2.Focus()
                                Else
                                    SearchText2.Text = ""
                                    TransactionsTBLDataGridView.CurrentCell = TransactionsTBLDataGridView.CurrentRow.Cells(27)
                                End If
                            End If


                        End If
                    End If
                End If
                ' Add-ons open for any item whose cell 41 reads "Enable", including group and
                ' finished-goods items. The item grid stays bound afterwards.
                If ItemHeadTblDataGridView.CurrentRow.Cells(41).Value = "Enable" Then
                    OpenAddOns()
                End If
            End If

        End If

    End Function

End Class
