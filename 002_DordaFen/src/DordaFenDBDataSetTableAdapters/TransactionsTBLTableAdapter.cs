/*
 * Deletes one row through a data adapter's delete command by loading the caller's copy of that
 * row's original values into the command's parameters by position and then running the command.
 * The single method puts the integer key in parameter 0. Each of the remaining 138 arguments fills
 * two slots: a flag that is 1 when the original value was null and 0 otherwise, then the value
 * itself or DBNull. Argument order and parameter order must stay in step, because nothing is
 * matched by name. The connection is opened only when it is not already open, and it is closed
 * afterwards only if it started closed. The affected row count is returned.
 */
namespace DordaFen.DordaFenDBDataSetTableAdapters {
    using System;
    
    
    /// <summary>
    ///Represents the connection and commands used to retrieve and save data.
    ///</summary>
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.ComponentModel.DataObjectAttribute(true)]
    [global::System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" +
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
    public partial class TransactionsTBLTableAdapter : global::System.ComponentModel.Component {
        
        /// <summary>
        /// Writes a snapshot of one row's original values into DeleteCommand.Parameters and runs
        /// the command, returning the count that ExecuteNonQuery reports. The command must hold at
        /// least 277 parameters: one key slot followed by 138 flag and value pairs. An index past
        /// the end of the collection throws before anything executes. Strings are tested against
        /// null and nullable structs against HasValue, so a whitespace-only string or a numeric
        /// zero still counts as a present value. The attributes mark this as the default delete
        /// method for data designers and let the debugger step over it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
        [global::System.ComponentModel.DataObjectMethodAttribute(global::System.ComponentModel.DataObjectMethodType.Delete, true)]
        public virtual int Delete(int Original_MID, string Original_MVoucherName, string Original_MVoucherType, global::System.Nullable<int> Original_MInvNo, string Original_MParty, string Original_MTaxNo, global::System.Nullable<global::System.DateTime> Original_MDate, global::System.Nullable<global::System.TimeSpan> Original_MTime, string Original_MPriceList, string Original_MEmployee, string Original_MMop, string Original_MUser, string Original_MBranch, global::System.Nullable<int> Original_MSlNo, string Original_MItemCode, string Original_MBarcode, string Original_MModeOfItem, string Original_MUnit, string Original_MCategory, string Original_MManufacturer, string Original_MRack, string Original_MBatchCode, global::System.Nullable<global::System.DateTime> Original_MBatchPackingDt, global::System.Nullable<global::System.DateTime> Original_MBatchExpiry, string Original_MTaxClass, global::System.Nullable<decimal> Original_MTaxPer, global::System.Nullable<decimal> Original_MQty, global::System.Nullable<decimal> Original_MQtyIN, global::System.Nullable<decimal> Original_MQtyOUT, global::System.Nullable<decimal> Original_MRate, global::System.Nullable<decimal> Original_MDiscountPercPerItem, global::System.Nullable<decimal> Original_MDiscAmtPerItem, global::System.Nullable<decimal> Original_MTaxableRatePerItem, global::System.Nullable<decimal> Original_MTaxRatePerItem, global::System.Nullable<decimal> Original_MTaxableRateWithTax, global::System.Nullable<decimal> Original_MSgstPer, global::System.Nullable<decimal> Original_MSgstAmtTotal, global::System.Nullable<decimal> Original_MCgstPer, global::System.Nullable<decimal> Original_MCgstAmtTotal, global::System.Nullable<decimal> Original_MIGstPer, global::System.Nullable<decimal> Original_MIgstAmtTotal, global::System.Nullable<decimal> Original_MCessPer, global::System.Nullable<decimal> Original_MCessAmtTotal, global::System.Nullable<decimal> Original_MGrandTotal, global::System.Nullable<decimal> Original_MDiscountTotal, global::System.Nullable<decimal> Original_MTaxableTotal, global::System.Nullable<decimal> Original_MTaxTotal, global::System.Nullable<decimal> Original_MNetTotal, global::System.Nullable<decimal> Original_MCostRate, global::System.Nullable<decimal> Original_MSalesRate, global::System.Nullable<decimal> Original_MWholeSaleRate, global::System.Nullable<decimal> Original_MMrpRate, global::System.Nullable<decimal> Original_MProfitPerQty, global::System.Nullable<decimal> Original_MProfitTotal, string Original_MProcessingStatus, string Original_MBatchStatus, string Original_MUnitConvStatus, global::System.Nullable<decimal> Original_MQtyCombalance, string Original_MDestinationBranch, string Original_MTransactionBranch, string Original_MProcessStatus, string Original_MPartyItemReference, string Original_MWarranty, string Original_MCountryOfOrigin, string Original_MCustomize1, string Original_MCustomize2, string Original_MCustomize3, string Original_MImportVoucher, string Original_MImportVoucherNo, global::System.Nullable<global::System.DateTime> Original_MImportVoucherDate, string Original_MStkLocation, string Original_MTransferVerify, string Original_MProjectRef, string Original_MArea, global::System.Nullable<decimal> Original_MTotalCost, string Original_MTAXCatShortNo, global::System.Nullable<decimal> Original_MLandingCostPerUnit, global::System.Nullable<decimal> Original_MRateExtraAddDivided, global::System.Nullable<decimal> Original_MTotalLandingCost, string Original_MGSTTransactonType, string Original_MPartyState, string Original_MPartyStateCode, string Original_MGSTBusinessType, string Original_MConvCurrencyNM, global::System.Nullable<decimal> Original_MConvCurrencyRate, global::System.Nullable<decimal> Original_MConvDiscTotal, global::System.Nullable<decimal> Original_MConvItemRate, global::System.Nullable<decimal> Original_MConvNetPrice, global::System.Nullable<decimal> Original_MConvNetTotal, global::System.Nullable<decimal> Original_MConvPriceTotal, global::System.Nullable<decimal> Original_MConvTaxTotal, global::System.Nullable<decimal> Original_MUpdMRPAmt, global::System.Nullable<decimal> Original_MUpdMRPPer, global::System.Nullable<decimal> Original_MUpdRetaiPriceAmt, global::System.Nullable<decimal> Original_MUpdRetaiPricePer, global::System.Nullable<decimal> Original_MUpdWholesalePriceAmt, global::System.Nullable<decimal> Original_MUpdWholesalePricePer, string Original_MSection, global::System.Nullable<global::System.DateTime> Original_MServiceDueDate, string Original_MServiceRemindDays, string Original_MServiceReminder, string Original_MDueTittle, global::System.Nullable<decimal> Original_MNonTaxableValue, string Original_MOrderType, string Original_MSOrderRef, global::System.Nullable<decimal> Original_MProfitPer, global::System.Nullable<decimal> Original_MFreeAmt, global::System.Nullable<decimal> Original_MFreeQty, global::System.Nullable<decimal> Original_MFreePandL, global::System.Nullable<decimal> Original_MCountedQty, global::System.Nullable<decimal> Original_MNetCosting, global::System.Nullable<decimal> Original_MCoxtPlusTax, string Original_MOrderID, string Original_MPrint, global::System.Nullable<decimal> Original_MTotalCostInclVAT, global::System.Nullable<decimal> Original_MTotalProfitAsInclVAT, global::System.Nullable<decimal> Original_MTotalSalesinclVAT, global::System.Nullable<decimal> Original_MUnitCostInclVAT, global::System.Nullable<decimal> Original_MUnitProfitAsInclVAT, global::System.Nullable<decimal> Original_MUnitSalesinclVAT, string Original_MKOTPass, global::System.Nullable<decimal> Original_MStockInHand, global::System.Nullable<decimal> Original_MRebateAmt, global::System.Nullable<decimal> Original_MRebatePer, string Original_MRebateSupplier, global::System.Nullable<decimal> Original_MTotalAfterDisc, global::System.Nullable<decimal> Original_MAverageCost, global::System.Nullable<decimal> Original_MAverageCostTotal, global::System.Nullable<decimal> Original_MLastCost, global::System.Nullable<decimal> Original_MLastCostTotal, global::System.Nullable<decimal> Original_MlandingCost, global::System.Nullable<decimal> Original_MlandingCostTotal, string Original_MShift, string Original_MImageURL, global::System.Nullable<decimal> Original_MImportedQty, global::System.Nullable<decimal> Original_MPendingQty, string Original_MUniqueLineIDTarget, string Original_MUniqueLineIDVoucher, string Original_MUniqueLineIDTargetVcType) {
            // Original_MID is a non-nullable int, so it gets no flag slot and always fills index 0
            // directly. Because of that single leading slot, the nth pair after it lands at
            // indexes 2n-1 and 2n.
            this.Adapter.DeleteCommand.Parameters[0].Value = ((int)(Original_MID));
            // Pair 1 uses indexes 1 and 2. A null string sets the flag to a boxed 1 and the value
            // to DBNull.Value, which is the object ADO.NET parameters use to carry a database
            // null.
            if ((Original_MVoucherName == null)) {
                this.Adapter.DeleteCommand.Parameters[1].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[2].Value = global::System.DBNull.Value;
            }
            else {
                // The flag is boxed as object, so the slot holds the int 0, the same type as the 1
                // in the null branch. A whitespace-only string still takes this branch.
                this.Adapter.DeleteCommand.Parameters[1].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[2].Value = ((string)(Original_MVoucherName));
            }
            // Pair 2 uses indexes 3 and 4 and follows the same string rule. Swapping this block
            // with the one above would silently put the voucher type into the voucher name's
            // slots, and no error would show it.
            if ((Original_MVoucherType == null)) {
                this.Adapter.DeleteCommand.Parameters[3].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[4].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[3].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[4].Value = ((string)(Original_MVoucherType));
            }
            // Pair 3 uses indexes 5 and 6. Nullable blocks test HasValue and list the present case
            // first, which reverses the string blocks' order, but the flag meaning is the same: 0
            // when present, 1 when absent.
            if ((Original_MInvNo.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[5].Value = ((object)(0));
                // Reading .Value here cannot throw, because HasValue was just checked. An
                // Original_MInvNo of 0 still gives flag 0 and value 0, not a null.
                this.Adapter.DeleteCommand.Parameters[6].Value = ((int)(Original_MInvNo.Value));
            }
            else {
                // A missing invoice number gives flag 1 and DBNull. Index 6 therefore never
                // receives a default int of 0 in place of a null.
                this.Adapter.DeleteCommand.Parameters[5].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[6].Value = global::System.DBNull.Value;
            }
            // Pair 4 fills indexes 7 and 8 from Original_MParty. The text is passed unchanged,
            // with no trimming and no case change, so its exact characters reach the parameter.
            if ((Original_MParty == null)) {
                this.Adapter.DeleteCommand.Parameters[7].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[8].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[7].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[8].Value = ((string)(Original_MParty));
            }
            // Pair 5 uses indexes 9 and 10. As an index check, pair n uses 2n-1 and 2n, so n = 5
            // gives 9 and 10 as written below.
            if ((Original_MTaxNo == null)) {
                this.Adapter.DeleteCommand.Parameters[9].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[10].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[9].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[10].Value = ((string)(Original_MTaxNo));
            }
            // Pair 6 uses indexes 11 and 12 and is the first DateTime pair. The full DateTime is
            // passed, including any time-of-day part, so a value at midnight and one at 10:30 on
            // the same day are different values.
            if ((Original_MDate.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[11].Value = ((object)(0));
                // The cast unwraps Nullable<DateTime> to a plain DateTime before it is boxed into
                // the parameter's Value.
                this.Adapter.DeleteCommand.Parameters[12].Value = ((System.DateTime)(Original_MDate.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[11].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[12].Value = global::System.DBNull.Value;
            }
            // Pair 7 uses indexes 13 and 14 and carries a TimeSpan rather than a DateTime. A span
            // of zero ticks is a present value and still sets the flag to 0.
            if ((Original_MTime.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[13].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[14].Value = ((System.TimeSpan)(Original_MTime.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[13].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[14].Value = global::System.DBNull.Value;
            }
            // Pair 8 uses indexes 15 and 16 for Original_MPriceList. Strings are immutable and the
            // method only reads its arguments, so the caller's values are left as they were.
            if ((Original_MPriceList == null)) {
                this.Adapter.DeleteCommand.Parameters[15].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[16].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[15].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[16].Value = ((string)(Original_MPriceList));
            }
            // Pair 9 uses indexes 17 and 18. Every branch writes both slots, so no slot keeps a
            // value left from an earlier call on the same command object.
            if ((Original_MEmployee == null)) {
                this.Adapter.DeleteCommand.Parameters[17].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[18].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[17].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[18].Value = ((string)(Original_MEmployee));
            }
            // Pair 10 uses indexes 19 and 20 for Original_MMop. Only its position, not its name,
            // ties this argument to its parameter slots.
            if ((Original_MMop == null)) {
                this.Adapter.DeleteCommand.Parameters[19].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[20].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[19].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[20].Value = ((string)(Original_MMop));
            }
            // Pair 11 uses indexes 21 and 22 for Original_MUser. Parameters are addressed by
            // integer index, so renaming a parameter in the command leaves this code working, but
            // reordering the parameters does not.
            if ((Original_MUser == null)) {
                this.Adapter.DeleteCommand.Parameters[21].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[22].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[21].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[22].Value = ((string)(Original_MUser));
            }
            // Pair 12 uses indexes 23 and 24 for Original_MBranch. A null gives flag 1 with
            // DBNull; any other string, even one of spaces, gives flag 0 with the text.
            if ((Original_MBranch == null)) {
                this.Adapter.DeleteCommand.Parameters[23].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[24].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[23].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[24].Value = ((string)(Original_MBranch));
            }
            // Pair 13 uses indexes 25 and 26 and is the second nullable int. A negative serial
            // such as -1 is still present and is passed unchanged with flag 0.
            if ((Original_MSlNo.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[25].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[26].Value = ((int)(Original_MSlNo.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[25].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[26].Value = global::System.DBNull.Value;
            }
            // Pair 14 uses indexes 27 and 28. If any later block throws, the slots written so far
            // keep their new values but the command is never executed.
            if ((Original_MItemCode == null)) {
                this.Adapter.DeleteCommand.Parameters[27].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[28].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[27].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[28].Value = ((string)(Original_MItemCode));
            }
            // Pair 15 uses indexes 29 and 30 for Original_MBarcode. A barcode made only of digits
            // stays a string here and is not converted to a number.
            if ((Original_MBarcode == null)) {
                this.Adapter.DeleteCommand.Parameters[29].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[30].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[29].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[30].Value = ((string)(Original_MBarcode));
            }
            // Pair 16 uses indexes 31 and 32. The value slot receives the string reference as an
            // object, and the parameter's own type setting decides how it is sent.
            if ((Original_MModeOfItem == null)) {
                this.Adapter.DeleteCommand.Parameters[31].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[32].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[31].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[32].Value = ((string)(Original_MModeOfItem));
            }
            // Pair 17 uses indexes 33 and 34. Pairs always put the flag first and the value
            // second, so a column added in the middle of the list would shift every later index by
            // two.
            if ((Original_MUnit == null)) {
                this.Adapter.DeleteCommand.Parameters[33].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[34].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[33].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[34].Value = ((string)(Original_MUnit));
            }
            // Pair 18 uses indexes 35 and 36 for Original_MCategory. As an index check, 2×18−1 is
            // 35 and 2×18 is 36.
            if ((Original_MCategory == null)) {
                this.Adapter.DeleteCommand.Parameters[35].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[36].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[35].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[36].Value = ((string)(Original_MCategory));
            }
            // Pair 19 uses indexes 37 and 38. Flag and value are set together in each branch, so
            // the flag always agrees with whether the value slot holds DBNull.
            if ((Original_MManufacturer == null)) {
                this.Adapter.DeleteCommand.Parameters[37].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[38].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[37].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[38].Value = ((string)(Original_MManufacturer));
            }
            // Pair 20 uses indexes 39 and 40 for Original_MRack. No length check happens here, and
            // the text goes to the parameter as given.
            if ((Original_MRack == null)) {
                this.Adapter.DeleteCommand.Parameters[39].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[40].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[39].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[40].Value = ((string)(Original_MRack));
            }
            // Pair 21 uses indexes 41 and 42 for Original_MBatchCode, which is text. It is the
            // first of three batch arguments that sit next to each other.
            if ((Original_MBatchCode == null)) {
                this.Adapter.DeleteCommand.Parameters[41].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[42].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[41].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[42].Value = ((string)(Original_MBatchCode));
            }
            // Pair 22 uses indexes 43 and 44 and holds a nullable DateTime. DateTime.MinValue
            // counts as present, so it sets flag 0 rather than being treated as missing.
            if ((Original_MBatchPackingDt.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[43].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[44].Value = ((System.DateTime)(Original_MBatchPackingDt.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[43].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[44].Value = global::System.DBNull.Value;
            }
            // Pair 23 uses indexes 45 and 46. A packing date can be present while the expiry is
            // null, because each pair decides its own flag, for example flags 0 and then 1.
            if ((Original_MBatchExpiry.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[45].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[46].Value = ((System.DateTime)(Original_MBatchExpiry.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[45].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[46].Value = global::System.DBNull.Value;
            }
            // Pair 24 uses indexes 47 and 48 for Original_MTaxClass as text. It is separate from
            // the numeric Original_MTaxPer that follows.
            if ((Original_MTaxClass == null)) {
                this.Adapter.DeleteCommand.Parameters[47].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[48].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[47].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[48].Value = ((string)(Original_MTaxClass));
            }
            // Pair 25 uses indexes 49 and 50 and is the first decimal pair. A decimal keeps its
            // scale, so 18.00 and 18 are the same number even though they print differently.
            if ((Original_MTaxPer.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[49].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[50].Value = ((decimal)(Original_MTaxPer.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[49].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[50].Value = global::System.DBNull.Value;
            }
            // Pair 26 uses indexes 51 and 52 for Original_MQty. A quantity of 0 is a value, not a
            // null, and it gives flag 0.
            if ((Original_MQty.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[51].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[52].Value = ((decimal)(Original_MQty.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[51].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[52].Value = global::System.DBNull.Value;
            }
            // Pair 27 uses indexes 53 and 54 and is one of three quantity arguments. Each gets its
            // own pair, even when the caller leaves the other two null.
            if ((Original_MQtyIN.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[53].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[54].Value = ((decimal)(Original_MQtyIN.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[53].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[54].Value = global::System.DBNull.Value;
            }
            // Pair 28 uses indexes 55 and 56 for Original_MQtyOUT. A negative amount such as -2.5
            // is passed as it is, with flag 0.
            if ((Original_MQtyOUT.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[55].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[56].Value = ((decimal)(Original_MQtyOUT.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[55].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[56].Value = global::System.DBNull.Value;
            }
            // Pair 29 uses indexes 57 and 58 for Original_MRate. A long run of decimal pairs with
            // identical HasValue logic starts here.
            if ((Original_MRate.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[57].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[58].Value = ((decimal)(Original_MRate.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[57].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[58].Value = global::System.DBNull.Value;
            }
            // Pair 30 uses indexes 59 and 60. No range check is made, so a percentage of 150 is
            // passed unchanged.
            if ((Original_MDiscountPercPerItem.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[59].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[60].Value = ((decimal)(Original_MDiscountPercPerItem.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[59].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[60].Value = global::System.DBNull.Value;
            }
            // Pair 31 uses indexes 61 and 62 for Original_MDiscAmtPerItem. Nothing ties this
            // amount to the percentage above, and the two are written independently.
            if ((Original_MDiscAmtPerItem.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[61].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[62].Value = ((decimal)(Original_MDiscAmtPerItem.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[61].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[62].Value = global::System.DBNull.Value;
            }
            // Pair 32 uses indexes 63 and 64. The decimal is unwrapped from Nullable and boxed as
            // a decimal without rounding, so every digit the caller supplied reaches the parameter
            // object.
            if ((Original_MTaxableRatePerItem.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[63].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[64].Value = ((decimal)(Original_MTaxableRatePerItem.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[63].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[64].Value = global::System.DBNull.Value;
            }
            // Pair 33 uses indexes 65 and 66 for Original_MTaxRatePerItem. The method does no
            // arithmetic between pairs and only copies values.
            if ((Original_MTaxRatePerItem.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[65].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[66].Value = ((decimal)(Original_MTaxRatePerItem.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[65].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[66].Value = global::System.DBNull.Value;
            }
            // Pair 34 uses indexes 67 and 68 for Original_MTaxableRateWithTax. As an index check,
            // 2×34−1 gives 67.
            if ((Original_MTaxableRateWithTax.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[67].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[68].Value = ((decimal)(Original_MTaxableRateWithTax.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[67].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[68].Value = global::System.DBNull.Value;
            }
            // Pair 35 uses indexes 69 and 70 for Original_MSgstPer. It opens four couples of
            // arguments, and each couple lists the percentage before the total.
            if ((Original_MSgstPer.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[69].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[70].Value = ((decimal)(Original_MSgstPer.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[69].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[70].Value = global::System.DBNull.Value;
            }
            // Pair 36 uses indexes 71 and 72. The two members of a couple are checked separately,
            // so a null percentage with a present total gives flags 1 and then 0.
            if ((Original_MSgstAmtTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[71].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[72].Value = ((decimal)(Original_MSgstAmtTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[71].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[72].Value = global::System.DBNull.Value;
            }
            // Pair 37 uses indexes 73 and 74 for Original_MCgstPer. It starts the second couple,
            // with the same percentage-then-total layout.
            if ((Original_MCgstPer.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[73].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[74].Value = ((decimal)(Original_MCgstPer.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[73].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[74].Value = global::System.DBNull.Value;
            }
            // Pair 38 uses indexes 75 and 76. The boxed decimal replaces whatever the slot held
            // from any previous call.
            if ((Original_MCgstAmtTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[75].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[76].Value = ((decimal)(Original_MCgstAmtTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[75].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[76].Value = global::System.DBNull.Value;
            }
            // Pair 39 uses indexes 77 and 78 for Original_MIGstPer. Note the upper-case G here and
            // the lower-case g in the total that follows; both names are used as they stand.
            if ((Original_MIGstPer.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[77].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[78].Value = ((decimal)(Original_MIGstPer.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[77].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[78].Value = global::System.DBNull.Value;
            }
            // Pair 40 uses indexes 79 and 80. Counting index 0, 81 parameters have been set once
            // this block finishes.
            if ((Original_MIgstAmtTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[79].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[80].Value = ((decimal)(Original_MIgstAmtTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[79].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[80].Value = global::System.DBNull.Value;
            }
            // Pair 41 uses indexes 81 and 82 for Original_MCessPer, the percentage of the fourth
            // couple.
            if ((Original_MCessPer.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[81].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[82].Value = ((decimal)(Original_MCessPer.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[81].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[82].Value = global::System.DBNull.Value;
            }
            // Pair 42 uses indexes 83 and 84 for Original_MCessAmtTotal, which closes the four
            // percentage and total couples.
            if ((Original_MCessAmtTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[83].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[84].Value = ((decimal)(Original_MCessAmtTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[83].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[84].Value = global::System.DBNull.Value;
            }
            // Pair 43 uses indexes 85 and 86 for Original_MGrandTotal. It is the first of five
            // consecutive totals: grand, discount, taxable, tax and net.
            if ((Original_MGrandTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[85].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[86].Value = ((decimal)(Original_MGrandTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[85].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[86].Value = global::System.DBNull.Value;
            }
            // Pair 44 uses indexes 87 and 88. The method does not compare this discount total with
            // the grand total above.
            if ((Original_MDiscountTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[87].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[88].Value = ((decimal)(Original_MDiscountTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[87].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[88].Value = global::System.DBNull.Value;
            }
            // Pair 45 uses indexes 89 and 90 for Original_MTaxableTotal, and each of the five
            // totals is flagged on its own.
            if ((Original_MTaxableTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[89].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[90].Value = ((decimal)(Original_MTaxableTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[89].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[90].Value = global::System.DBNull.Value;
            }
            // Pair 46 uses indexes 91 and 92 for Original_MTaxTotal. Pairs 43 to 47 use
            // consecutive even value slots, 86 through 94.
            if ((Original_MTaxTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[91].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[92].Value = ((decimal)(Original_MTaxTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[91].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[92].Value = global::System.DBNull.Value;
            }
            // Pair 47 uses indexes 93 and 94 and is the last of the totals. As a trace, 250.75
            // makes the slots 0 and 250.75, while null makes them 1 and DBNull.
            if ((Original_MNetTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[93].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[94].Value = ((decimal)(Original_MNetTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[93].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[94].Value = global::System.DBNull.Value;
            }
            // Pair 48 uses indexes 95 and 96 for Original_MCostRate. It is the first of four rate
            // arguments: cost, sales, wholesale and Mrp.
            if ((Original_MCostRate.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[95].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[96].Value = ((decimal)(Original_MCostRate.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[95].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[96].Value = global::System.DBNull.Value;
            }
            // Pair 49 uses indexes 97 and 98 for Original_MSalesRate, with the same decimal
            // handling as the cost rate.
            if ((Original_MSalesRate.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[97].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[98].Value = ((decimal)(Original_MSalesRate.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[97].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[98].Value = global::System.DBNull.Value;
            }
            // Pair 50 uses indexes 99 and 100. Index 100 is the value slot of the 50th pair,
            // matching 2×50.
            if ((Original_MWholeSaleRate.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[99].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[100].Value = ((decimal)(Original_MWholeSaleRate.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[99].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[100].Value = global::System.DBNull.Value;
            }
            // Pair 51 uses indexes 101 and 102 for Original_MMrpRate, the last of the four rates.
            if ((Original_MMrpRate.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[101].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[102].Value = ((decimal)(Original_MMrpRate.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[101].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[102].Value = global::System.DBNull.Value;
            }
            // Pair 52 uses indexes 103 and 104. A loss stored as a negative number passes through
            // unchanged.
            if ((Original_MProfitPerQty.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[103].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[104].Value = ((decimal)(Original_MProfitPerQty.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[103].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[104].Value = global::System.DBNull.Value;
            }
            // Pair 53 uses indexes 105 and 106 for Original_MProfitTotal. A run of three status
            // strings follows it.
            if ((Original_MProfitTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[105].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[106].Value = ((decimal)(Original_MProfitTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[105].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[106].Value = global::System.DBNull.Value;
            }
            // Pair 54 uses indexes 107 and 108. It is the first string pair since pair 24, so the
            // logic switches back to the == null test with the null case first.
            if ((Original_MProcessingStatus == null)) {
                this.Adapter.DeleteCommand.Parameters[107].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[108].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[107].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[108].Value = ((string)(Original_MProcessingStatus));
            }
            // Pair 55 uses indexes 109 and 110 for Original_MBatchStatus, which is handled the
            // same way as the other status strings.
            if ((Original_MBatchStatus == null)) {
                this.Adapter.DeleteCommand.Parameters[109].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[110].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[109].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[110].Value = ((string)(Original_MBatchStatus));
            }
            // Pair 56 uses indexes 111 and 112 for Original_MUnitConvStatus, the third status
            // string.
            if ((Original_MUnitConvStatus == null)) {
                this.Adapter.DeleteCommand.Parameters[111].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[112].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[111].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[112].Value = ((string)(Original_MUnitConvStatus));
            }
            // Pair 57 uses indexes 113 and 114. It is a lone decimal between string pairs, and its
            // HasValue branch order differs from its neighbours, which is easy to misread when
            // editing.
            if ((Original_MQtyCombalance.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[113].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[114].Value = ((decimal)(Original_MQtyCombalance.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[113].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[114].Value = global::System.DBNull.Value;
            }
            // Pair 58 uses indexes 115 and 116 for Original_MDestinationBranch.
            if ((Original_MDestinationBranch == null)) {
                this.Adapter.DeleteCommand.Parameters[115].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[116].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[115].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[116].Value = ((string)(Original_MDestinationBranch));
            }
            // Pair 59 uses indexes 117 and 118. Original_MTransactionBranch is separate from
            // Original_MBranch at index 24 and from the destination branch above.
            if ((Original_MTransactionBranch == null)) {
                this.Adapter.DeleteCommand.Parameters[117].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[118].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[117].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[118].Value = ((string)(Original_MTransactionBranch));
            }
            // Pair 60 uses indexes 119 and 120. Original_MProcessStatus is distinct from
            // Original_MProcessingStatus at 107 and 108, despite the similar name.
            if ((Original_MProcessStatus == null)) {
                this.Adapter.DeleteCommand.Parameters[119].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[120].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[119].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[120].Value = ((string)(Original_MProcessStatus));
            }
            // Pair 61 uses indexes 121 and 122 for Original_MPartyItemReference, under the string
            // rule.
            if ((Original_MPartyItemReference == null)) {
                this.Adapter.DeleteCommand.Parameters[121].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[122].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[121].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[122].Value = ((string)(Original_MPartyItemReference));
            }
            // Pair 62 uses indexes 123 and 124. Original_MWarranty is passed as text, so any
            // period it describes is not parsed here.
            if ((Original_MWarranty == null)) {
                this.Adapter.DeleteCommand.Parameters[123].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[124].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[123].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[124].Value = ((string)(Original_MWarranty));
            }
            // Pair 63 uses indexes 125 and 126 for Original_MCountryOfOrigin, passed as text.
            if ((Original_MCountryOfOrigin == null)) {
                this.Adapter.DeleteCommand.Parameters[125].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[126].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[125].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[126].Value = ((string)(Original_MCountryOfOrigin));
            }
            // Pair 64 uses indexes 127 and 128. It is the first of three numbered free-text
            // arguments, which are written in numeric order.
            if ((Original_MCustomize1 == null)) {
                this.Adapter.DeleteCommand.Parameters[127].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[128].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[127].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[128].Value = ((string)(Original_MCustomize1));
            }
            // Pair 65 uses indexes 129 and 130 for Original_MCustomize2. If it is null while 1 and
            // 3 are present, only this pair's flag becomes 1.
            if ((Original_MCustomize2 == null)) {
                this.Adapter.DeleteCommand.Parameters[129].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[130].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[129].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[130].Value = ((string)(Original_MCustomize2));
            }
            // Pair 66 uses indexes 131 and 132 for Original_MCustomize3, the last of the three
            // numbered arguments.
            if ((Original_MCustomize3 == null)) {
                this.Adapter.DeleteCommand.Parameters[131].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[132].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[131].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[132].Value = ((string)(Original_MCustomize3));
            }
            // Pair 67 uses indexes 133 and 134 for Original_MImportVoucher. It is the first of
            // three import arguments.
            if ((Original_MImportVoucher == null)) {
                this.Adapter.DeleteCommand.Parameters[133].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[134].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[133].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[134].Value = ((string)(Original_MImportVoucher));
            }
            // Pair 68 uses indexes 135 and 136. Original_MImportVoucherNo is a string, unlike the
            // nullable int Original_MInvNo, so leading zeros such as 007 are kept.
            if ((Original_MImportVoucherNo == null)) {
                this.Adapter.DeleteCommand.Parameters[135].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[136].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[135].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[136].Value = ((string)(Original_MImportVoucherNo));
            }
            // Pair 69 uses indexes 137 and 138 for a nullable DateTime. It follows the same
            // present-first order as the other date pairs.
            if ((Original_MImportVoucherDate.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[137].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[138].Value = ((System.DateTime)(Original_MImportVoucherDate.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[137].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[138].Value = global::System.DBNull.Value;
            }
            // Pair 70 uses indexes 139 and 140 for Original_MStkLocation, under the string rule.
            if ((Original_MStkLocation == null)) {
                this.Adapter.DeleteCommand.Parameters[139].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[140].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[139].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[140].Value = ((string)(Original_MStkLocation));
            }
            // Pair 71 uses indexes 141 and 142. Original_MTransferVerify is a string, so any
            // yes-or-no meaning is carried as text.
            if ((Original_MTransferVerify == null)) {
                this.Adapter.DeleteCommand.Parameters[141].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[142].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[141].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[142].Value = ((string)(Original_MTransferVerify));
            }
            // Pair 72 uses indexes 143 and 144 for Original_MProjectRef.
            if ((Original_MProjectRef == null)) {
                this.Adapter.DeleteCommand.Parameters[143].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[144].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[143].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[144].Value = ((string)(Original_MProjectRef));
            }
            // Pair 73 uses indexes 145 and 146 for Original_MArea. It is the last text argument
            // before a block of cost decimals.
            if ((Original_MArea == null)) {
                this.Adapter.DeleteCommand.Parameters[145].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[146].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[145].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[146].Value = ((string)(Original_MArea));
            }
            // Pair 74 uses indexes 147 and 148 for Original_MTotalCost, a nullable decimal.
            if ((Original_MTotalCost.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[147].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[148].Value = ((decimal)(Original_MTotalCost.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[147].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[148].Value = global::System.DBNull.Value;
            }
            // Pair 75 uses indexes 149 and 150. Original_MTAXCatShortNo is text despite its name,
            // so it is tested with == null and not HasValue.
            if ((Original_MTAXCatShortNo == null)) {
                this.Adapter.DeleteCommand.Parameters[149].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[150].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[149].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[150].Value = ((string)(Original_MTAXCatShortNo));
            }
            // Pair 76 uses indexes 151 and 152. Original_MLandingCostPerUnit is a separate
            // argument from Original_MlandingCost at 259 and 260, and callers must keep the exact
            // casing.
            if ((Original_MLandingCostPerUnit.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[151].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[152].Value = ((decimal)(Original_MLandingCostPerUnit.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[151].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[152].Value = global::System.DBNull.Value;
            }
            // Pair 77 uses indexes 153 and 154 for Original_MRateExtraAddDivided, copied as given
            // without any division here.
            if ((Original_MRateExtraAddDivided.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[153].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[154].Value = ((decimal)(Original_MRateExtraAddDivided.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[153].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[154].Value = global::System.DBNull.Value;
            }
            // Pair 78 uses indexes 155 and 156 for Original_MTotalLandingCost. It is the last of
            // the three landing-cost decimals in this stretch.
            if ((Original_MTotalLandingCost.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[155].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[156].Value = ((decimal)(Original_MTotalLandingCost.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[155].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[156].Value = global::System.DBNull.Value;
            }
            // Pair 79 uses indexes 157 and 158. Original_MGSTTransactonType is spelled as it
            // stands, and it starts four consecutive text arguments.
            if ((Original_MGSTTransactonType == null)) {
                this.Adapter.DeleteCommand.Parameters[157].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[158].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[157].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[158].Value = ((string)(Original_MGSTTransactonType));
            }
            // Pair 80 uses indexes 159 and 160 for Original_MPartyState.
            if ((Original_MPartyState == null)) {
                this.Adapter.DeleteCommand.Parameters[159].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[160].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[159].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[160].Value = ((string)(Original_MPartyState));
            }
            // Pair 81 uses indexes 161 and 162. Original_MPartyStateCode is text, so a code such
            // as 09 keeps its leading zero.
            if ((Original_MPartyStateCode == null)) {
                this.Adapter.DeleteCommand.Parameters[161].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[162].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[161].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[162].Value = ((string)(Original_MPartyStateCode));
            }
            // Pair 82 uses indexes 163 and 164 for Original_MGSTBusinessType, the last of the four
            // text arguments.
            if ((Original_MGSTBusinessType == null)) {
                this.Adapter.DeleteCommand.Parameters[163].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[164].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[163].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[164].Value = ((string)(Original_MGSTBusinessType));
            }
            // Pair 83 uses indexes 165 and 166. Original_MConvCurrencyNM is the only text argument
            // in its group; the seven after it are decimals.
            if ((Original_MConvCurrencyNM == null)) {
                this.Adapter.DeleteCommand.Parameters[165].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[166].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[165].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[166].Value = ((string)(Original_MConvCurrencyNM));
            }
            // Pair 84 uses indexes 167 and 168 for Original_MConvCurrencyRate. A rate of 1 is a
            // present value with flag 0, so it is not treated as absent.
            if ((Original_MConvCurrencyRate.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[167].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[168].Value = ((decimal)(Original_MConvCurrencyRate.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[167].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[168].Value = global::System.DBNull.Value;
            }
            // Pair 85 uses indexes 169 and 170 for Original_MConvDiscTotal, the second member of
            // the currency group.
            if ((Original_MConvDiscTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[169].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[170].Value = ((decimal)(Original_MConvDiscTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[169].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[170].Value = global::System.DBNull.Value;
            }
            // Pair 86 uses indexes 171 and 172. Original_MConvItemRate is copied as given, and
            // nothing is multiplied by the currency rate here.
            if ((Original_MConvItemRate.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[171].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[172].Value = ((decimal)(Original_MConvItemRate.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[171].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[172].Value = global::System.DBNull.Value;
            }
            // Pair 87 uses indexes 173 and 174 for Original_MConvNetPrice.
            if ((Original_MConvNetPrice.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[173].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[174].Value = ((decimal)(Original_MConvNetPrice.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[173].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[174].Value = global::System.DBNull.Value;
            }
            // Pair 88 uses indexes 175 and 176 for Original_MConvNetTotal, with the same HasValue
            // test as the rest of the currency group.
            if ((Original_MConvNetTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[175].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[176].Value = ((decimal)(Original_MConvNetTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[175].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[176].Value = global::System.DBNull.Value;
            }
            // Pair 89 uses indexes 177 and 178 for Original_MConvPriceTotal.
            if ((Original_MConvPriceTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[177].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[178].Value = ((decimal)(Original_MConvPriceTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[177].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[178].Value = global::System.DBNull.Value;
            }
            // Pair 90 uses indexes 179 and 180 for Original_MConvTaxTotal, which closes the
            // currency group at index 180.
            if ((Original_MConvTaxTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[179].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[180].Value = ((decimal)(Original_MConvTaxTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[179].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[180].Value = global::System.DBNull.Value;
            }
            // Pair 91 uses indexes 181 and 182. It opens six price-update decimals that alternate
            // between amount and percentage.
            if ((Original_MUpdMRPAmt.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[181].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[182].Value = ((decimal)(Original_MUpdMRPAmt.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[181].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[182].Value = global::System.DBNull.Value;
            }
            // Pair 92 uses indexes 183 and 184 for Original_MUpdMRPPer. Its amount partner is at
            // 181 and 182, and the two are flagged separately.
            if ((Original_MUpdMRPPer.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[183].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[184].Value = ((decimal)(Original_MUpdMRPPer.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[183].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[184].Value = global::System.DBNull.Value;
            }
            // Pair 93 uses indexes 185 and 186. Original_MUpdRetaiPriceAmt is used with its
            // spelling as it stands.
            if ((Original_MUpdRetaiPriceAmt.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[185].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[186].Value = ((decimal)(Original_MUpdRetaiPriceAmt.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[185].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[186].Value = global::System.DBNull.Value;
            }
            // Pair 94 uses indexes 187 and 188 for Original_MUpdRetaiPricePer, the percentage
            // partner of the amount above.
            if ((Original_MUpdRetaiPricePer.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[187].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[188].Value = ((decimal)(Original_MUpdRetaiPricePer.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[187].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[188].Value = global::System.DBNull.Value;
            }
            // Pair 95 uses indexes 189 and 190 for Original_MUpdWholesalePriceAmt.
            if ((Original_MUpdWholesalePriceAmt.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[189].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[190].Value = ((decimal)(Original_MUpdWholesalePriceAmt.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[189].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[190].Value = global::System.DBNull.Value;
            }
            // Pair 96 uses indexes 191 and 192 and is the last of the six update decimals.
            if ((Original_MUpdWholesalePricePer.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[191].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[192].Value = ((decimal)(Original_MUpdWholesalePricePer.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[191].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[192].Value = global::System.DBNull.Value;
            }
            // Pair 97 uses indexes 193 and 194 for Original_MSection, a string. A short run of
            // service-related arguments follows it.
            if ((Original_MSection == null)) {
                this.Adapter.DeleteCommand.Parameters[193].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[194].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[193].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[194].Value = ((string)(Original_MSection));
            }
            // Pair 98 uses indexes 195 and 196 for Original_MServiceDueDate, a nullable DateTime
            // with its time-of-day part kept.
            if ((Original_MServiceDueDate.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[195].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[196].Value = ((System.DateTime)(Original_MServiceDueDate.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[195].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[196].Value = global::System.DBNull.Value;
            }
            // Pair 99 uses indexes 197 and 198. Original_MServiceRemindDays is a string, not a
            // number, so a value like 7 arrives as the text 7.
            if ((Original_MServiceRemindDays == null)) {
                this.Adapter.DeleteCommand.Parameters[197].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[198].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[197].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[198].Value = ((string)(Original_MServiceRemindDays));
            }
            // Pair 100 uses indexes 199 and 200. As a check, 2×100 gives 200 for the value slot.
            if ((Original_MServiceReminder == null)) {
                this.Adapter.DeleteCommand.Parameters[199].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[200].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[199].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[200].Value = ((string)(Original_MServiceReminder));
            }
            // Pair 101 uses indexes 201 and 202. Original_MDueTittle is used with its spelling as
            // it stands.
            if ((Original_MDueTittle == null)) {
                this.Adapter.DeleteCommand.Parameters[201].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[202].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[201].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[202].Value = ((string)(Original_MDueTittle));
            }
            // Pair 102 uses indexes 203 and 204 for Original_MNonTaxableValue, a nullable decimal
            // between string pairs.
            if ((Original_MNonTaxableValue.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[203].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[204].Value = ((decimal)(Original_MNonTaxableValue.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[203].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[204].Value = global::System.DBNull.Value;
            }
            // Pair 103 uses indexes 205 and 206 for Original_MOrderType, under the string rule.
            if ((Original_MOrderType == null)) {
                this.Adapter.DeleteCommand.Parameters[205].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[206].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[205].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[206].Value = ((string)(Original_MOrderType));
            }
            // Pair 104 uses indexes 207 and 208 for Original_MSOrderRef, a separate argument from
            // Original_MOrderID at 223 and 224.
            if ((Original_MSOrderRef == null)) {
                this.Adapter.DeleteCommand.Parameters[207].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[208].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[207].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[208].Value = ((string)(Original_MSOrderRef));
            }
            // Pair 105 uses indexes 209 and 210 for Original_MProfitPer. It is a percentage kept
            // apart from the profit amounts at 103 to 106.
            if ((Original_MProfitPer.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[209].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[210].Value = ((decimal)(Original_MProfitPer.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[209].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[210].Value = global::System.DBNull.Value;
            }
            // Pair 106 uses indexes 211 and 212. It is the first of three free-item decimals:
            // amount, quantity and PandL.
            if ((Original_MFreeAmt.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[211].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[212].Value = ((decimal)(Original_MFreeAmt.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[211].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[212].Value = global::System.DBNull.Value;
            }
            // Pair 107 uses indexes 213 and 214 for Original_MFreeQty. A fractional value such as
            // 0.5 is allowed, because the type is decimal.
            if ((Original_MFreeQty.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[213].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[214].Value = ((decimal)(Original_MFreeQty.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[213].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[214].Value = global::System.DBNull.Value;
            }
            // Pair 108 uses indexes 215 and 216 for Original_MFreePandL, the last of the three
            // free-item values.
            if ((Original_MFreePandL.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[215].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[216].Value = ((decimal)(Original_MFreePandL.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[215].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[216].Value = global::System.DBNull.Value;
            }
            // Pair 109 uses indexes 217 and 218 for Original_MCountedQty, separate from the other
            // quantity arguments.
            if ((Original_MCountedQty.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[217].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[218].Value = ((decimal)(Original_MCountedQty.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[217].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[218].Value = global::System.DBNull.Value;
            }
            // Pair 110 uses indexes 219 and 220 for Original_MNetCosting.
            if ((Original_MNetCosting.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[219].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[220].Value = ((decimal)(Original_MNetCosting.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[219].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[220].Value = global::System.DBNull.Value;
            }
            // Pair 111 uses indexes 221 and 222. Original_MCoxtPlusTax is used with its spelling
            // as it stands.
            if ((Original_MCoxtPlusTax.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[221].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[222].Value = ((decimal)(Original_MCoxtPlusTax.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[221].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[222].Value = global::System.DBNull.Value;
            }
            // Pair 112 uses indexes 223 and 224. Original_MOrderID is a string, so an identifier
            // that looks numeric is still passed as text.
            if ((Original_MOrderID == null)) {
                this.Adapter.DeleteCommand.Parameters[223].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[224].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[223].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[224].Value = ((string)(Original_MOrderID));
            }
            // Pair 113 uses indexes 225 and 226 for Original_MPrint, a string.
            if ((Original_MPrint == null)) {
                this.Adapter.DeleteCommand.Parameters[225].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[226].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[225].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[226].Value = ((string)(Original_MPrint));
            }
            // Pair 114 uses indexes 227 and 228. It opens six InclVAT decimals: three totals, then
            // three per-unit values.
            if ((Original_MTotalCostInclVAT.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[227].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[228].Value = ((decimal)(Original_MTotalCostInclVAT.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[227].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[228].Value = global::System.DBNull.Value;
            }
            // Pair 115 uses indexes 229 and 230 for Original_MTotalProfitAsInclVAT.
            if ((Original_MTotalProfitAsInclVAT.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[229].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[230].Value = ((decimal)(Original_MTotalProfitAsInclVAT.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[229].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[230].Value = global::System.DBNull.Value;
            }
            // Pair 116 uses indexes 231 and 232. In Original_MTotalSalesinclVAT the lower-case i
            // differs from the pairs around it, and the name is used as it stands.
            if ((Original_MTotalSalesinclVAT.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[231].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[232].Value = ((decimal)(Original_MTotalSalesinclVAT.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[231].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[232].Value = global::System.DBNull.Value;
            }
            // Pair 117 uses indexes 233 and 234. Original_MUnitCostInclVAT starts the per-unit
            // half of the six.
            if ((Original_MUnitCostInclVAT.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[233].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[234].Value = ((decimal)(Original_MUnitCostInclVAT.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[233].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[234].Value = global::System.DBNull.Value;
            }
            // Pair 118 uses indexes 235 and 236 for Original_MUnitProfitAsInclVAT.
            if ((Original_MUnitProfitAsInclVAT.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[235].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[236].Value = ((decimal)(Original_MUnitProfitAsInclVAT.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[235].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[236].Value = global::System.DBNull.Value;
            }
            // Pair 119 uses indexes 237 and 238 for Original_MUnitSalesinclVAT, which ends the six
            // InclVAT values.
            if ((Original_MUnitSalesinclVAT.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[237].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[238].Value = ((decimal)(Original_MUnitSalesinclVAT.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[237].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[238].Value = global::System.DBNull.Value;
            }
            // Pair 120 uses indexes 239 and 240 for Original_MKOTPass, a string handled by the ==
            // null test.
            if ((Original_MKOTPass == null)) {
                this.Adapter.DeleteCommand.Parameters[239].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[240].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[239].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[240].Value = ((string)(Original_MKOTPass));
            }
            // Pair 121 uses indexes 241 and 242. Original_MStockInHand is the caller's snapshot
            // value and is not re-read from anywhere here.
            if ((Original_MStockInHand.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[241].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[242].Value = ((decimal)(Original_MStockInHand.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[241].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[242].Value = global::System.DBNull.Value;
            }
            // Pair 122 uses indexes 243 and 244 for Original_MRebateAmt. It starts a rebate group
            // of two decimals and one string.
            if ((Original_MRebateAmt.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[243].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[244].Value = ((decimal)(Original_MRebateAmt.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[243].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[244].Value = global::System.DBNull.Value;
            }
            // Pair 123 uses indexes 245 and 246 for Original_MRebatePer, the percentage partner of
            // the rebate amount.
            if ((Original_MRebatePer.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[245].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[246].Value = ((decimal)(Original_MRebatePer.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[245].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[246].Value = global::System.DBNull.Value;
            }
            // Pair 124 uses indexes 247 and 248. Original_MRebateSupplier is the text member of
            // the rebate group, so it uses the null-first string branch.
            if ((Original_MRebateSupplier == null)) {
                this.Adapter.DeleteCommand.Parameters[247].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[248].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[247].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[248].Value = ((string)(Original_MRebateSupplier));
            }
            // Pair 125 uses indexes 249 and 250 for Original_MTotalAfterDisc.
            if ((Original_MTotalAfterDisc.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[249].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[250].Value = ((decimal)(Original_MTotalAfterDisc.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[249].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[250].Value = global::System.DBNull.Value;
            }
            // Pair 126 uses indexes 251 and 252. It opens three cost couples: average, last and
            // landing, each with a unit value before its total.
            if ((Original_MAverageCost.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[251].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[252].Value = ((decimal)(Original_MAverageCost.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[251].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[252].Value = global::System.DBNull.Value;
            }
            // Pair 127 uses indexes 253 and 254 for Original_MAverageCostTotal. This total is not
            // computed from the average cost.
            if ((Original_MAverageCostTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[253].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[254].Value = ((decimal)(Original_MAverageCostTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[253].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[254].Value = global::System.DBNull.Value;
            }
            // Pair 128 uses indexes 255 and 256 for Original_MLastCost.
            if ((Original_MLastCost.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[255].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[256].Value = ((decimal)(Original_MLastCost.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[255].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[256].Value = global::System.DBNull.Value;
            }
            // Pair 129 uses indexes 257 and 258 for Original_MLastCostTotal.
            if ((Original_MLastCostTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[257].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[258].Value = ((decimal)(Original_MLastCostTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[257].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[258].Value = global::System.DBNull.Value;
            }
            // Pair 130 uses indexes 259 and 260. Original_MlandingCost has a lower-case l and is a
            // separate argument from the landing-cost pairs at 151 to 156.
            if ((Original_MlandingCost.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[259].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[260].Value = ((decimal)(Original_MlandingCost.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[259].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[260].Value = global::System.DBNull.Value;
            }
            // Pair 131 uses indexes 261 and 262 for Original_MlandingCostTotal, which closes the
            // three cost couples.
            if ((Original_MlandingCostTotal.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[261].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[262].Value = ((decimal)(Original_MlandingCostTotal.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[261].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[262].Value = global::System.DBNull.Value;
            }
            // Pair 132 uses indexes 263 and 264 for Original_MShift, a string.
            if ((Original_MShift == null)) {
                this.Adapter.DeleteCommand.Parameters[263].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[264].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[263].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[264].Value = ((string)(Original_MShift));
            }
            // Pair 133 uses indexes 265 and 266. Original_MImageURL is passed as plain text and is
            // not parsed or checked here.
            if ((Original_MImageURL == null)) {
                this.Adapter.DeleteCommand.Parameters[265].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[266].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[265].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[266].Value = ((string)(Original_MImageURL));
            }
            // Pair 134 uses indexes 267 and 268 for Original_MImportedQty.
            if ((Original_MImportedQty.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[267].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[268].Value = ((decimal)(Original_MImportedQty.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[267].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[268].Value = global::System.DBNull.Value;
            }
            // Pair 135 uses indexes 269 and 270. Original_MPendingQty is copied as given and is
            // not worked out from the imported quantity.
            if ((Original_MPendingQty.HasValue == true)) {
                this.Adapter.DeleteCommand.Parameters[269].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[270].Value = ((decimal)(Original_MPendingQty.Value));
            }
            else {
                this.Adapter.DeleteCommand.Parameters[269].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[270].Value = global::System.DBNull.Value;
            }
            // Pair 136 uses indexes 271 and 272 for Original_MUniqueLineIDTarget. It is the first
            // of three closing string arguments.
            if ((Original_MUniqueLineIDTarget == null)) {
                this.Adapter.DeleteCommand.Parameters[271].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[272].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[271].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[272].Value = ((string)(Original_MUniqueLineIDTarget));
            }
            // Pair 137 uses indexes 273 and 274 for Original_MUniqueLineIDVoucher.
            if ((Original_MUniqueLineIDVoucher == null)) {
                this.Adapter.DeleteCommand.Parameters[273].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[274].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[273].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[274].Value = ((string)(Original_MUniqueLineIDVoucher));
            }
            // Pair 138 uses indexes 275 and 276 and is the final pair. As a check, 2×138 gives
            // 276, so parameters 0 through 276, 277 in all, are now set.
            if ((Original_MUniqueLineIDTargetVcType == null)) {
                this.Adapter.DeleteCommand.Parameters[275].Value = ((object)(1));
                this.Adapter.DeleteCommand.Parameters[276].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.DeleteCommand.Parameters[275].Value = ((object)(0));
                this.Adapter.DeleteCommand.Parameters[276].Value = ((string)(Original_MUniqueLineIDTargetVcType));
            }
            // The state is recorded before any change, so the finally block below can restore the
            // connection to how the caller left it.
            global::System.Data.ConnectionState previousConnectionState = this.Adapter.DeleteCommand.Connection.State;
            // ConnectionState is a flags enum, so the code tests the Open bit instead of comparing
            // for equality. For example, Closed is 0, and 0 & Open gives 0, so the connection is
            // opened. Open with Executing is 5, and 5 & 1 gives 1, so it is left alone.
            if (((this.Adapter.DeleteCommand.Connection.State & global::System.Data.ConnectionState.Open) 
                        != global::System.Data.ConnectionState.Open)) {
                // If Open throws, the exception leaves the method before the try block starts,
                // nothing is executed, and the finally block does not run.
                this.Adapter.DeleteCommand.Connection.Open();
            }
            // The variable is declared outside the try so that the value assigned inside it can be
            // returned after the finally block runs.
            int returnValue;
            try {
                // ExecuteNonQuery returns the number of rows the command affected. A result of 0
                // tells the caller that nothing was deleted.
                returnValue = this.Adapter.DeleteCommand.ExecuteNonQuery();
            }
            finally {
                // The connection is closed only when this method opened it. A connection that was
                // already open, for example one a caller keeps open across several calls, stays
                // open.
                if ((previousConnectionState == global::System.Data.ConnectionState.Closed)) {
                    this.Adapter.DeleteCommand.Connection.Close();
                }
            }
            // The row count from ExecuteNonQuery is returned unchanged, and the method makes no
            // check on whether it is 0, 1 or more.
            return returnValue;
        }
    }
}
