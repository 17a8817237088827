' Posts the line items of a location-transfer voucher into TransactionsTBL. The method walks the
' transactions grid by moving its binding source from the first record. For each row it builds one
' parameterized insert that mixes header values from form controls with line values from fixed
' cell indexes of the current row. The commands are collected and handed, with the shared
' connection8, to InsertLinesInOneTransaction. The binding source position ties the loop, the cell
' reads and the final reset together, so anything else that moves it during the walk changes which
' rows are read. Nothing is written unless column 1 of the selected voucher setting row reads
' exactly "Location Transfer".
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Runtime.CompilerServices
Imports System.Security.Cryptography
Imports System.Xml.Serialization
Imports System.Drawing.Printing

Partial Public Class MainTransaction2
    Inherits Form

    ''' <summary>
    ''' Writes one TransactionsTBL row per line of the current voucher, and only when the selected
    ''' voucher setting is a location transfer. Each insert opens, executes and closes on its own
    ''' with no enclosing transaction. If a later line fails, the lines already inserted stay in the
    ''' table.
    ''' </summary>
    Private Function PostMainTransactionItemsLocationTransfer() As String
        ' The test is an exact text match on column 1 of the voucher setting grid. Any other
        ' voucher type falls straight through and nothing is written.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
            ' Worked: with 4 grid rows, rows is 5 and the loop runs i = 1 to 4, one insert per
            ' row. With 0 rows the loop body never runs.
            Dim rows As Integer = TransactionsTBLDataGridView.RowCount() + 1
            ' Line values are read through the grid's CurrentRow, never through i. The loop
            ' therefore depends on the binding source position: it must start at the first record
            ' and advance exactly once per pass.
            TransactionsTBLBindingSource.MoveFirst()
            ' The lines are built during the walk and inserted after it in one transaction, so a
            ' failing line leaves none of them in the table.
            Dim lineCommands As New List(Of SqlCommand)
            ' The loop bound Val(rows) - 1 comes back to the grid's RowCount, and i serves only as
            ' a counter. Each pass creates a fresh SqlCommand bound to connection8 but executes
            ' nothing, so no database work happens inside the loop.
            For i As Integer = 1 To Val(rows) - 1

                ' The column list and the values list are matched by position. A column added here
                ' needs its parameter at the same place in the values list and a matching
                ' Parameters.Add below.
                Dim cmd As New SqlCommand("insert into TransactionsTBL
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
@MMShift)", connection8)
                ' Header fields come from form controls and repeat on every line. Line fields come
                ' from fixed cell indexes of the current grid row, so inserting, removing or
                ' reordering a grid column shifts every index after it. A cell holding DBNull is
                ' stored as NULL. A parameter whose Value is Nothing is treated by SqlClient as
                ' not supplied, and the insert fails.
                cmd.Parameters.Add("@MMVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                ' The voucher type is read from the same cell the If tested. Every line posted by
                ' this method therefore stores "Location Transfer" as its type.
                cmd.Parameters.Add("@MMVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                ' The text box value is converted to Int only when the command runs. Empty or
                ' non-numeric voucher number text makes ExecuteNonQuery throw rather than return a
                ' count.
                cmd.Parameters.Add("@MMInvNo", SqlDbType.Int).Value = VcNoTxt.Text
                ' Party, tax number and reference are copied from the text boxes as typed. A
                ' TextBox Text is never Nothing, so an empty box stores an empty string on every
                ' line, not NULL.
                cmd.Parameters.Add("@MMParty", SqlDbType.VarChar).Value = PartyMain.Text
                cmd.Parameters.Add("@MMTaxNo", SqlDbType.VarChar).Value = TaxNoTXT.Text
                cmd.Parameters.Add("@MMReference", SqlDbType.VarChar).Value = ReferMain.Text
                ' DatePicMain.Value is a DateTime, and the Date parameter type keeps only the
                ' calendar date. The time of day shown on the picker is dropped.
                cmd.Parameters.Add("@MMDate", SqlDbType.Date).Value = DatePicMain.Value
                cmd.Parameters.Add("@MMPriceList", SqlDbType.VarChar).Value = PricelistCombo.Text
                ' The employee is read per row from cell 10, while the neighbouring header fields
                ' come from form controls. Two lines of the same voucher can therefore carry
                ' different employees.
                cmd.Parameters.Add("@MMEmployee", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(10).Value
                cmd.Parameters.Add("@MMMop", SqlDbType.VarChar).Value = MSModeOfPaymentComboBox.Text
                cmd.Parameters.Add("@MMUser", SqlDbType.VarChar).Value = UserLbL.Text
                ' The branch comes from a label on MdiMainFrm rather than from this form. The
                ' destination branch below reads the same label, so the two columns hold the same
                ' text on each line.
                cmd.Parameters.Add("@MMBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                ' The serial number is read from cell 14 as Int and converted only when the
                ' command runs. A non-numeric cell makes the later execution throw, not this
                ' assignment.
                cmd.Parameters.Add("@MMSlNo", SqlDbType.Int).Value = TransactionsTBLDataGridView.CurrentRow.Cells(14).Value
                ' Cells 15 to 24 feed item name through batch code in column-list order, one cell
                ' per column. Cell 16 is the other-language name and cell 24 the batch code.
                cmd.Parameters.Add("@MMItemName", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
                ' This is the only line parameter typed NVarChar, so the other-language name is
                ' sent as Unicode text. Typed as VarChar, characters outside the server code page
                ' could be replaced.
                cmd.Parameters.Add("@MMItemNameOthLang", SqlDbType.NVarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(16).Value
                cmd.Parameters.Add("@MMItemCode", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
                cmd.Parameters.Add("@MMBarcode", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(18).Value
                cmd.Parameters.Add("@MMModeOfItem", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(19).Value
                cmd.Parameters.Add("@MMUnit", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(20).Value
                cmd.Parameters.Add("@MMCategory", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(21).Value
                cmd.Parameters.Add("@MMManufacturer", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(22).Value
                cmd.Parameters.Add("@MMRack", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(23).Value
                cmd.Parameters.Add("@MMBatchCode", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(24).Value
                ' The packing date comes from cell 63, out of sequence with its neighbours. Keep
                ' that index tied to the packing-date column, not to its place in this list.
                cmd.Parameters.Add("@MMBatchPackingDt", SqlDbType.Date).Value = TransactionsTBLDataGridView.CurrentRow.Cells(63).Value
                ' After the packing date's detour to cell 63, the sequence resumes at 25. The run
                ' 24, 25, 26 stays contiguous for batch code, expiry and tax class.
                cmd.Parameters.Add("@MMBatchExpiry", SqlDbType.Date).Value = TransactionsTBLDataGridView.CurrentRow.Cells(25).Value
                cmd.Parameters.Add("@MMTaxClass", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(26).Value
                ' Tax percent and the amounts that follow are typed Money, which SQL Server stores
                ' with four decimal places. A rate such as 12.34567 therefore cannot be kept
                ' exactly.
                cmd.Parameters.Add("@MMTaxPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(27).Value
                cmd.Parameters.Add("@MMQty", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(28).Value
                ' Quantity in reads cell 30 and quantity out reads cell 29, crossing the order of
                ' the column list. Swapping either index would exchange the in and out quantities
                ' on every posted line.
                cmd.Parameters.Add("@MMQtyIN", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(30).Value
                cmd.Parameters.Add("@MMQtyOUT", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(29).Value
                ' From rate onward, cells 31 to 55 map one to one onto rate through profit total
                ' in column-list order.
                cmd.Parameters.Add("@MMRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                cmd.Parameters.Add("@MMDiscountPercPerItem", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(32).Value
                cmd.Parameters.Add("@MMDiscAmtPerItem", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(33).Value
                cmd.Parameters.Add("@MMTaxableRatePerItem", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(34).Value
                cmd.Parameters.Add("@MMTaxRatePerItem", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(35).Value
                cmd.Parameters.Add("@MMTaxableRateWithTax", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(36).Value
                ' The GST figures come in percent-then-amount pairs on adjacent cells: SGST 37/38,
                ' CGST 39/40, IGST 41/42 and cess 43/44. Moving one column breaks the pairing of
                ' both its neighbours.
                cmd.Parameters.Add("@MMSgstPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(37).Value
                cmd.Parameters.Add("@MMSgstAmtTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(38).Value
                cmd.Parameters.Add("@MMCgstPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(39).Value
                cmd.Parameters.Add("@MMCgstAmtTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(40).Value
                cmd.Parameters.Add("@MMIGstPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(41).Value
                cmd.Parameters.Add("@MMIgstAmtTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(42).Value
                cmd.Parameters.Add("@MMCessPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(43).Value
                cmd.Parameters.Add("@MMCessAmtTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(44).Value
                ' Grand, discount, taxable, tax and net totals come from cells 45 to 49. They are
                ' copied as the grid holds them, and nothing here recomputes them from the
                ' per-item values.
                cmd.Parameters.Add("@MMGrandTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(45).Value
                cmd.Parameters.Add("@MMDiscountTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(46).Value
                cmd.Parameters.Add("@MMTaxableTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(47).Value
                cmd.Parameters.Add("@MMTaxTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(48).Value
                cmd.Parameters.Add("@MMNetTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(49).Value
                cmd.Parameters.Add("@MMCostRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(50).Value
                cmd.Parameters.Add("@MMSalesRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(51).Value
                cmd.Parameters.Add("@MMWholeSaleRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(52).Value
                cmd.Parameters.Add("@MMMrpRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(53).Value
                cmd.Parameters.Add("@MMProfitPerQty", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(54).Value
                cmd.Parameters.Add("@MMProfitTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(55).Value
                ' The four status columns from cells 56 to 59 are sent as VarChar text exactly as
                ' the cells hold them.
                cmd.Parameters.Add("@MMLineDescription", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(56).Value
                cmd.Parameters.Add("@MMProcessingStatus", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(57).Value
                cmd.Parameters.Add("@MMBatchStatus", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(58).Value
                cmd.Parameters.Add("@MMUnitConvStatus", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(59).Value
                ' The destination branch comes from the branch label, not from cell 60, which is
                ' skipped. Each line therefore shows the same branch and destination branch.
                cmd.Parameters.Add("@MMDestinationBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                ' The transaction branch comes from cell 61. Cell 62 is skipped because the
                ' process status below is a literal, and cell 63 was already used for the packing
                ' date.
                cmd.Parameters.Add("@MMTransactionBranch", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(61).Value
                ' The status is a fixed literal rather than a grid value, so every line inserted
                ' here starts with the same text.
                cmd.Parameters.Add("@MMProcessStatus", SqlDbType.VarChar).Value = "Non Imported"
                ' Cells 64 to 75 map consecutively onto item description through import voucher
                ' date.
                cmd.Parameters.Add("@MMItemDescription", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(64).Value
                cmd.Parameters.Add("@MMImportingReference", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(65).Value
                cmd.Parameters.Add("@MMPartyItemReference", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(66).Value
                cmd.Parameters.Add("@MMWarranty", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(67).Value
                cmd.Parameters.Add("@MMCountryOfOrigin", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(68).Value
                cmd.Parameters.Add("@MMCustomize1", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(69).Value
                cmd.Parameters.Add("@MMCustomize2", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(70).Value
                cmd.Parameters.Add("@MMCustomize3", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(71).Value
                cmd.Parameters.Add("@MMImportVoucher", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(72).Value
                cmd.Parameters.Add("@MMImportVoucherNo", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(73).Value
                cmd.Parameters.Add("@MMImportVoucherReference", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(74).Value
                ' The import voucher date is typed Date. A cell holding text that cannot be read
                ' as a date makes the later execution throw.
                cmd.Parameters.Add("@MMImportVoucherDate", SqlDbType.Date).Value = TransactionsTBLDataGridView.CurrentRow.Cells(75).Value
                ' The stock location comes from the destination combo for every line, not from the
                ' row. All lines of one posting go to the single location chosen on the form, and
                ' an empty combo stores an empty string on each of them.
                cmd.Parameters.Add("@MMStkLocation", SqlDbType.VarChar).Value = DestLocationCombo.Text
                ' Cell 76 is skipped because the stock location comes from the combo. The sequence
                ' resumes at 77 for the project reference.
                cmd.Parameters.Add("@MMProjectRef", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(77).Value
                cmd.Parameters.Add("@MMArea", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(78).Value
                ' Total cost through landing cost per unit, cells 79 to 83, are sent as VarChar
                ' even though they carry cost figures. Numeric cell values travel as text, and any
                ' conversion to the column type happens on the server.
                cmd.Parameters.Add("@MMTotalCost", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(79).Value
                cmd.Parameters.Add("@MMTAXCatShortNo", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(80).Value
                cmd.Parameters.Add("@MMRateExtraAddDivided", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(81).Value
                cmd.Parameters.Add("@MMTotalLandingCost", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(82).Value
                cmd.Parameters.Add("@MMLandingCostPerUnit", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(83).Value
                ' Party state, state code and the two GST type fields come from form controls, so
                ' cells 84 to 87 are not read. Each line repeats the same header values.
                cmd.Parameters.Add("@MMPartyState", SqlDbType.VarChar).Value = PartyStateTXT.Text
                cmd.Parameters.Add("@MMPartyStateCode", SqlDbType.VarChar).Value = PartyStateCodeTXT.Text
                cmd.Parameters.Add("@MMGSTTransactonType", SqlDbType.VarChar).Value = GSTTType.Text
                cmd.Parameters.Add("@MMGSTBusinessType", SqlDbType.VarChar).Value = GSTBusType.Text
                ' Cells 88 to 95 carry the currency name, then the converted rate and totals. All
                ' of them are Money except the name.
                cmd.Parameters.Add("@MMConvCurrencyNM", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(88).Value
                cmd.Parameters.Add("@MMConvCurrencyRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(89).Value
                cmd.Parameters.Add("@MMConvItemRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(90).Value
                cmd.Parameters.Add("@MMConvPriceTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(91).Value
                cmd.Parameters.Add("@MMConvDiscTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(92).Value
                cmd.Parameters.Add("@MMConvNetPrice", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(93).Value
                cmd.Parameters.Add("@MMConvTaxTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(94).Value
                cmd.Parameters.Add("@MMConvNetTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(95).Value
                ' The price-update fields come in percent-then-amount pairs on cells 96/97, 98/99
                ' and 100/101 for retail, wholesale and MRP.
                cmd.Parameters.Add("@MMUpdRetaiPricePer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(96).Value
                cmd.Parameters.Add("@MMUpdRetaiPriceAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(97).Value
                cmd.Parameters.Add("@MMUpdWholesalePricePer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(98).Value
                cmd.Parameters.Add("@MMUpdWholesalePriceAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(99).Value
                cmd.Parameters.Add("@MMUpdMRPPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(100).Value
                cmd.Parameters.Add("@MMUpdMRPAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(101).Value
                ' Section and service reminder fields come from cells 102 to 106. The reminder day
                ' count is sent as VarChar, not as a number.
                cmd.Parameters.Add("@MMSection", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(102).Value
                cmd.Parameters.Add("@MMServiceReminder", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(103).Value
                cmd.Parameters.Add("@MMServiceRemindDays", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(104).Value
                ' The service due date is typed Date. A DBNull cell stores NULL, and an unreadable
                ' value makes execution throw.
                cmd.Parameters.Add("@MMServiceDueDate", SqlDbType.Date).Value = TransactionsTBLDataGridView.CurrentRow.Cells(105).Value
                cmd.Parameters.Add("@MMDueTittle", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(106).Value
                cmd.Parameters.Add("@MMNonTaxableValue", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(107).Value
                ' Order type and order reference come from text boxes, so cells 108 and 109 are
                ' not read. Empty boxes store empty strings.
                cmd.Parameters.Add("@MMOrderType", SqlDbType.VarChar).Value = ordertypttxt.Text
                cmd.Parameters.Add("@MMSOrderRef", SqlDbType.VarChar).Value = orderrefertxt.Text
                ' Profit percent through cost-plus-tax map onto cells 110 to 116 in order, all
                ' typed Money.
                cmd.Parameters.Add("@MMProfitPer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(110).Value
                cmd.Parameters.Add("@MMFreeQty", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(111).Value
                cmd.Parameters.Add("@MMFreeAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(112).Value
                cmd.Parameters.Add("@MMFreePandL", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(113).Value
                cmd.Parameters.Add("@MMCountedQty", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(114).Value
                cmd.Parameters.Add("@MMNetCosting", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(115).Value
                cmd.Parameters.Add("@MMCoxtPlusTax", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(116).Value
                ' The order ID is a header value from OrderIDTxt, so cell 117 is skipped and every
                ' line carries the same ID.
                cmd.Parameters.Add("@MMOrderID", SqlDbType.VarChar).Value = OrderIDTxt.Text
                ' Cells 118 to 128 map in order onto print flag through landing cost total. The
                ' last six carry the last, average and landing cost pairs, each per unit then
                ' total.
                cmd.Parameters.Add("@MMPrint", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(118).Value
                cmd.Parameters.Add("@MMKOTPass", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(119).Value
                cmd.Parameters.Add("@MMRebatePer", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(120).Value
                cmd.Parameters.Add("@MMRebateAmt", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(121).Value
                cmd.Parameters.Add("@MMRebateSupplier", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(122).Value
                cmd.Parameters.Add("@MMLastCost", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(123).Value
                cmd.Parameters.Add("@MMLastCostTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(124).Value
                cmd.Parameters.Add("@MMAverageCost", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(125).Value
                cmd.Parameters.Add("@MMAverageCostTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(126).Value
                cmd.Parameters.Add("@MMlandingCost", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(127).Value
                cmd.Parameters.Add("@MMlandingCostTotal", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(128).Value
                ' The shift is a header value from ShiftTXT and is the same on every line of this
                ' posting.
                cmd.Parameters.Add("@MMShift", SqlDbType.VarChar).Value = ShiftTXT.Text


                ' The command is only queued here and runs after the grid walk ends. The
                ' parameters already hold what was read on this pass, so the binding source moving
                ' on does not change them.
                lineCommands.Add(cmd)
                ' Without this advance every pass would read the same CurrentRow and insert the
                ' first line again and again.
                TransactionsTBLBindingSource.MoveNext()
            Next
            ' A failing line rolls back the lines already inserted (MainTransaction2.PostItems.vb).
            InsertLinesInOneTransaction(connection8, lineCommands)
            ' Returns the position to the first record, so the grid is left where the loop
            ' started.
            TransactionsTBLBindingSource.MoveFirst()
        End If
    End Function
End Class
