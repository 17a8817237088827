' Posts the item lines of a stock transfer voucher into TransactionsTBL when the selected voucher
' setting says "Stock Transfer". The method first sends the binding source to its first row. It
' then walks every row of the transaction grid and builds one parameterised insert per row. Each
' insert mixes header values taken from form controls with line values read by index from the
' grid's current row. The finished commands are collected and handed, with connection7, to
' InsertLinesInOneTransaction, and the binding source is then returned to its first row.
Imports System.Data.SqlClient


Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds an insert for every grid row and passes them on as one batch. It reads the form's
    ''' controls and the grid at call time, so the grid must already hold the lines to post and the
    ''' header controls must hold their final values.
    ''' </summary>
    Private Function PostMainTransactionItemsStockTransfer() As String

        ' Cell 1 of the current voucher-setting row decides the voucher type. Any other text skips
        ' the whole body, so nothing is inserted and the transaction grid's position is not
        ' touched. The same cell is read again for @MMVoucherType, so every line stores this exact
        ' text.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then

            ' Rc is one more than the row count and the loop runs to Rc - 1, so there is one pass
            ' per grid row. With 3 rows, Rc is 4 and p runs 1, 2, 3. With no rows, Rc is 1, the
            ' loop runs zero times and an empty list is passed on.
            Dim Rc As Integer = TransactionsTBLDataGridView.RowCount + 1
            ' Starting at the first position makes the walk independent of where the user left the
            ' cursor. Without it, rows above the current one would never be read.
            TransactionsTBLBindingSource.MoveFirst()

            ' The lines are built during the walk and inserted after it in one transaction, so a
            ' failing line leaves none of them in the table.
            Dim lineCommands As New List(Of SqlCommand)
            ' p itself is never read. Each pass uses whatever the grid reports as CurrentRow,
            ' which the walk moves through TransactionsTBLBindingSource, so the loop depends on
            ' the grid's current row following that binding source's position.
            For p = 1 To Val(Rc) - 1

                ' The column list and the values list are matched by position, and each parameter
                ' name is the column name prefixed with @M (MShift takes @MMShift). Adding or
                ' removing a column therefore means changing the column list, the values list and
                ' the Parameters.Add block together. Every command is bound to connection7 and
                ' none is executed here.
                Dim CmdItem As New SqlCommand("insert into TransactionsTBL
(MVoucherName,
MVoucherType,
MInvNo,
MParty,
MTaxNo,
MReference,
MDate,
MPriceList,
MEmployee,
MMop,
MUser,
MBranch,
MSlNo,
MItemName,
MItemNameOthLang,
MItemCode,
MBarcode,
MModeOfItem,
MUnit,
MCategory,
MManufacturer,
MRack,
MBatchCode,
MBatchPackingDt,
MBatchExpiry,
MTaxClass,
MTaxPer,
MQty,
MQtyIN,
MQtyOUT,
MRate,
MDiscountPercPerItem,
MDiscAmtPerItem,
MTaxableRatePerItem,
MTaxRatePerItem,
MTaxableRateWithTax,
MSgstPer,
MSgstAmtTotal,
MCgstPer,
MCgstAmtTotal,
MIGstPer,
MIgstAmtTotal,
MCessPer,
MCessAmtTotal,
MGrandTotal,
MDiscountTotal,
MTaxableTotal,
MTaxTotal,
MNetTotal,
MCostRate,
MSalesRate,
MWholeSaleRate,
MMrpRate,
MProfitPerQty,
MProfitTotal,
MLineDescription,
MProcessingStatus,
MBatchStatus,
MUnitConvStatus,
MDestinationBranch,
MTransactionBranch,
MProcessStatus,
MItemDescription,
MImportingReference,
MPartyItemReference,
MWarranty,
MCountryOfOrigin,
MCustomize1,
MCustomize2,
MCustomize3,
MImportVoucher,
MImportVoucherNo,
MImportVoucherReference,
MImportVoucherDate,
MStkLocation,
MProjectRef,
MArea,
MTotalCost,
MTAXCatShortNo,
MRateExtraAddDivided,
MTotalLandingCost,
MLandingCostPerUnit,
MPartyState,
MPartyStateCode,
MGSTTransactonType,
MGSTBusinessType,
MConvCurrencyNM,
MConvCurrencyRate,
MConvItemRate,
MConvPriceTotal,
MConvDiscTotal,
MConvNetPrice,
MConvTaxTotal,
MConvNetTotal,
MUpdRetaiPricePer,
MUpdRetaiPriceAmt,
MUpdWholesalePricePer,
MUpdWholesalePriceAmt,
MUpdMRPPer,
MUpdMRPAmt,
MSection,
MServiceReminder,
MServiceRemindDays,
MServiceDueDate,
MDueTittle,
MNonTaxableValue,
MOrderType,
MSOrderRef,
MProfitPer,
MFreeQty,
MFreeAmt,
MFreePandL,
MCountedQty,
MNetCosting,
MCoxtPlusTax,
MOrderID,
MPrint,
MKOTPass,
MRebatePer,
MRebateAmt,
MRebateSupplier,
MLastCost,
MLastCostTotal,
MAverageCost,
MAverageCostTotal,
MlandingCost,
MlandingCostTotal,
MShift)









values(




@MMVoucherName,
@MMVoucherType,
@MMInvNo,
@MMParty,
@MMTaxNo,
@MMReference,
@MMDate,
@MMPriceList,
@MMEmployee,
@MMMop,
@MMUser,
@MMBranch,
@MMSlNo,
@MMItemName,
@MMItemNameOthLang,
@MMItemCode,
@MMBarcode,
@MMModeOfItem,
@MMUnit,
@MMCategory,
@MMManufacturer,
@MMRack,
@MMBatchCode,
@MMBatchPackingDt,
@MMBatchExpiry,
@MMTaxClass,
@MMTaxPer,
@MMQty,
@MMQtyIN,
@MMQtyOUT,
@MMRate,
@MMDiscountPercPerItem,
@MMDiscAmtPerItem,
@MMTaxableRatePerItem,
@MMTaxRatePerItem,
@MMTaxableRateWithTax,
@MMSgstPer,
@MMSgstAmtTotal,
@MMCgstPer,
@MMCgstAmtTotal,
@MMIGstPer,
@MMIgstAmtTotal,
@MMCessPer,
@MMCessAmtTotal,
@MMGrandTotal,
@MMDiscountTotal,
@MMTaxableTotal,
@MMTaxTotal,
@MMNetTotal,
@MMCostRate,
@MMSalesRate,
@MMWholeSaleRate,
@MMMrpRate,
@MMProfitPerQty,
@MMProfitTotal,
@MMLineDescription,
@MMProcessingStatus,
@MMBatchStatus,
@MMUnitConvStatus,
@MMDestinationBranch,
@MMTransactionBranch,
@MMProcessStatus,
@MMItemDescription,
@MMImportingReference,
@MMPartyItemReference,
@MMWarranty,
@MMCountryOfOrigin,
@MMCustomize1,
@MMCustomize2,
@MMCustomize3,
@MMImportVoucher,
@MMImportVoucherNo,
@MMImportVoucherReference,
@MMImportVoucherDate,
@MMStkLocation,
@MMProjectRef,
@MMArea,
@MMTotalCost,
@MMTAXCatShortNo,
@MMRateExtraAddDivided,
@MMTotalLandingCost,
@MMLandingCostPerUnit,
@MMPartyState,
@MMPartyStateCode,
@MMGSTTransactonType,
@MMGSTBusinessType,
@MMConvCurrencyNM,
@MMConvCurrencyRate,
@MMConvItemRate,
@MMConvPriceTotal,
@MMConvDiscTotal,
@MMConvNetPrice,
@MMConvTaxTotal,
@MMConvNetTotal,
@MMUpdRetaiPricePer,
@MMUpdRetaiPriceAmt,
@MMUpdWholesalePricePer,
@MMUpdWholesalePriceAmt,
@MMUpdMRPPer,
@MMUpdMRPAmt,
@MMSection,
@MMServiceReminder,
@MMServiceRemindDays,
@MMServiceDueDate,
@MMDueTittle,
@MMNonTaxableValue,
@MMOrderType,
@MMSOrderRef,
@MMProfitPer,
@MMFreeQty,
@MMFreeAmt,
@MMFreePandL,
@MMCountedQty,
@MMNetCosting,
@MMCoxtPlusTax,
@MMOrderID,
@MMPrint,
@MMKOTPass,
@MMRebatePer,
@MMRebateAmt,
@MMRebateSupplier,
@MMLastCost,
@MMLastCostTotal,
@MMAverageCost,
@MMAverageCostTotal,
@MMlandingCost,
@MMlandingCostTotal,
@MMShift)", connection7)

                ' Header values such as the title, voucher number, party, tax number, reference
                ' and date come from form controls, so every line of one voucher carries the same
                ' values for them.
                CmdItem.Parameters.Add("@MMVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                CmdItem.Parameters.Add("@MMVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                ' The parameter is SqlDbType.Int but is given the text of VcNoTxt. The conversion
                ' happens when the command runs, so text that is not a whole number fails at
                ' insert time inside the batch, not at this line.
                CmdItem.Parameters.Add("@MMInvNo", SqlDbType.Int).Value = VcNoTxt.Text
                CmdItem.Parameters.Add("@MMParty", SqlDbType.VarChar).Value = PartyMain.Text
                CmdItem.Parameters.Add("@MMTaxNo", SqlDbType.VarChar).Value = TaxNoTXT.Text
                CmdItem.Parameters.Add("@MMReference", SqlDbType.VarChar).Value = ReferMain.Text
                ' Only the date part of the picker's value is stored, because the parameter is
                ' SqlDbType.Date.
                CmdItem.Parameters.Add("@MMDate", SqlDbType.Date).Value = DatePicMain.Value
                CmdItem.Parameters.Add("@MMPriceList", SqlDbType.VarChar).Value = PricelistCombo.Text
                ' Employee is the one header-like value taken from the grid, from cell 10. Cells
                ' 11 to 13 are not read, and line data proper starts at cell 14.
                CmdItem.Parameters.Add("@MMEmployee", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(10).Value
                CmdItem.Parameters.Add("@MMMop", SqlDbType.VarChar).Value = MSModeOfPaymentComboBox.Text
                CmdItem.Parameters.Add("@MMUser", SqlDbType.VarChar).Value = UserLbL.Text
                ' MBranch is filled from the destination branch combo, while MDestinationBranch
                ' further down takes branchlbl on MdiMainFrm. Keep this pairing in mind when
                ' editing either line.
                CmdItem.Parameters.Add("@MMBranch", SqlDbType.VarChar).Value = DestBranchCmb.Text
                ' The serial number is taken from the row as it stands, not from p, so any gaps or
                ' repeats in the grid's numbering pass straight into the table.
                CmdItem.Parameters.Add("@MMSlNo", SqlDbType.Int).Value = TransactionsTBLDataGridView.CurrentRow.Cells(14).Value
                CmdItem.Parameters.Add("@MMItemName", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
                ' NVarChar is used here so that text in another language keeps its Unicode
                ' characters, which the VarChar parameters around it do not guarantee.
                CmdItem.Parameters.Add("@MMItemNameOthLang", SqlDbType.NVarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(16).Value
                CmdItem.Parameters.Add("@MMItemCode", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
                CmdItem.Parameters.Add("@MMBarcode", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(18).Value
                CmdItem.Parameters.Add("@MMModeOfItem", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(19).Value
                CmdItem.Parameters.Add("@MMUnit", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(20).Value
                CmdItem.Parameters.Add("@MMCategory", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(21).Value
                CmdItem.Parameters.Add("@MMManufacturer", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(22).Value
                CmdItem.Parameters.Add("@MMRack", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(23).Value
                CmdItem.Parameters.Add("@MMBatchCode", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(24).Value
                ' Cell indexes do not always follow the column order. The packing date comes from
                ' cell 63 although its neighbours use cells 24 and 25, so match each parameter to
                ' its cell by index, not by its place in this block.
                CmdItem.Parameters.Add("@MMBatchPackingDt", SqlDbType.Date).Value = TransactionsTBLDataGridView.CurrentRow.Cells(63).Value
                CmdItem.Parameters.Add("@MMBatchExpiry", SqlDbType.Date).Value = TransactionsTBLDataGridView.CurrentRow.Cells(25).Value
                CmdItem.Parameters.Add("@MMTaxClass", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(26).Value
                CmdItem.Parameters.Add("@MMTaxPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(27).Value
                CmdItem.Parameters.Add("@MMQty", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(28).Value
                ' QtyIN reads cell 30 and QtyOUT reads cell 29, the reverse of their order in the
                ' column list. Swapping these two lines would exchange the inward and outward
                ' quantities stored for the transfer.
                CmdItem.Parameters.Add("@MMQtyIN", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(30).Value
                CmdItem.Parameters.Add("@MMQtyOUT", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(29).Value
                CmdItem.Parameters.Add("@MMRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                CmdItem.Parameters.Add("@MMDiscountPercPerItem", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(32).Value
                CmdItem.Parameters.Add("@MMDiscAmtPerItem", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(33).Value
                CmdItem.Parameters.Add("@MMTaxableRatePerItem", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(34).Value
                CmdItem.Parameters.Add("@MMTaxRatePerItem", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(35).Value
                CmdItem.Parameters.Add("@MMTaxableRateWithTax", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(36).Value
                CmdItem.Parameters.Add("@MMSgstPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(37).Value
                CmdItem.Parameters.Add("@MMSgstAmtTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(38).Value
                CmdItem.Parameters.Add("@MMCgstPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(39).Value
                CmdItem.Parameters.Add("@MMCgstAmtTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(40).Value
                CmdItem.Parameters.Add("@MMIGstPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(41).Value
                CmdItem.Parameters.Add("@MMIgstAmtTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(42).Value
                CmdItem.Parameters.Add("@MMCessPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(43).Value
                CmdItem.Parameters.Add("@MMCessAmtTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(44).Value
                CmdItem.Parameters.Add("@MMGrandTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(45).Value
                CmdItem.Parameters.Add("@MMDiscountTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(46).Value
                CmdItem.Parameters.Add("@MMTaxableTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(47).Value
                CmdItem.Parameters.Add("@MMTaxTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(48).Value
                CmdItem.Parameters.Add("@MMNetTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(49).Value
                CmdItem.Parameters.Add("@MMCostRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(50).Value
                CmdItem.Parameters.Add("@MMSalesRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(51).Value
                CmdItem.Parameters.Add("@MMWholeSaleRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(52).Value
                CmdItem.Parameters.Add("@MMMrpRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(53).Value
                CmdItem.Parameters.Add("@MMProfitPerQty", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(54).Value
                CmdItem.Parameters.Add("@MMProfitTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(55).Value
                CmdItem.Parameters.Add("@MMLineDescription", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(56).Value
                CmdItem.Parameters.Add("@MMProcessingStatus", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(57).Value
                CmdItem.Parameters.Add("@MMBatchStatus", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(58).Value
                CmdItem.Parameters.Add("@MMUnitConvStatus", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(59).Value
                ' The destination branch comes from branchlbl on MdiMainFrm rather than from a
                ' grid cell, so cell 60 is not read. The transaction branch on the next line still
                ' comes from the row, cell 61.
                CmdItem.Parameters.Add("@MMDestinationBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                CmdItem.Parameters.Add("@MMTransactionBranch", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(61).Value
                ' Every posted line is stamped with the fixed text Non Imported instead of a cell
                ' value, so whatever the grid holds for this column is ignored.
                CmdItem.Parameters.Add("@MMProcessStatus", SqlDbType.VarChar).Value = "Non Imported"
                CmdItem.Parameters.Add("@MMItemDescription", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(64).Value
                CmdItem.Parameters.Add("@MMImportingReference", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(65).Value
                CmdItem.Parameters.Add("@MMPartyItemReference", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(66).Value
                CmdItem.Parameters.Add("@MMWarranty", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(67).Value
                CmdItem.Parameters.Add("@MMCountryOfOrigin", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(68).Value
                CmdItem.Parameters.Add("@MMCustomize1", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(69).Value
                CmdItem.Parameters.Add("@MMCustomize2", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(70).Value
                CmdItem.Parameters.Add("@MMCustomize3", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(71).Value
                CmdItem.Parameters.Add("@MMImportVoucher", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(72).Value
                CmdItem.Parameters.Add("@MMImportVoucherNo", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(73).Value
                CmdItem.Parameters.Add("@MMImportVoucherReference", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(74).Value
                CmdItem.Parameters.Add("@MMImportVoucherDate", SqlDbType.Date).Value = TransactionsTBLDataGridView.CurrentRow.Cells(75).Value
                ' The stock location comes from the destination location combo rather than cell
                ' 76, so all lines are booked to the one location chosen on the form.
                CmdItem.Parameters.Add("@MMStkLocation", SqlDbType.VarChar).Value = DestLocationCombo.Text
                CmdItem.Parameters.Add("@MMProjectRef", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(77).Value
                CmdItem.Parameters.Add("@MMArea", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(78).Value
                ' These five cost and tax-category values are sent as VarChar, so the cell's value
                ' travels as text and the column's type on the server decides how it is stored or
                ' converted.
                CmdItem.Parameters.Add("@MMTotalCost", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(79).Value
                CmdItem.Parameters.Add("@MMTAXCatShortNo", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(80).Value
                CmdItem.Parameters.Add("@MMRateExtraAddDivided", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(81).Value
                CmdItem.Parameters.Add("@MMTotalLandingCost", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(82).Value
                CmdItem.Parameters.Add("@MMLandingCostPerUnit", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(83).Value
                ' Cells 84 to 87 are not read. Party state, state code and the two GST types come
                ' from form fields shared by all lines.
                CmdItem.Parameters.Add("@MMPartyState", SqlDbType.VarChar).Value = PartyStateTXT.Text
                CmdItem.Parameters.Add("@MMPartyStateCode", SqlDbType.VarChar).Value = PartyStateCodeTXT.Text
                CmdItem.Parameters.Add("@MMGSTTransactonType", SqlDbType.VarChar).Value = GSTTType.Text
                CmdItem.Parameters.Add("@MMGSTBusinessType", SqlDbType.VarChar).Value = GSTBusType.Text
                ' The converted-currency name, rate and totals are read per line from cells 88 to
                ' 95, so lines of one voucher can carry different values here.
                CmdItem.Parameters.Add("@MMConvCurrencyNM", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(88).Value
                CmdItem.Parameters.Add("@MMConvCurrencyRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(89).Value
                CmdItem.Parameters.Add("@MMConvItemRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(90).Value
                CmdItem.Parameters.Add("@MMConvPriceTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(91).Value
                CmdItem.Parameters.Add("@MMConvDiscTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(92).Value
                CmdItem.Parameters.Add("@MMConvNetPrice", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(93).Value
                CmdItem.Parameters.Add("@MMConvTaxTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(94).Value
                CmdItem.Parameters.Add("@MMConvNetTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(95).Value
                CmdItem.Parameters.Add("@MMUpdRetaiPricePer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(96).Value
                CmdItem.Parameters.Add("@MMUpdRetaiPriceAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(97).Value
                CmdItem.Parameters.Add("@MMUpdWholesalePricePer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(98).Value
                CmdItem.Parameters.Add("@MMUpdWholesalePriceAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(99).Value
                CmdItem.Parameters.Add("@MMUpdMRPPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(100).Value
                CmdItem.Parameters.Add("@MMUpdMRPAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(101).Value
                CmdItem.Parameters.Add("@MMSection", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(102).Value
                CmdItem.Parameters.Add("@MMServiceReminder", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(103).Value
                CmdItem.Parameters.Add("@MMServiceRemindDays", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(104).Value
                CmdItem.Parameters.Add("@MMServiceDueDate", SqlDbType.Date).Value = TransactionsTBLDataGridView.CurrentRow.Cells(105).Value
                CmdItem.Parameters.Add("@MMDueTittle", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(106).Value
                CmdItem.Parameters.Add("@MMNonTaxableValue", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(107).Value
                ' Order type and order reference come from text boxes, so cells 108 and 109 are
                ' skipped. The order ID below likewise comes from OrderIDTxt, and cell 117 is
                ' skipped.
                CmdItem.Parameters.Add("@MMOrderType", SqlDbType.VarChar).Value = ordertypttxt.Text
                CmdItem.Parameters.Add("@MMSOrderRef", SqlDbType.VarChar).Value = orderrefertxt.Text
                CmdItem.Parameters.Add("@MMProfitPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(110).Value
                CmdItem.Parameters.Add("@MMFreeQty", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(111).Value
                CmdItem.Parameters.Add("@MMFreeAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(112).Value
                CmdItem.Parameters.Add("@MMFreePandL", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(113).Value
                CmdItem.Parameters.Add("@MMCountedQty", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(114).Value
                CmdItem.Parameters.Add("@MMNetCosting", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(115).Value
                CmdItem.Parameters.Add("@MMCoxtPlusTax", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(116).Value
                CmdItem.Parameters.Add("@MMOrderID", SqlDbType.VarChar).Value = OrderIDTxt.Text
                CmdItem.Parameters.Add("@MMPrint", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(118).Value
                CmdItem.Parameters.Add("@MMKOTPass", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(119).Value
                CmdItem.Parameters.Add("@MMRebatePer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(120).Value
                CmdItem.Parameters.Add("@MMRebateAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(121).Value
                CmdItem.Parameters.Add("@MMRebateSupplier", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(122).Value
                CmdItem.Parameters.Add("@MMLastCost", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(123).Value
                CmdItem.Parameters.Add("@MMLastCostTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(124).Value
                CmdItem.Parameters.Add("@MMAverageCost", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(125).Value
                CmdItem.Parameters.Add("@MMAverageCostTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(126).Value
                CmdItem.Parameters.Add("@MMlandingCost", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(127).Value
                CmdItem.Parameters.Add("@MMlandingCostTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(128).Value
                ' Shift is the last parameter and matches the last column and value. A column
                ' appended to the insert also needs its Add here, or the command fails when run
                ' because its parameter is undeclared.
                CmdItem.Parameters.Add("@MMShift", SqlDbType.VarChar).Value = ShiftTXT.Text


                ' The command is only stored here. It runs later with the others, after the walk
                ' over all rows has finished.
                lineCommands.Add(CmdItem)

                ' Advancing the binding source moves the grid's current row to the next line for
                ' the following pass.
                TransactionsTBLBindingSource.MoveNext()

            Next

            ' A failing line rolls back the lines already inserted (MainTransaction2.PostItems.vb).
            InsertLinesInOneTransaction(connection7, lineCommands)
            ' Returning to the first row leaves the grid at a known position once the batch has
            ' been handed on. If that call throws, this line is not reached and the position stays
            ' where the walk left it.
            TransactionsTBLBindingSource.MoveFirst()
        End If
    End Function
End Class
