namespace DordaFen.DordaFenDBDataSetTableAdapters {
    public partial class VoucherSettingTBLTableAdapter : global::System.ComponentModel.Component {

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
        [global::System.ComponentModel.DataObjectMethodAttribute(global::System.ComponentModel.DataObjectMethodType.Insert, true)]
        public virtual int Insert(string VoucherType, string VoucherName, string VoucherBranch, string WSno, string WItem, string WDefLang, string WItemCode, string WBarCode, string WMode, string WUnit, string WCategory, string WManufacurer, string WRack, string WBatchCode, string WExpDate, string WTaxClass, string WTaxPer, string WQty, string WRate, string WDiscPerPerQty, string WDiscAmtPerQty, string WTaxablePerQty, string WTaxPerQty, string WWithTaxPerQty, string WSGSTPer, string WSGSTAmt, string WCGSTPer, string WCGSTAmt, string WIGSTPer, string WIGSTAmt, string WCESSPer, string WCESSAmt, string WGrandTotal, string WDiscTotal, string WTaxableTotal, string WTaxTotal, string WNetAmt, string PrintMode, string RestrictRePrint, string BillDiscount, string ItemDiscountPer, string ItemDiscountAmt, string ZeroValueVoucherProcess, string ChaingeVCDateAndTime, string Costing, string SMSAction, string SMSText, string PartySelection, string DefaultItemSearchMode, string EditRate, string ZeroValueItemEntry, string NegativeStockProcess, string DefaultPrintTemplate, string VoucherHead, string VCToHead, string VCNoHead, string Prefix, string Suffix, string LastINVNo, string TandC, string DefPriceList, string DefEmployee, string DefMOP, string WSearchItemName, string WSearchDefLang, string WSearchItemCode, string WSearchBarcode, string WSearchCost, string WSearchRetail, string WSearchWholeSale, string WSearchMRP, string LastVcNoB, string TaxCalcMode, string WItemDescription, string WImportingReference, string WPartyItemReference, string WWarranty, string WCountryOfOrigin, string WCustomize1, string WCustomize2, string WCustomize3, string DefaultStkLocation, string MinMaxPriceVouchers, string SMSSendingMode, string DefTAXCatShortNo, string SMSTemplateID, string WUpdMRPAmt, string WUpdMRPPer, string WUpdRetailPriceAmt, string WUpdRetailPricePer, string WUpdWholesalePriceAmt, string WUpdWholesalePricePer, byte[] VoucherQRcode, string DefaultSearchFocus, string PageSizeTemplate, string PrintHeight, string PrintPageSize, string PrintWidth, string AutoSalesPriceUpdate, string PriceListSelection, string WCostRate, string WFreeAmt, string WFreeQty, string HoldTransaction, string WCostPlusTax, string ItemwisePrintSelection, string WEmployee, string WLineDescription, string SummarizeItemsOnBarcodeScan, string WStockLocation, string WPicture, string WAverageCost, string WLandingCost, string WLastCost, string CompulsoryEmployeeSelect) {
            if ((VoucherType == null)) {
                this.Adapter.InsertCommand.Parameters[0].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[0].Value = ((string)(VoucherType));
            }
            if ((VoucherName == null)) {
                this.Adapter.InsertCommand.Parameters[1].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[1].Value = ((string)(VoucherName));
            }
            if ((VoucherBranch == null)) {
                this.Adapter.InsertCommand.Parameters[2].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[2].Value = ((string)(VoucherBranch));
            }
            if ((WSno == null)) {
                this.Adapter.InsertCommand.Parameters[3].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[3].Value = ((string)(WSno));
            }
            if ((WItem == null)) {
                this.Adapter.InsertCommand.Parameters[4].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[4].Value = ((string)(WItem));
            }
            if ((WDefLang == null)) {
                this.Adapter.InsertCommand.Parameters[5].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[5].Value = ((string)(WDefLang));
            }
            if ((WItemCode == null)) {
                this.Adapter.InsertCommand.Parameters[6].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[6].Value = ((string)(WItemCode));
            }
            if ((WBarCode == null)) {
                this.Adapter.InsertCommand.Parameters[7].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[7].Value = ((string)(WBarCode));
            }
            if ((WMode == null)) {
                this.Adapter.InsertCommand.Parameters[8].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[8].Value = ((string)(WMode));
            }
            if ((WUnit == null)) {
                this.Adapter.InsertCommand.Parameters[9].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[9].Value = ((string)(WUnit));
            }
            if ((WCategory == null)) {
                this.Adapter.InsertCommand.Parameters[10].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[10].Value = ((string)(WCategory));
            }
            if ((WManufacurer == null)) {
                this.Adapter.InsertCommand.Parameters[11].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[11].Value = ((string)(WManufacurer));
            }
            if ((WRack == null)) {
                this.Adapter.InsertCommand.Parameters[12].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[12].Value = ((string)(WRack));
            }
            if ((WBatchCode == null)) {
                this.Adapter.InsertCommand.Parameters[13].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[13].Value = ((string)(WBatchCode));
            }
            if ((WExpDate == null)) {
                this.Adapter.InsertCommand.Parameters[14].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[14].Value = ((string)(WExpDate));
            }
            if ((WTaxClass == null)) {
                this.Adapter.InsertCommand.Parameters[15].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[15].Value = ((string)(WTaxClass));
            }
            if ((WTaxPer == null)) {
                this.Adapter.InsertCommand.Parameters[16].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[16].Value = ((string)(WTaxPer));
            }
            if ((WQty == null)) {
                this.Adapter.InsertCommand.Parameters[17].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[17].Value = ((string)(WQty));
            }
            if ((WRate == null)) {
                this.Adapter.InsertCommand.Parameters[18].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[18].Value = ((string)(WRate));
            }
            if ((WDiscPerPerQty == null)) {
                this.Adapter.InsertCommand.Parameters[19].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[19].Value = ((string)(WDiscPerPerQty));
            }
            if ((WDiscAmtPerQty == null)) {
                this.Adapter.InsertCommand.Parameters[20].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[20].Value = ((string)(WDiscAmtPerQty));
            }
            if ((WTaxablePerQty == null)) {
                this.Adapter.InsertCommand.Parameters[21].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[21].Value = ((string)(WTaxablePerQty));
            }
            if ((WTaxPerQty == null)) {
                this.Adapter.InsertCommand.Parameters[22].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[22].Value = ((string)(WTaxPerQty));
            }
            if ((WWithTaxPerQty == null)) {
                this.Adapter.InsertCommand.Parameters[23].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[23].Value = ((string)(WWithTaxPerQty));
            }
            if ((WSGSTPer == null)) {
                this.Adapter.InsertCommand.Parameters[24].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[24].Value = ((string)(WSGSTPer));
            }
            if ((WSGSTAmt == null)) {
                this.Adapter.InsertCommand.Parameters[25].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[25].Value = ((string)(WSGSTAmt));
            }
            if ((WCGSTPer == null)) {
                this.Adapter.InsertCommand.Parameters[26].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[26].Value = ((string)(WCGSTPer));
            }
            if ((WCGSTAmt == null)) {
                this.Adapter.InsertCommand.Parameters[27].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[27].Value = ((string)(WCGSTAmt));
            }
            if ((WIGSTPer == null)) {
                this.Adapter.InsertCommand.Parameters[28].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[28].Value = ((string)(WIGSTPer));
            }
            if ((WIGSTAmt == null)) {
                this.Adapter.InsertCommand.Parameters[29].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[29].Value = ((string)(WIGSTAmt));
            }
            if ((WCESSPer == null)) {
                this.Adapter.InsertCommand.Parameters[30].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[30].Value = ((string)(WCESSPer));
            }
            if ((WCESSAmt == null)) {
                this.Adapter.InsertCommand.Parameters[31].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[31].Value = ((string)(WCESSAmt));
            }
            if ((WGrandTotal == null)) {
                this.Adapter.InsertCommand.Parameters[32].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[32].Value = ((string)(WGrandTotal));
            }
            if ((WDiscTotal == null)) {
                this.Adapter.InsertCommand.Parameters[33].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[33].Value = ((string)(WDiscTotal));
            }
            if ((WTaxableTotal == null)) {
                this.Adapter.InsertCommand.Parameters[34].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[34].Value = ((string)(WTaxableTotal));
            }
            if ((WTaxTotal == null)) {
                this.Adapter.InsertCommand.Parameters[35].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[35].Value = ((string)(WTaxTotal));
            }
            if ((WNetAmt == null)) {
                this.Adapter.InsertCommand.Parameters[36].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[36].Value = ((string)(WNetAmt));
            }
            if ((PrintMode == null)) {
                this.Adapter.InsertCommand.Parameters[37].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[37].Value = ((string)(PrintMode));
            }
            if ((RestrictRePrint == null)) {
                this.Adapter.InsertCommand.Parameters[38].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[38].Value = ((string)(RestrictRePrint));
            }
            if ((BillDiscount == null)) {
                this.Adapter.InsertCommand.Parameters[39].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[39].Value = ((string)(BillDiscount));
            }
            if ((ItemDiscountPer == null)) {
                this.Adapter.InsertCommand.Parameters[40].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[40].Value = ((string)(ItemDiscountPer));
            }
            if ((ItemDiscountAmt == null)) {
                this.Adapter.InsertCommand.Parameters[41].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[41].Value = ((string)(ItemDiscountAmt));
            }
            if ((ZeroValueVoucherProcess == null)) {
                this.Adapter.InsertCommand.Parameters[42].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[42].Value = ((string)(ZeroValueVoucherProcess));
            }
            if ((ChaingeVCDateAndTime == null)) {
                this.Adapter.InsertCommand.Parameters[43].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[43].Value = ((string)(ChaingeVCDateAndTime));
            }
            if ((Costing == null)) {
                this.Adapter.InsertCommand.Parameters[44].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[44].Value = ((string)(Costing));
            }
            if ((SMSAction == null)) {
                this.Adapter.InsertCommand.Parameters[45].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[45].Value = ((string)(SMSAction));
            }
            if ((SMSText == null)) {
                this.Adapter.InsertCommand.Parameters[46].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[46].Value = ((string)(SMSText));
            }
            if ((PartySelection == null)) {
                this.Adapter.InsertCommand.Parameters[47].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[47].Value = ((string)(PartySelection));
            }
            if ((DefaultItemSearchMode == null)) {
                this.Adapter.InsertCommand.Parameters[48].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[48].Value = ((string)(DefaultItemSearchMode));
            }
            if ((EditRate == null)) {
                this.Adapter.InsertCommand.Parameters[49].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[49].Value = ((string)(EditRate));
            }
            if ((ZeroValueItemEntry == null)) {
                this.Adapter.InsertCommand.Parameters[50].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[50].Value = ((string)(ZeroValueItemEntry));
            }
            if ((NegativeStockProcess == null)) {
                this.Adapter.InsertCommand.Parameters[51].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[51].Value = ((string)(NegativeStockProcess));
            }
            if ((DefaultPrintTemplate == null)) {
                this.Adapter.InsertCommand.Parameters[52].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[52].Value = ((string)(DefaultPrintTemplate));
            }
            if ((VoucherHead == null)) {
                this.Adapter.InsertCommand.Parameters[53].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[53].Value = ((string)(VoucherHead));
            }
            if ((VCToHead == null)) {
                this.Adapter.InsertCommand.Parameters[54].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[54].Value = ((string)(VCToHead));
            }
            if ((VCNoHead == null)) {
                this.Adapter.InsertCommand.Parameters[55].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[55].Value = ((string)(VCNoHead));
            }
            if ((Prefix == null)) {
                this.Adapter.InsertCommand.Parameters[56].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[56].Value = ((string)(Prefix));
            }
            if ((Suffix == null)) {
                this.Adapter.InsertCommand.Parameters[57].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[57].Value = ((string)(Suffix));
            }
            if ((LastINVNo == null)) {
                this.Adapter.InsertCommand.Parameters[58].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[58].Value = ((string)(LastINVNo));
            }
            if ((TandC == null)) {
                this.Adapter.InsertCommand.Parameters[59].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[59].Value = ((string)(TandC));
            }
            if ((DefPriceList == null)) {
                this.Adapter.InsertCommand.Parameters[60].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[60].Value = ((string)(DefPriceList));
            }
            if ((DefEmployee == null)) {
                this.Adapter.InsertCommand.Parameters[61].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[61].Value = ((string)(DefEmployee));
            }
            if ((DefMOP == null)) {
                this.Adapter.InsertCommand.Parameters[62].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[62].Value = ((string)(DefMOP));
            }
            if ((WSearchItemName == null)) {
                this.Adapter.InsertCommand.Parameters[63].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[63].Value = ((string)(WSearchItemName));
            }
            if ((WSearchDefLang == null)) {
                this.Adapter.InsertCommand.Parameters[64].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[64].Value = ((string)(WSearchDefLang));
            }
            if ((WSearchItemCode == null)) {
                this.Adapter.InsertCommand.Parameters[65].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[65].Value = ((string)(WSearchItemCode));
            }
            if ((WSearchBarcode == null)) {
                this.Adapter.InsertCommand.Parameters[66].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[66].Value = ((string)(WSearchBarcode));
            }
            if ((WSearchCost == null)) {
                this.Adapter.InsertCommand.Parameters[67].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[67].Value = ((string)(WSearchCost));
            }
            if ((WSearchRetail == null)) {
                this.Adapter.InsertCommand.Parameters[68].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[68].Value = ((string)(WSearchRetail));
            }
            if ((WSearchWholeSale == null)) {
                this.Adapter.InsertCommand.Parameters[69].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[69].Value = ((string)(WSearchWholeSale));
            }
            if ((WSearchMRP == null)) {
                this.Adapter.InsertCommand.Parameters[70].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[70].Value = ((string)(WSearchMRP));
            }
            if ((LastVcNoB == null)) {
                this.Adapter.InsertCommand.Parameters[71].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[71].Value = ((string)(LastVcNoB));
            }
            if ((TaxCalcMode == null)) {
                this.Adapter.InsertCommand.Parameters[72].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[72].Value = ((string)(TaxCalcMode));
            }
            if ((WItemDescription == null)) {
                this.Adapter.InsertCommand.Parameters[73].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[73].Value = ((string)(WItemDescription));
            }
            if ((WImportingReference == null)) {
                this.Adapter.InsertCommand.Parameters[74].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[74].Value = ((string)(WImportingReference));
            }
            if ((WPartyItemReference == null)) {
                this.Adapter.InsertCommand.Parameters[75].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[75].Value = ((string)(WPartyItemReference));
            }
            if ((WWarranty == null)) {
                this.Adapter.InsertCommand.Parameters[76].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[76].Value = ((string)(WWarranty));
            }
            if ((WCountryOfOrigin == null)) {
                this.Adapter.InsertCommand.Parameters[77].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[77].Value = ((string)(WCountryOfOrigin));
            }
            if ((WCustomize1 == null)) {
                this.Adapter.InsertCommand.Parameters[78].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[78].Value = ((string)(WCustomize1));
            }
            if ((WCustomize2 == null)) {
                this.Adapter.InsertCommand.Parameters[79].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[79].Value = ((string)(WCustomize2));
            }
            if ((WCustomize3 == null)) {
                this.Adapter.InsertCommand.Parameters[80].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[80].Value = ((string)(WCustomize3));
            }
            if ((DefaultStkLocation == null)) {
                this.Adapter.InsertCommand.Parameters[81].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[81].Value = ((string)(DefaultStkLocation));
            }
            if ((MinMaxPriceVouchers == null)) {
                this.Adapter.InsertCommand.Parameters[82].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[82].Value = ((string)(MinMaxPriceVouchers));
            }
            if ((SMSSendingMode == null)) {
                this.Adapter.InsertCommand.Parameters[83].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[83].Value = ((string)(SMSSendingMode));
            }
            if ((DefTAXCatShortNo == null)) {
                this.Adapter.InsertCommand.Parameters[84].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[84].Value = ((string)(DefTAXCatShortNo));
            }
            if ((SMSTemplateID == null)) {
                this.Adapter.InsertCommand.Parameters[85].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[85].Value = ((string)(SMSTemplateID));
            }
            if ((WUpdMRPAmt == null)) {
                this.Adapter.InsertCommand.Parameters[86].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[86].Value = ((string)(WUpdMRPAmt));
            }
            if ((WUpdMRPPer == null)) {
                this.Adapter.InsertCommand.Parameters[87].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[87].Value = ((string)(WUpdMRPPer));
            }
            if ((WUpdRetailPriceAmt == null)) {
                this.Adapter.InsertCommand.Parameters[88].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[88].Value = ((string)(WUpdRetailPriceAmt));
            }
            if ((WUpdRetailPricePer == null)) {
                this.Adapter.InsertCommand.Parameters[89].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[89].Value = ((string)(WUpdRetailPricePer));
            }
            if ((WUpdWholesalePriceAmt == null)) {
                this.Adapter.InsertCommand.Parameters[90].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[90].Value = ((string)(WUpdWholesalePriceAmt));
            }
            if ((WUpdWholesalePricePer == null)) {
                this.Adapter.InsertCommand.Parameters[91].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[91].Value = ((string)(WUpdWholesalePricePer));
            }
            if ((VoucherQRcode == null)) {
                this.Adapter.InsertCommand.Parameters[92].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[92].Value = ((byte[])(VoucherQRcode));
            }
            if ((DefaultSearchFocus == null)) {
                this.Adapter.InsertCommand.Parameters[93].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[93].Value = ((string)(DefaultSearchFocus));
            }
            if ((PageSizeTemplate == null)) {
                this.Adapter.InsertCommand.Parameters[94].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[94].Value = ((string)(PageSizeTemplate));
            }
            if ((PrintHeight == null)) {
                this.Adapter.InsertCommand.Parameters[95].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[95].Value = ((string)(PrintHeight));
            }
            if ((PrintPageSize == null)) {
                this.Adapter.InsertCommand.Parameters[96].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[96].Value = ((string)(PrintPageSize));
            }
            if ((PrintWidth == null)) {
                this.Adapter.InsertCommand.Parameters[97].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[97].Value = ((string)(PrintWidth));
            }
            if ((AutoSalesPriceUpdate == null)) {
                this.Adapter.InsertCommand.Parameters[98].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[98].Value = ((string)(AutoSalesPriceUpdate));
            }
            if ((PriceListSelection == null)) {
                this.Adapter.InsertCommand.Parameters[99].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[99].Value = ((string)(PriceListSelection));
            }
            if ((WCostRate == null)) {
                this.Adapter.InsertCommand.Parameters[100].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[100].Value = ((string)(WCostRate));
            }
            if ((WFreeAmt == null)) {
                this.Adapter.InsertCommand.Parameters[101].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[101].Value = ((string)(WFreeAmt));
            }
            if ((WFreeQty == null)) {
                this.Adapter.InsertCommand.Parameters[102].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[102].Value = ((string)(WFreeQty));
            }
            if ((HoldTransaction == null)) {
                this.Adapter.InsertCommand.Parameters[103].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[103].Value = ((string)(HoldTransaction));
            }
            if ((WCostPlusTax == null)) {
                this.Adapter.InsertCommand.Parameters[104].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[104].Value = ((string)(WCostPlusTax));
            }
            if ((ItemwisePrintSelection == null)) {
                this.Adapter.InsertCommand.Parameters[105].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[105].Value = ((string)(ItemwisePrintSelection));
            }
            if ((WEmployee == null)) {
                this.Adapter.InsertCommand.Parameters[106].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[106].Value = ((string)(WEmployee));
            }
            if ((WLineDescription == null)) {
                this.Adapter.InsertCommand.Parameters[107].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[107].Value = ((string)(WLineDescription));
            }
            if ((SummarizeItemsOnBarcodeScan == null)) {
                this.Adapter.InsertCommand.Parameters[108].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[108].Value = ((string)(SummarizeItemsOnBarcodeScan));
            }
            if ((WStockLocation == null)) {
                this.Adapter.InsertCommand.Parameters[109].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[109].Value = ((string)(WStockLocation));
            }
            if ((WPicture == null)) {
                this.Adapter.InsertCommand.Parameters[110].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[110].Value = ((string)(WPicture));
            }
            if ((WAverageCost == null)) {
                this.Adapter.InsertCommand.Parameters[111].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[111].Value = ((string)(WAverageCost));
            }
            if ((WLandingCost == null)) {
                this.Adapter.InsertCommand.Parameters[112].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[112].Value = ((string)(WLandingCost));
            }
            if ((WLastCost == null)) {
                this.Adapter.InsertCommand.Parameters[113].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[113].Value = ((string)(WLastCost));
            }
            if ((CompulsoryEmployeeSelect == null)) {
                this.Adapter.InsertCommand.Parameters[114].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[114].Value = ((string)(CompulsoryEmployeeSelect));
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
