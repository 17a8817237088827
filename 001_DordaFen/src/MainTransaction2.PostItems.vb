' Saves the lines of the transaction grid as rows of TransactionsTBL. PostMainTransactionItems
' walks the grid's binding source from the first record and builds one parameterized insert per
' record. Each insert mixes voucher-level values taken from form controls with line values read
' from the grid's current row by fixed cell index. The commands are only collected during the
' walk, then handed to InsertLinesInOneTransaction, which runs them in one SqlTransaction on the
' shared connection field and leaves that connection closed. After a successful post the binding
' source is put back on its first record.
Imports System.Data.SqlClient

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Posts every grid line as one inserted row. Rows are never indexed directly: each pass reads
    ''' CurrentRow, and the binding source's position decides which record that is. Any exception
    ''' from building or running the inserts is not caught here, so it reaches the caller.
    ''' </summary>
    Private Function PostMainTransactionItems() As String

        Dim vrow As Integer
        ' vrow is one more than RowCount, and the loop bound subtracts that one again, so the loop
        ' runs exactly RowCount times. For example, 3 rows give vrow 4 and passes 1 to 3. With 0
        ' rows the loop does not run, and the helper still opens, commits and closes an empty
        ' transaction.
        vrow = TransactionsTBLDataGridView.RowCount + 1

        ' Starting at record 0 is what makes the walk cover every line. If the walk began at the
        ' user's current selection, the lines above it would never be read.
        TransactionsTBLBindingSource.MoveFirst()

        ' Each line's command is built while the grid walks its rows and run only after the walk,
        ' so no grid event of the walk (the batch picker's stock query) waits on the open
        ' transaction below.
        Dim lineCommands As New List(Of SqlCommand)
        For rowcount As Integer = 1 To Val(vrow) - 1

            Dim MainMasterSql As SqlCommand

            ' The command is only bound to the shared connection here and is not run yet. Each @MM
            ' name below must match a placeholder in this values list. SqlClient pairs parameters
            ' by name, so the order of the Add calls does not matter, but a misspelt or missing
            ' name fails only when the command runs.
            MainMasterSql =
    New SqlCommand("insert into TransactionsTBL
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
MShift,
MImageURL,
MImage,
MUniqueLineIDVoucher,
MUniqueLineIDTarget,
MUniqueLineIDTargetVcType)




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
@MMShift,
@MMImageURL,
@MMImage,
@MMUniqueLineIDVoucher,
@MMUniqueLineIDTarget,
@MMUniqueLineIDTargetVcType)", connection)
            ' Values taken from form controls, such as this title, are the same on every pass, so
            ' each line of one voucher repeats them. Only the CurrentRow cells differ from line to
            ' line.
            MainMasterSql.Parameters.Add("@MMVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            ' The voucher-settings grid is not moved by this loop. Its current row's column 1
            ' therefore gives the same voucher type to every line.
            MainMasterSql.Parameters.Add("@MMVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            ' An Int parameter is given text here. SqlClient converts the value only when the
            ' command executes, so a non-numeric voucher number throws inside the transaction, and
            ' the lines inserted before it are rolled back.
            MainMasterSql.Parameters.Add("@MMInvNo", SqlDbType.Int).Value = VcNoTxt.Text
            MainMasterSql.Parameters.Add("@MMParty", SqlDbType.VarChar).Value = PartyMain.Text
            MainMasterSql.Parameters.Add("@MMTaxNo", SqlDbType.VarChar).Value = TaxNoTXT.Text
            MainMasterSql.Parameters.Add("@MMReference", SqlDbType.VarChar).Value = ReferMain.Text
            ' SqlDbType.Date keeps only the date part of the picker's DateTime, so any time of day
            ' is dropped.
            MainMasterSql.Parameters.Add("@MMDate", SqlDbType.Date).Value = DatePicMain.Value
            MainMasterSql.Parameters.Add("@MMPriceList", SqlDbType.VarChar).Value = PricelistCombo.Text
            ' The employee is read per line from cell 10 of the grid, not from a form control.
            ' Cells 11 to 13 are not read by this insert.
            MainMasterSql.Parameters.Add("@MMEmployee", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(10).Value
            MainMasterSql.Parameters.Add("@MMMop", SqlDbType.VarChar).Value = MSModeOfPaymentComboBox.Text
            MainMasterSql.Parameters.Add("@MMUser", SqlDbType.VarChar).Value = UserLbL.Text
            ' The branch comes from the main MDI form's label, not from this form. Every line of
            ' one save carries that branch.
            MainMasterSql.Parameters.Add("@MMBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            ' From here on, each value is read by a fixed column index. If a grid column is added,
            ' removed or moved, the values after it shift into the wrong fields, and this raises
            ' no error wherever the types still convert.
            MainMasterSql.Parameters.Add("@MMSlNo", SqlDbType.Int).Value = TransactionsTBLDataGridView.CurrentRow.Cells(14).Value
            MainMasterSql.Parameters.Add("@MMItemName", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
            MainMasterSql.Parameters.Add("@MMItemNameOthLang", SqlDbType.NVarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(16).Value
            MainMasterSql.Parameters.Add("@MMItemCode", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
            MainMasterSql.Parameters.Add("@MMBarcode", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(18).Value
            MainMasterSql.Parameters.Add("@MMModeOfItem", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(19).Value
            MainMasterSql.Parameters.Add("@MMUnit", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(20).Value
            MainMasterSql.Parameters.Add("@MMCategory", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(21).Value
            MainMasterSql.Parameters.Add("@MMManufacturer", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(22).Value
            MainMasterSql.Parameters.Add("@MMRack", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(23).Value
            MainMasterSql.Parameters.Add("@MMBatchCode", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(24).Value
            ' The packing date reads cell 63, out of step with its neighbours, while the expiry
            ' below reads cell 25. Cell 62 is not read at all.
            MainMasterSql.Parameters.Add("@MMBatchPackingDt", SqlDbType.Date).Value = TransactionsTBLDataGridView.CurrentRow.Cells(63).Value
            MainMasterSql.Parameters.Add("@MMBatchExpiry", SqlDbType.Date).Value = TransactionsTBLDataGridView.CurrentRow.Cells(25).Value
            MainMasterSql.Parameters.Add("@MMTaxClass", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(26).Value
            ' Percentages, quantities and rates are all sent as Money, which keeps four decimal
            ' places. A quantity of 1.23456, for example, cannot be stored at full precision.
            MainMasterSql.Parameters.Add("@MMTaxPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(27).Value
            MainMasterSql.Parameters.Add("@MMQty", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(28).Value
            MainMasterSql.Parameters.Add("@MMQtyIN", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(29).Value
            MainMasterSql.Parameters.Add("@MMQtyOUT", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(30).Value
            MainMasterSql.Parameters.Add("@MMRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
            MainMasterSql.Parameters.Add("@MMDiscountPercPerItem", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(32).Value
            MainMasterSql.Parameters.Add("@MMDiscAmtPerItem", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(33).Value
            MainMasterSql.Parameters.Add("@MMTaxableRatePerItem", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(34).Value
            MainMasterSql.Parameters.Add("@MMTaxRatePerItem", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(35).Value
            MainMasterSql.Parameters.Add("@MMTaxableRateWithTax", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(36).Value
            MainMasterSql.Parameters.Add("@MMSgstPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(37).Value
            MainMasterSql.Parameters.Add("@MMSgstAmtTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(38).Value
            MainMasterSql.Parameters.Add("@MMCgstPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(39).Value
            MainMasterSql.Parameters.Add("@MMCgstAmtTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(40).Value
            MainMasterSql.Parameters.Add("@MMIGstPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(41).Value
            MainMasterSql.Parameters.Add("@MMIgstAmtTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(42).Value
            MainMasterSql.Parameters.Add("@MMCessPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(43).Value
            MainMasterSql.Parameters.Add("@MMCessAmtTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(44).Value
            MainMasterSql.Parameters.Add("@MMGrandTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(45).Value
            MainMasterSql.Parameters.Add("@MMDiscountTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(46).Value
            MainMasterSql.Parameters.Add("@MMTaxableTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(47).Value
            MainMasterSql.Parameters.Add("@MMTaxTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(48).Value
            MainMasterSql.Parameters.Add("@MMNetTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(49).Value
            MainMasterSql.Parameters.Add("@MMCostRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(50).Value
            MainMasterSql.Parameters.Add("@MMSalesRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(51).Value
            MainMasterSql.Parameters.Add("@MMWholeSaleRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(52).Value
            MainMasterSql.Parameters.Add("@MMMrpRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(53).Value
            MainMasterSql.Parameters.Add("@MMProfitPerQty", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(54).Value
            MainMasterSql.Parameters.Add("@MMProfitTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(55).Value
            MainMasterSql.Parameters.Add("@MMLineDescription", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(56).Value
            MainMasterSql.Parameters.Add("@MMProcessingStatus", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(57).Value
            MainMasterSql.Parameters.Add("@MMBatchStatus", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(58).Value
            MainMasterSql.Parameters.Add("@MMUnitConvStatus", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(59).Value
            MainMasterSql.Parameters.Add("@MMDestinationBranch", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(60).Value
            MainMasterSql.Parameters.Add("@MMTransactionBranch", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(61).Value
            ' Every saved line gets this literal status, whatever the grid row holds.
            MainMasterSql.Parameters.Add("@MMProcessStatus", SqlDbType.VarChar).Value = "Non Imported"
            MainMasterSql.Parameters.Add("@MMItemDescription", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(64).Value
            MainMasterSql.Parameters.Add("@MMImportingReference", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(65).Value
            MainMasterSql.Parameters.Add("@MMPartyItemReference", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(66).Value
            MainMasterSql.Parameters.Add("@MMWarranty", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(67).Value
            MainMasterSql.Parameters.Add("@MMCountryOfOrigin", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(68).Value
            MainMasterSql.Parameters.Add("@MMCustomize1", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(69).Value
            MainMasterSql.Parameters.Add("@MMCustomize2", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(70).Value
            MainMasterSql.Parameters.Add("@MMCustomize3", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(71).Value
            MainMasterSql.Parameters.Add("@MMImportVoucher", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(72).Value
            MainMasterSql.Parameters.Add("@MMImportVoucherNo", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(73).Value
            MainMasterSql.Parameters.Add("@MMImportVoucherReference", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(74).Value
            MainMasterSql.Parameters.Add("@MMImportVoucherDate", SqlDbType.Date).Value = TransactionsTBLDataGridView.CurrentRow.Cells(75).Value
            MainMasterSql.Parameters.Add("@MMStkLocation", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(76).Value
            MainMasterSql.Parameters.Add("@MMProjectRef", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(77).Value
            MainMasterSql.Parameters.Add("@MMArea", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(78).Value
            MainMasterSql.Parameters.Add("@MMTotalCost", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(79).Value
            MainMasterSql.Parameters.Add("@MMTAXCatShortNo", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(80).Value
            MainMasterSql.Parameters.Add("@MMRateExtraAddDivided", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(81).Value
            MainMasterSql.Parameters.Add("@MMTotalLandingCost", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(82).Value
            MainMasterSql.Parameters.Add("@MMLandingCostPerUnit", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(83).Value
            ' Cells 84 to 87 are skipped. The party state, state code and both GST types come from
            ' form text boxes, so they are identical on every line.
            MainMasterSql.Parameters.Add("@MMPartyState", SqlDbType.VarChar).Value = PartyStateTXT.Text
            MainMasterSql.Parameters.Add("@MMPartyStateCode", SqlDbType.VarChar).Value = PartyStateCodeTXT.Text
            MainMasterSql.Parameters.Add("@MMGSTTransactonType", SqlDbType.VarChar).Value = GSTTType.Text
            MainMasterSql.Parameters.Add("@MMGSTBusinessType", SqlDbType.VarChar).Value = GSTBusType.Text
            MainMasterSql.Parameters.Add("@MMConvCurrencyNM", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(88).Value
            MainMasterSql.Parameters.Add("@MMConvCurrencyRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(89).Value
            MainMasterSql.Parameters.Add("@MMConvItemRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(90).Value
            MainMasterSql.Parameters.Add("@MMConvPriceTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(91).Value
            MainMasterSql.Parameters.Add("@MMConvDiscTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(92).Value
            MainMasterSql.Parameters.Add("@MMConvNetPrice", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(93).Value
            MainMasterSql.Parameters.Add("@MMConvTaxTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(94).Value
            MainMasterSql.Parameters.Add("@MMConvNetTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(95).Value
            MainMasterSql.Parameters.Add("@MMUpdRetaiPricePer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(96).Value
            MainMasterSql.Parameters.Add("@MMUpdRetaiPriceAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(97).Value
            MainMasterSql.Parameters.Add("@MMUpdWholesalePricePer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(98).Value
            MainMasterSql.Parameters.Add("@MMUpdWholesalePriceAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(99).Value
            MainMasterSql.Parameters.Add("@MMUpdMRPPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(100).Value
            MainMasterSql.Parameters.Add("@MMUpdMRPAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(101).Value
            MainMasterSql.Parameters.Add("@MMSection", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(102).Value
            MainMasterSql.Parameters.Add("@MMServiceReminder", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(103).Value
            MainMasterSql.Parameters.Add("@MMServiceRemindDays", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(104).Value
            MainMasterSql.Parameters.Add("@MMServiceDueDate", SqlDbType.Date).Value = TransactionsTBLDataGridView.CurrentRow.Cells(105).Value
            MainMasterSql.Parameters.Add("@MMDueTittle", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(106).Value
            MainMasterSql.Parameters.Add("@MMNonTaxableValue", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(107).Value
            ' Order type and order reference take the place of cells 108 and 109 and come from the
            ' form, so they are the same for the whole voucher.
            MainMasterSql.Parameters.Add("@MMOrderType", SqlDbType.VarChar).Value = ordertypttxt.Text
            MainMasterSql.Parameters.Add("@MMSOrderRef", SqlDbType.VarChar).Value = orderrefertxt.Text
            MainMasterSql.Parameters.Add("@MMProfitPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(110).Value
            MainMasterSql.Parameters.Add("@MMFreeQty", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(111).Value
            MainMasterSql.Parameters.Add("@MMFreeAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(112).Value
            MainMasterSql.Parameters.Add("@MMFreePandL", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(113).Value
            MainMasterSql.Parameters.Add("@MMCountedQty", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(114).Value
            MainMasterSql.Parameters.Add("@MMNetCosting", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(115).Value
            MainMasterSql.Parameters.Add("@MMCoxtPlusTax", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(116).Value
            ' The order ID comes from the form in place of cell 117, so it is shared by all lines.
            MainMasterSql.Parameters.Add("@MMOrderID", SqlDbType.VarChar).Value = OrderIDTxt.Text
            MainMasterSql.Parameters.Add("@MMPrint", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(118).Value
            MainMasterSql.Parameters.Add("@MMKOTPass", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(119).Value
            MainMasterSql.Parameters.Add("@MMRebatePer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(120).Value
            MainMasterSql.Parameters.Add("@MMRebateAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(121).Value
            MainMasterSql.Parameters.Add("@MMRebateSupplier", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(122).Value
            MainMasterSql.Parameters.Add("@MMLastCost", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(123).Value
            MainMasterSql.Parameters.Add("@MMLastCostTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(124).Value
            MainMasterSql.Parameters.Add("@MMAverageCost", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(125).Value
            MainMasterSql.Parameters.Add("@MMAverageCostTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(126).Value
            MainMasterSql.Parameters.Add("@MMlandingCost", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(127).Value
            MainMasterSql.Parameters.Add("@MMlandingCostTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(128).Value
            ' The shift is a form-level value repeated on each line, not read from the grid.
            MainMasterSql.Parameters.Add("@MMShift", SqlDbType.VarChar).Value = ShiftTXT.Text
            MainMasterSql.Parameters.Add("@MMImageURL", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(129).Value
            ' The image cell's value is passed as it is, as an Image-typed parameter.
            MainMasterSql.Parameters.Add("@MMImage", SqlDbType.Image).Value = TransactionsTBLDataGridView.CurrentRow.Cells(130).Value
            ' The last three cells are read at indexes 131 to 133, so the grid needs at least 134
            ' columns. A missing column throws here while the commands are still being built,
            ' before any insert runs, so the database is left untouched.
            MainMasterSql.Parameters.Add("@MMUniqueLineIDVoucher", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(131).Value
            MainMasterSql.Parameters.Add("@MMUniqueLineIDTarget", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(132).Value
            MainMasterSql.Parameters.Add("@MMUniqueLineIDTargetVcType", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(133).Value
            ' The command is kept, not executed. From here on the helper owns it and disposes it.
            lineCommands.Add(MainMasterSql)

            ' Moving the binding source is what changes CurrentRow for the next pass. Without this
            ' call every pass would read the same line, and that line would be saved RowCount
            ' times.
            TransactionsTBLBindingSource.MoveNext()
        Next

        ' All lines are inserted in one transaction on one connection. If a later line fails,
        ' the lines already inserted are rolled back and the connection is closed.
        InsertLinesInOneTransaction(connection, lineCommands)

        ' Puts the grid back on its first line after posting. This line is reached only if the
        ' helper did not throw; on an exception the grid stays on the last line read.
        TransactionsTBLBindingSource.MoveFirst()


    End Function

    ''' <summary>
    ''' Runs the line inserts that a save built while walking the grid, in one transaction on the
    ''' given connection. A line that reports a count other than 1 shows a message and the rest
    ''' still run; an exception rolls back every line already inserted. The commands are disposed
    ''' and the connection is closed either way.
    ''' </summary>
    Private Sub InsertLinesInOneTransaction(lineConnection As SqlConnection, lineCommands As List(Of SqlCommand))
        ' SqlConnection.Open throws if the connection is already open, so a connection that
        ' earlier code left open is closed first. That lets the Open below always start from a
        ' closed state.
        If lineConnection.State = ConnectionState.Open Then
            lineConnection.Close()
        End If
        lineConnection.Open()
        ' The transaction begins only after the connection is open. Every command must be enlisted
        ' in it before it runs.
        Dim trans As SqlTransaction = lineConnection.BeginTransaction()
        Try
            For Each lineCommand As SqlCommand In lineCommands
                ' SqlClient refuses to execute a command on a connection that has a pending local
                ' transaction unless the command's Transaction is set. The commands were built on
                ' this same connection, so assigning the transaction is all each one needs.
                lineCommand.Transaction = trans
                ' ExecuteNonQuery returns the number of rows affected, and a single-row insert
                ' reports 1. Any other count only shows a message. The loop goes on and the
                ' transaction is still committed.
                If lineCommand.ExecuteNonQuery() = 1 Then
                Else
                    ' The message box is modal and appears while the transaction is still open, so
                    ' its locks are held until the user dismisses it.
                    MsgBox("Error")
                End If
            Next
            ' The commit comes only after every command has run. For example, with 3 lines where
            ' the second throws, the first is rolled back and the third never executes.
            trans.Commit()
        Catch
            ' The bare Catch takes any exception, including type-conversion failures raised during
            ' execution, so every failure path rolls back all lines inserted so far.
            trans.Rollback()
            ' Throw rethrows the original exception with its stack. PostMainTransactionItems does
            ' not catch it, so the error reaches whoever started the save.
            Throw
        Finally
            ' Finally runs after both the commit and the rethrow. After it the list's commands are
            ' disposed and cannot be run again, so each save must build fresh ones.
            For Each lineCommand As SqlCommand In lineCommands
                lineCommand.Dispose()
            Next
            ' The transaction has already been committed or rolled back by this point, so
            ' disposing it only releases it.
            trans.Dispose()
            ' The shared connection is left closed on every path. Later code that uses it must
            ' open it again; this helper reopens it itself on each call.
            lineConnection.Close()
        End Try
    End Sub

End Class
