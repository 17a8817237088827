#pragma warning disable 1591

namespace DordaFen.DordaFenDBDataSetTableAdapters {
    [global::System.ComponentModel.DataObjectAttribute(true)]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" +
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
    public partial class TransactionsTBLTableAdapter : global::System.ComponentModel.Component {
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.DataObjectMethodAttribute(global::System.ComponentModel.DataObjectMethodType.Insert, true)]
        [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
        public virtual int Insert(string MVoucherName, string MVoucherType, global::System.Nullable<int> MInvNo, string MParty, string MTaxNo, string MReference, global::System.Nullable<global::System.DateTime> MDate, global::System.Nullable<global::System.TimeSpan> MTime, string MPriceList, string MEmployee, string MMop, string MUser, string MBranch, global::System.Nullable<int> MSlNo, string MItemName, string MItemNameOthLang, string MItemCode, string MBarcode, string MModeOfItem, string MUnit, string MCategory, string MManufacturer, string MRack, string MBatchCode, global::System.Nullable<global::System.DateTime> MBatchPackingDt, global::System.Nullable<global::System.DateTime> MBatchExpiry, string MTaxClass, global::System.Nullable<decimal> MTaxPer, global::System.Nullable<decimal> MQty, global::System.Nullable<decimal> MQtyIN, global::System.Nullable<decimal> MQtyOUT, global::System.Nullable<decimal> MRate, global::System.Nullable<decimal> MDiscountPercPerItem, global::System.Nullable<decimal> MDiscAmtPerItem, global::System.Nullable<decimal> MTaxableRatePerItem, global::System.Nullable<decimal> MTaxRatePerItem, global::System.Nullable<decimal> MTaxableRateWithTax, global::System.Nullable<decimal> MSgstPer, global::System.Nullable<decimal> MSgstAmtTotal, global::System.Nullable<decimal> MCgstPer, global::System.Nullable<decimal> MCgstAmtTotal, global::System.Nullable<decimal> MIGstPer, global::System.Nullable<decimal> MIgstAmtTotal, global::System.Nullable<decimal> MCessPer, global::System.Nullable<decimal> MCessAmtTotal, global::System.Nullable<decimal> MGrandTotal, global::System.Nullable<decimal> MDiscountTotal, global::System.Nullable<decimal> MTaxableTotal, global::System.Nullable<decimal> MTaxTotal, global::System.Nullable<decimal> MNetTotal, global::System.Nullable<decimal> MCostRate, global::System.Nullable<decimal> MSalesRate, global::System.Nullable<decimal> MWholeSaleRate, global::System.Nullable<decimal> MMrpRate, global::System.Nullable<decimal> MProfitPerQty, global::System.Nullable<decimal> MProfitTotal, string MLineDescription, string MProcessingStatus, string MBatchStatus, string MUnitConvStatus, global::System.Nullable<decimal> MQtyCombalance, string MDestinationBranch, string MTransactionBranch, string MProcessStatus, string MItemDescription, string MImportingReference, string MPartyItemReference, string MWarranty, string MCountryOfOrigin, string MCustomize1, string MCustomize2, string MCustomize3, string MImportVoucher, string MImportVoucherNo, string MImportVoucherReference, global::System.Nullable<global::System.DateTime> MImportVoucherDate, string MStkLocation, string MTransferVerify, string MProjectRef, string MArea, global::System.Nullable<decimal> MTotalCost, string MTAXCatShortNo, global::System.Nullable<decimal> MLandingCostPerUnit, global::System.Nullable<decimal> MRateExtraAddDivided, global::System.Nullable<decimal> MTotalLandingCost, string MGSTTransactonType, string MPartyState, string MPartyStateCode, string MGSTBusinessType, string MConvCurrencyNM, global::System.Nullable<decimal> MConvCurrencyRate, global::System.Nullable<decimal> MConvDiscTotal, global::System.Nullable<decimal> MConvItemRate, global::System.Nullable<decimal> MConvNetPrice, global::System.Nullable<decimal> MConvNetTotal, global::System.Nullable<decimal> MConvPriceTotal, global::System.Nullable<decimal> MConvTaxTotal, global::System.Nullable<decimal> MUpdMRPAmt, global::System.Nullable<decimal> MUpdMRPPer, global::System.Nullable<decimal> MUpdRetaiPriceAmt, global::System.Nullable<decimal> MUpdRetaiPricePer, global::System.Nullable<decimal> MUpdWholesalePriceAmt, global::System.Nullable<decimal> MUpdWholesalePricePer, string MSection, global::System.Nullable<global::System.DateTime> MServiceDueDate, string MServiceRemindDays, string MServiceReminder, string MDueTittle, global::System.Nullable<decimal> MNonTaxableValue, string MOrderType, string MSOrderRef, global::System.Nullable<decimal> MProfitPer, global::System.Nullable<decimal> MFreeAmt, global::System.Nullable<decimal> MFreeQty, global::System.Nullable<decimal> MFreePandL, global::System.Nullable<decimal> MCountedQty, global::System.Nullable<decimal> MNetCosting, global::System.Nullable<decimal> MCoxtPlusTax, string MOrderID, string MPrint, global::System.Nullable<decimal> MTotalCostInclVAT, global::System.Nullable<decimal> MTotalProfitAsInclVAT, global::System.Nullable<decimal> MTotalSalesinclVAT, global::System.Nullable<decimal> MUnitCostInclVAT, global::System.Nullable<decimal> MUnitProfitAsInclVAT, global::System.Nullable<decimal> MUnitSalesinclVAT, string MKOTPass, global::System.Nullable<decimal> MStockInHand, global::System.Nullable<decimal> MRebateAmt, global::System.Nullable<decimal> MRebatePer, string MRebateSupplier, global::System.Nullable<decimal> MTotalAfterDisc, global::System.Nullable<decimal> MAverageCost, global::System.Nullable<decimal> MAverageCostTotal, global::System.Nullable<decimal> MLastCost, global::System.Nullable<decimal> MLastCostTotal, global::System.Nullable<decimal> MlandingCost, global::System.Nullable<decimal> MlandingCostTotal, string MShift, byte[] MImage, string MImageURL, global::System.Nullable<decimal> MImportedQty, global::System.Nullable<decimal> MPendingQty, string MUniqueLineIDTarget, string MUniqueLineIDVoucher, string MUniqueLineIDTargetVcType) {
            if ((MVoucherName == null)) {
                this.Adapter.InsertCommand.Parameters[0].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[0].Value = ((string)(MVoucherName));
            }
            if ((MVoucherType == null)) {
                this.Adapter.InsertCommand.Parameters[1].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[1].Value = ((string)(MVoucherType));
            }
            if ((MInvNo.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[2].Value = ((int)(MInvNo.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[2].Value = global::System.DBNull.Value;
            }
            if ((MParty == null)) {
                this.Adapter.InsertCommand.Parameters[3].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[3].Value = ((string)(MParty));
            }
            if ((MTaxNo == null)) {
                this.Adapter.InsertCommand.Parameters[4].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[4].Value = ((string)(MTaxNo));
            }
            if ((MReference == null)) {
                this.Adapter.InsertCommand.Parameters[5].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[5].Value = ((string)(MReference));
            }
            if ((MDate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[6].Value = ((System.DateTime)(MDate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[6].Value = global::System.DBNull.Value;
            }
            if ((MTime.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[7].Value = ((System.TimeSpan)(MTime.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[7].Value = global::System.DBNull.Value;
            }
            if ((MPriceList == null)) {
                this.Adapter.InsertCommand.Parameters[8].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[8].Value = ((string)(MPriceList));
            }
            if ((MEmployee == null)) {
                this.Adapter.InsertCommand.Parameters[9].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[9].Value = ((string)(MEmployee));
            }
            if ((MMop == null)) {
                this.Adapter.InsertCommand.Parameters[10].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[10].Value = ((string)(MMop));
            }
            if ((MUser == null)) {
                this.Adapter.InsertCommand.Parameters[11].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[11].Value = ((string)(MUser));
            }
            if ((MBranch == null)) {
                this.Adapter.InsertCommand.Parameters[12].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[12].Value = ((string)(MBranch));
            }
            if ((MSlNo.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[13].Value = ((int)(MSlNo.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[13].Value = global::System.DBNull.Value;
            }
            if ((MItemName == null)) {
                this.Adapter.InsertCommand.Parameters[14].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[14].Value = ((string)(MItemName));
            }
            if ((MItemNameOthLang == null)) {
                this.Adapter.InsertCommand.Parameters[15].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[15].Value = ((string)(MItemNameOthLang));
            }
            if ((MItemCode == null)) {
                this.Adapter.InsertCommand.Parameters[16].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[16].Value = ((string)(MItemCode));
            }
            if ((MBarcode == null)) {
                this.Adapter.InsertCommand.Parameters[17].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[17].Value = ((string)(MBarcode));
            }
            if ((MModeOfItem == null)) {
                this.Adapter.InsertCommand.Parameters[18].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[18].Value = ((string)(MModeOfItem));
            }
            if ((MUnit == null)) {
                this.Adapter.InsertCommand.Parameters[19].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[19].Value = ((string)(MUnit));
            }
            if ((MCategory == null)) {
                this.Adapter.InsertCommand.Parameters[20].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[20].Value = ((string)(MCategory));
            }
            if ((MManufacturer == null)) {
                this.Adapter.InsertCommand.Parameters[21].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[21].Value = ((string)(MManufacturer));
            }
            if ((MRack == null)) {
                this.Adapter.InsertCommand.Parameters[22].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[22].Value = ((string)(MRack));
            }
            if ((MBatchCode == null)) {
                this.Adapter.InsertCommand.Parameters[23].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[23].Value = ((string)(MBatchCode));
            }
            if ((MBatchPackingDt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[24].Value = ((System.DateTime)(MBatchPackingDt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[24].Value = global::System.DBNull.Value;
            }
            if ((MBatchExpiry.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[25].Value = ((System.DateTime)(MBatchExpiry.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[25].Value = global::System.DBNull.Value;
            }
            if ((MTaxClass == null)) {
                this.Adapter.InsertCommand.Parameters[26].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[26].Value = ((string)(MTaxClass));
            }
            if ((MTaxPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[27].Value = ((decimal)(MTaxPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[27].Value = global::System.DBNull.Value;
            }
            if ((MQty.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[28].Value = ((decimal)(MQty.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[28].Value = global::System.DBNull.Value;
            }
            if ((MQtyIN.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[29].Value = ((decimal)(MQtyIN.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[29].Value = global::System.DBNull.Value;
            }
            if ((MQtyOUT.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[30].Value = ((decimal)(MQtyOUT.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[30].Value = global::System.DBNull.Value;
            }
            if ((MRate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[31].Value = ((decimal)(MRate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[31].Value = global::System.DBNull.Value;
            }
            if ((MDiscountPercPerItem.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[32].Value = ((decimal)(MDiscountPercPerItem.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[32].Value = global::System.DBNull.Value;
            }
            if ((MDiscAmtPerItem.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[33].Value = ((decimal)(MDiscAmtPerItem.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[33].Value = global::System.DBNull.Value;
            }
            if ((MTaxableRatePerItem.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[34].Value = ((decimal)(MTaxableRatePerItem.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[34].Value = global::System.DBNull.Value;
            }
            if ((MTaxRatePerItem.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[35].Value = ((decimal)(MTaxRatePerItem.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[35].Value = global::System.DBNull.Value;
            }
            if ((MTaxableRateWithTax.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[36].Value = ((decimal)(MTaxableRateWithTax.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[36].Value = global::System.DBNull.Value;
            }
            if ((MSgstPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[37].Value = ((decimal)(MSgstPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[37].Value = global::System.DBNull.Value;
            }
            if ((MSgstAmtTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[38].Value = ((decimal)(MSgstAmtTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[38].Value = global::System.DBNull.Value;
            }
            if ((MCgstPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[39].Value = ((decimal)(MCgstPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[39].Value = global::System.DBNull.Value;
            }
            if ((MCgstAmtTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[40].Value = ((decimal)(MCgstAmtTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[40].Value = global::System.DBNull.Value;
            }
            if ((MIGstPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[41].Value = ((decimal)(MIGstPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[41].Value = global::System.DBNull.Value;
            }
            if ((MIgstAmtTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[42].Value = ((decimal)(MIgstAmtTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[42].Value = global::System.DBNull.Value;
            }
            if ((MCessPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[43].Value = ((decimal)(MCessPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[43].Value = global::System.DBNull.Value;
            }
            if ((MCessAmtTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[44].Value = ((decimal)(MCessAmtTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[44].Value = global::System.DBNull.Value;
            }
            if ((MGrandTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[45].Value = ((decimal)(MGrandTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[45].Value = global::System.DBNull.Value;
            }
            if ((MDiscountTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[46].Value = ((decimal)(MDiscountTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[46].Value = global::System.DBNull.Value;
            }
            if ((MTaxableTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[47].Value = ((decimal)(MTaxableTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[47].Value = global::System.DBNull.Value;
            }
            if ((MTaxTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[48].Value = ((decimal)(MTaxTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[48].Value = global::System.DBNull.Value;
            }
            if ((MNetTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[49].Value = ((decimal)(MNetTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[49].Value = global::System.DBNull.Value;
            }
            if ((MCostRate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[50].Value = ((decimal)(MCostRate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[50].Value = global::System.DBNull.Value;
            }
            if ((MSalesRate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[51].Value = ((decimal)(MSalesRate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[51].Value = global::System.DBNull.Value;
            }
            if ((MWholeSaleRate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[52].Value = ((decimal)(MWholeSaleRate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[52].Value = global::System.DBNull.Value;
            }
            if ((MMrpRate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[53].Value = ((decimal)(MMrpRate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[53].Value = global::System.DBNull.Value;
            }
            if ((MProfitPerQty.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[54].Value = ((decimal)(MProfitPerQty.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[54].Value = global::System.DBNull.Value;
            }
            if ((MProfitTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[55].Value = ((decimal)(MProfitTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[55].Value = global::System.DBNull.Value;
            }
            if ((MLineDescription == null)) {
                this.Adapter.InsertCommand.Parameters[56].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[56].Value = ((string)(MLineDescription));
            }
            if ((MProcessingStatus == null)) {
                this.Adapter.InsertCommand.Parameters[57].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[57].Value = ((string)(MProcessingStatus));
            }
            if ((MBatchStatus == null)) {
                this.Adapter.InsertCommand.Parameters[58].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[58].Value = ((string)(MBatchStatus));
            }
            if ((MUnitConvStatus == null)) {
                this.Adapter.InsertCommand.Parameters[59].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[59].Value = ((string)(MUnitConvStatus));
            }
            if ((MQtyCombalance.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[60].Value = ((decimal)(MQtyCombalance.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[60].Value = global::System.DBNull.Value;
            }
            if ((MDestinationBranch == null)) {
                this.Adapter.InsertCommand.Parameters[61].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[61].Value = ((string)(MDestinationBranch));
            }
            if ((MTransactionBranch == null)) {
                this.Adapter.InsertCommand.Parameters[62].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[62].Value = ((string)(MTransactionBranch));
            }
            if ((MProcessStatus == null)) {
                this.Adapter.InsertCommand.Parameters[63].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[63].Value = ((string)(MProcessStatus));
            }
            if ((MItemDescription == null)) {
                this.Adapter.InsertCommand.Parameters[64].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[64].Value = ((string)(MItemDescription));
            }
            if ((MImportingReference == null)) {
                this.Adapter.InsertCommand.Parameters[65].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[65].Value = ((string)(MImportingReference));
            }
            if ((MPartyItemReference == null)) {
                this.Adapter.InsertCommand.Parameters[66].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[66].Value = ((string)(MPartyItemReference));
            }
            if ((MWarranty == null)) {
                this.Adapter.InsertCommand.Parameters[67].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[67].Value = ((string)(MWarranty));
            }
            if ((MCountryOfOrigin == null)) {
                this.Adapter.InsertCommand.Parameters[68].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[68].Value = ((string)(MCountryOfOrigin));
            }
            if ((MCustomize1 == null)) {
                this.Adapter.InsertCommand.Parameters[69].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[69].Value = ((string)(MCustomize1));
            }
            if ((MCustomize2 == null)) {
                this.Adapter.InsertCommand.Parameters[70].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[70].Value = ((string)(MCustomize2));
            }
            if ((MCustomize3 == null)) {
                this.Adapter.InsertCommand.Parameters[71].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[71].Value = ((string)(MCustomize3));
            }
            if ((MImportVoucher == null)) {
                this.Adapter.InsertCommand.Parameters[72].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[72].Value = ((string)(MImportVoucher));
            }
            if ((MImportVoucherNo == null)) {
                this.Adapter.InsertCommand.Parameters[73].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[73].Value = ((string)(MImportVoucherNo));
            }
            if ((MImportVoucherReference == null)) {
                this.Adapter.InsertCommand.Parameters[74].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[74].Value = ((string)(MImportVoucherReference));
            }
            if ((MImportVoucherDate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[75].Value = ((System.DateTime)(MImportVoucherDate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[75].Value = global::System.DBNull.Value;
            }
            if ((MStkLocation == null)) {
                this.Adapter.InsertCommand.Parameters[76].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[76].Value = ((string)(MStkLocation));
            }
            if ((MTransferVerify == null)) {
                this.Adapter.InsertCommand.Parameters[77].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[77].Value = ((string)(MTransferVerify));
            }
            if ((MProjectRef == null)) {
                this.Adapter.InsertCommand.Parameters[78].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[78].Value = ((string)(MProjectRef));
            }
            if ((MArea == null)) {
                this.Adapter.InsertCommand.Parameters[79].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[79].Value = ((string)(MArea));
            }
            if ((MTotalCost.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[80].Value = ((decimal)(MTotalCost.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[80].Value = global::System.DBNull.Value;
            }
            if ((MTAXCatShortNo == null)) {
                this.Adapter.InsertCommand.Parameters[81].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[81].Value = ((string)(MTAXCatShortNo));
            }
            if ((MLandingCostPerUnit.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[82].Value = ((decimal)(MLandingCostPerUnit.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[82].Value = global::System.DBNull.Value;
            }
            if ((MRateExtraAddDivided.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[83].Value = ((decimal)(MRateExtraAddDivided.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[83].Value = global::System.DBNull.Value;
            }
            if ((MTotalLandingCost.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[84].Value = ((decimal)(MTotalLandingCost.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[84].Value = global::System.DBNull.Value;
            }
            if ((MGSTTransactonType == null)) {
                this.Adapter.InsertCommand.Parameters[85].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[85].Value = ((string)(MGSTTransactonType));
            }
            if ((MPartyState == null)) {
                this.Adapter.InsertCommand.Parameters[86].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[86].Value = ((string)(MPartyState));
            }
            if ((MPartyStateCode == null)) {
                this.Adapter.InsertCommand.Parameters[87].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[87].Value = ((string)(MPartyStateCode));
            }
            if ((MGSTBusinessType == null)) {
                this.Adapter.InsertCommand.Parameters[88].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[88].Value = ((string)(MGSTBusinessType));
            }
            if ((MConvCurrencyNM == null)) {
                this.Adapter.InsertCommand.Parameters[89].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[89].Value = ((string)(MConvCurrencyNM));
            }
            if ((MConvCurrencyRate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[90].Value = ((decimal)(MConvCurrencyRate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[90].Value = global::System.DBNull.Value;
            }
            if ((MConvDiscTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[91].Value = ((decimal)(MConvDiscTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[91].Value = global::System.DBNull.Value;
            }
            if ((MConvItemRate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[92].Value = ((decimal)(MConvItemRate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[92].Value = global::System.DBNull.Value;
            }
            if ((MConvNetPrice.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[93].Value = ((decimal)(MConvNetPrice.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[93].Value = global::System.DBNull.Value;
            }
            if ((MConvNetTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[94].Value = ((decimal)(MConvNetTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[94].Value = global::System.DBNull.Value;
            }
            if ((MConvPriceTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[95].Value = ((decimal)(MConvPriceTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[95].Value = global::System.DBNull.Value;
            }
            if ((MConvTaxTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[96].Value = ((decimal)(MConvTaxTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[96].Value = global::System.DBNull.Value;
            }
            if ((MUpdMRPAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[97].Value = ((decimal)(MUpdMRPAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[97].Value = global::System.DBNull.Value;
            }
            if ((MUpdMRPPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[98].Value = ((decimal)(MUpdMRPPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[98].Value = global::System.DBNull.Value;
            }
            if ((MUpdRetaiPriceAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[99].Value = ((decimal)(MUpdRetaiPriceAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[99].Value = global::System.DBNull.Value;
            }
            if ((MUpdRetaiPricePer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[100].Value = ((decimal)(MUpdRetaiPricePer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[100].Value = global::System.DBNull.Value;
            }
            if ((MUpdWholesalePriceAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[101].Value = ((decimal)(MUpdWholesalePriceAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[101].Value = global::System.DBNull.Value;
            }
            if ((MUpdWholesalePricePer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[102].Value = ((decimal)(MUpdWholesalePricePer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[102].Value = global::System.DBNull.Value;
            }
            if ((MSection == null)) {
                this.Adapter.InsertCommand.Parameters[103].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[103].Value = ((string)(MSection));
            }
            if ((MServiceDueDate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[104].Value = ((System.DateTime)(MServiceDueDate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[104].Value = global::System.DBNull.Value;
            }
            if ((MServiceRemindDays == null)) {
                this.Adapter.InsertCommand.Parameters[105].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[105].Value = ((string)(MServiceRemindDays));
            }
            if ((MServiceReminder == null)) {
                this.Adapter.InsertCommand.Parameters[106].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[106].Value = ((string)(MServiceReminder));
            }
            if ((MDueTittle == null)) {
                this.Adapter.InsertCommand.Parameters[107].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[107].Value = ((string)(MDueTittle));
            }
            if ((MNonTaxableValue.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[108].Value = ((decimal)(MNonTaxableValue.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[108].Value = global::System.DBNull.Value;
            }
            if ((MOrderType == null)) {
                this.Adapter.InsertCommand.Parameters[109].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[109].Value = ((string)(MOrderType));
            }
            if ((MSOrderRef == null)) {
                this.Adapter.InsertCommand.Parameters[110].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[110].Value = ((string)(MSOrderRef));
            }
            if ((MProfitPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[111].Value = ((decimal)(MProfitPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[111].Value = global::System.DBNull.Value;
            }
            if ((MFreeAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[112].Value = ((decimal)(MFreeAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[112].Value = global::System.DBNull.Value;
            }
            if ((MFreeQty.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[113].Value = ((decimal)(MFreeQty.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[113].Value = global::System.DBNull.Value;
            }
            if ((MFreePandL.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[114].Value = ((decimal)(MFreePandL.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[114].Value = global::System.DBNull.Value;
            }
            if ((MCountedQty.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[115].Value = ((decimal)(MCountedQty.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[115].Value = global::System.DBNull.Value;
            }
            if ((MNetCosting.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[116].Value = ((decimal)(MNetCosting.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[116].Value = global::System.DBNull.Value;
            }
            if ((MCoxtPlusTax.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[117].Value = ((decimal)(MCoxtPlusTax.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[117].Value = global::System.DBNull.Value;
            }
            if ((MOrderID == null)) {
                this.Adapter.InsertCommand.Parameters[118].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[118].Value = ((string)(MOrderID));
            }
            if ((MPrint == null)) {
                this.Adapter.InsertCommand.Parameters[119].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[119].Value = ((string)(MPrint));
            }
            if ((MTotalCostInclVAT.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[120].Value = ((decimal)(MTotalCostInclVAT.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[120].Value = global::System.DBNull.Value;
            }
            if ((MTotalProfitAsInclVAT.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[121].Value = ((decimal)(MTotalProfitAsInclVAT.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[121].Value = global::System.DBNull.Value;
            }
            if ((MTotalSalesinclVAT.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[122].Value = ((decimal)(MTotalSalesinclVAT.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[122].Value = global::System.DBNull.Value;
            }
            if ((MUnitCostInclVAT.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[123].Value = ((decimal)(MUnitCostInclVAT.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[123].Value = global::System.DBNull.Value;
            }
            if ((MUnitProfitAsInclVAT.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[124].Value = ((decimal)(MUnitProfitAsInclVAT.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[124].Value = global::System.DBNull.Value;
            }
            if ((MUnitSalesinclVAT.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[125].Value = ((decimal)(MUnitSalesinclVAT.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[125].Value = global::System.DBNull.Value;
            }
            if ((MKOTPass == null)) {
                this.Adapter.InsertCommand.Parameters[126].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[126].Value = ((string)(MKOTPass));
            }
            if ((MStockInHand.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[127].Value = ((decimal)(MStockInHand.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[127].Value = global::System.DBNull.Value;
            }
            if ((MRebateAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[128].Value = ((decimal)(MRebateAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[128].Value = global::System.DBNull.Value;
            }
            if ((MRebatePer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[129].Value = ((decimal)(MRebatePer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[129].Value = global::System.DBNull.Value;
            }
            if ((MRebateSupplier == null)) {
                this.Adapter.InsertCommand.Parameters[130].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[130].Value = ((string)(MRebateSupplier));
            }
            if ((MTotalAfterDisc.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[131].Value = ((decimal)(MTotalAfterDisc.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[131].Value = global::System.DBNull.Value;
            }
            if ((MAverageCost.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[132].Value = ((decimal)(MAverageCost.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[132].Value = global::System.DBNull.Value;
            }
            if ((MAverageCostTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[133].Value = ((decimal)(MAverageCostTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[133].Value = global::System.DBNull.Value;
            }
            if ((MLastCost.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[134].Value = ((decimal)(MLastCost.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[134].Value = global::System.DBNull.Value;
            }
            if ((MLastCostTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[135].Value = ((decimal)(MLastCostTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[135].Value = global::System.DBNull.Value;
            }
            if ((MlandingCost.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[136].Value = ((decimal)(MlandingCost.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[136].Value = global::System.DBNull.Value;
            }
            if ((MlandingCostTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[137].Value = ((decimal)(MlandingCostTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[137].Value = global::System.DBNull.Value;
            }
            if ((MShift == null)) {
                this.Adapter.InsertCommand.Parameters[138].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[138].Value = ((string)(MShift));
            }
            if ((MImage == null)) {
                this.Adapter.InsertCommand.Parameters[139].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[139].Value = ((byte[])(MImage));
            }
            if ((MImageURL == null)) {
                this.Adapter.InsertCommand.Parameters[140].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[140].Value = ((string)(MImageURL));
            }
            if ((MImportedQty.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[141].Value = ((decimal)(MImportedQty.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[141].Value = global::System.DBNull.Value;
            }
            if ((MPendingQty.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[142].Value = ((decimal)(MPendingQty.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[142].Value = global::System.DBNull.Value;
            }
            if ((MUniqueLineIDTarget == null)) {
                this.Adapter.InsertCommand.Parameters[143].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[143].Value = ((string)(MUniqueLineIDTarget));
            }
            if ((MUniqueLineIDVoucher == null)) {
                this.Adapter.InsertCommand.Parameters[144].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[144].Value = ((string)(MUniqueLineIDVoucher));
            }
            if ((MUniqueLineIDTargetVcType == null)) {
                this.Adapter.InsertCommand.Parameters[145].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[145].Value = ((string)(MUniqueLineIDTargetVcType));
            }
            global::System.Data.ConnectionState previousConnectionState = this.Adapter.InsertCommand.Connection.State;
            if (((this.Adapter.InsertCommand.Connection.State & global::System.Data.ConnectionState.Open) 
                        != global::System.Data.ConnectionState.Open)) {
                this.Adapter.InsertCommand.Connection.Open();
            }
            int returnValue;
            try {
                returnValue = this.Adapter.InsertCommand.ExecuteNonQuery();
            }
            finally {
                if ((previousConnectionState == global::System.Data.ConnectionState.Closed)) {
                    this.Adapter.InsertCommand.Connection.Close();
                }
            }
            return returnValue;
        }
    }
}

#pragma warning restore 1591
