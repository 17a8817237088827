#pragma warning disable 1591

namespace DordaFen {
public partial class DordaFenDBDataSet {
    public partial class VoucherSettingTBLDataTable : global::System.Data.TypedTableBase<VoucherSettingTBLRow> {
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public global::System.Data.DataColumn WCostPlusTaxColumn {
            get {
                return this.columnWCostPlusTax;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public global::System.Data.DataColumn ItemwisePrintSelectionColumn {
            get {
                return this.columnItemwisePrintSelection;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public global::System.Data.DataColumn WEmployeeColumn {
            get {
                return this.columnWEmployee;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public global::System.Data.DataColumn WLineDescriptionColumn {
            get {
                return this.columnWLineDescription;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public global::System.Data.DataColumn SummarizeItemsOnBarcodeScanColumn {
            get {
                return this.columnSummarizeItemsOnBarcodeScan;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public global::System.Data.DataColumn WStockLocationColumn {
            get {
                return this.columnWStockLocation;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public global::System.Data.DataColumn WPictureColumn {
            get {
                return this.columnWPicture;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public global::System.Data.DataColumn WLandingCostColumn {
            get {
                return this.columnWLandingCost;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public global::System.Data.DataColumn WAverageCostColumn {
            get {
                return this.columnWAverageCost;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public global::System.Data.DataColumn WLastCostColumn {
            get {
                return this.columnWLastCost;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public global::System.Data.DataColumn CompulsoryEmployeeSelectColumn {
            get {
                return this.columnCompulsoryEmployeeSelect;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        public int Count {
            get {
                return this.Rows.Count;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public VoucherSettingTBLRow this[int index] {
            get {
                return ((VoucherSettingTBLRow)(this.Rows[index]));
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public event VoucherSettingTBLRowChangeEventHandler VoucherSettingTBLRowChanging;
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public event VoucherSettingTBLRowChangeEventHandler VoucherSettingTBLRowChanged;
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public event VoucherSettingTBLRowChangeEventHandler VoucherSettingTBLRowDeleting;
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public event VoucherSettingTBLRowChangeEventHandler VoucherSettingTBLRowDeleted;
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public void AddVoucherSettingTBLRow(VoucherSettingTBLRow row) {
            this.Rows.Add(row);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public VoucherSettingTBLRow AddVoucherSettingTBLRow(string VoucherType, string VoucherName, string VoucherBranch, string WSno, string WItem, string WDefLang, string WItemCode, string WBarCode, string WMode, string WUnit, string WCategory, string WManufacurer, string WRack, string WBatchCode, string WExpDate, string WTaxClass, string WTaxPer, string WQty, string WRate, string WDiscPerPerQty, string WDiscAmtPerQty, string WTaxablePerQty, string WTaxPerQty, string WWithTaxPerQty, string WSGSTPer, string WSGSTAmt, string WCGSTPer, string WCGSTAmt, string WIGSTPer, string WIGSTAmt, string WCESSPer, string WCESSAmt, string WGrandTotal, string WDiscTotal, string WTaxableTotal, string WTaxTotal, string WNetAmt, string PrintMode, string RestrictRePrint, string BillDiscount, string ItemDiscountPer, string ItemDiscountAmt, string ZeroValueVoucherProcess, string ChaingeVCDateAndTime, string Costing, string SMSAction, string SMSText, string PartySelection, string DefaultItemSearchMode, string EditRate, string ZeroValueItemEntry, string NegativeStockProcess, string DefaultPrintTemplate, string VoucherHead, string VCToHead, string VCNoHead, string Prefix, string Suffix, string LastINVNo, string TandC, string DefPriceList, string DefEmployee, string DefMOP, string WSearchItemName, string WSearchDefLang, string WSearchItemCode, string WSearchBarcode, string WSearchCost, string WSearchRetail, string WSearchWholeSale, string WSearchMRP, string LastVcNoB, string TaxCalcMode, string WItemDescription, string WImportingReference, string WPartyItemReference, string WWarranty, string WCountryOfOrigin, string WCustomize1, string WCustomize2, string WCustomize3, string DefaultStkLocation, string MinMaxPriceVouchers, string SMSSendingMode, string DefTAXCatShortNo, string SMSTemplateID, string WUpdRetailPricePer, string WUpdRetailPriceAmt, string WUpdWholesalePricePer, string WUpdWholesalePriceAmt, string WUpdMRPPer, string WUpdMRPAmt, byte[] VoucherQRcode, string DefaultSearchFocus, string PrintPageSize, string PageSizeTemplate, string PrintWidth, string PrintHeight, string AutoSalesPriceUpdate, string PriceListSelection, string WCostRate, string WFreeQty, string WFreeAmt, string HoldTransaction, string WCostPlusTax, string ItemwisePrintSelection, string WEmployee, string WLineDescription, string SummarizeItemsOnBarcodeScan, string WStockLocation, string WPicture, string WLandingCost, string WAverageCost, string WLastCost, string CompulsoryEmployeeSelect) {
            VoucherSettingTBLRow rowVoucherSettingTBLRow = ((VoucherSettingTBLRow)(this.NewRow()));
            object[] columnValuesArray = new object[] {
                    null,
                    VoucherType,
                    VoucherName,
                    VoucherBranch,
                    WSno,
                    WItem,
                    WDefLang,
                    WItemCode,
                    WBarCode,
                    WMode,
                    WUnit,
                    WCategory,
                    WManufacurer,
                    WRack,
                    WBatchCode,
                    WExpDate,
                    WTaxClass,
                    WTaxPer,
                    WQty,
                    WRate,
                    WDiscPerPerQty,
                    WDiscAmtPerQty,
                    WTaxablePerQty,
                    WTaxPerQty,
                    WWithTaxPerQty,
                    WSGSTPer,
                    WSGSTAmt,
                    WCGSTPer,
                    WCGSTAmt,
                    WIGSTPer,
                    WIGSTAmt,
                    WCESSPer,
                    WCESSAmt,
                    WGrandTotal,
                    WDiscTotal,
                    WTaxableTotal,
                    WTaxTotal,
                    WNetAmt,
                    PrintMode,
                    RestrictRePrint,
                    BillDiscount,
                    ItemDiscountPer,
                    ItemDiscountAmt,
                    ZeroValueVoucherProcess,
                    ChaingeVCDateAndTime,
                    Costing,
                    SMSAction,
                    SMSText,
                    PartySelection,
                    DefaultItemSearchMode,
                    EditRate,
                    ZeroValueItemEntry,
                    NegativeStockProcess,
                    DefaultPrintTemplate,
                    VoucherHead,
                    VCToHead,
                    VCNoHead,
                    Prefix,
                    Suffix,
                    LastINVNo,
                    TandC,
                    DefPriceList,
                    DefEmployee,
                    DefMOP,
                    WSearchItemName,
                    WSearchDefLang,
                    WSearchItemCode,
                    WSearchBarcode,
                    WSearchCost,
                    WSearchRetail,
                    WSearchWholeSale,
                    WSearchMRP,
                    LastVcNoB,
                    TaxCalcMode,
                    WItemDescription,
                    WImportingReference,
                    WPartyItemReference,
                    WWarranty,
                    WCountryOfOrigin,
                    WCustomize1,
                    WCustomize2,
                    WCustomize3,
                    DefaultStkLocation,
                    MinMaxPriceVouchers,
                    SMSSendingMode,
                    DefTAXCatShortNo,
                    SMSTemplateID,
                    WUpdRetailPricePer,
                    WUpdRetailPriceAmt,
                    WUpdWholesalePricePer,
                    WUpdWholesalePriceAmt,
                    WUpdMRPPer,
                    WUpdMRPAmt,
                    VoucherQRcode,
                    DefaultSearchFocus,
                    PrintPageSize,
                    PageSizeTemplate,
                    PrintWidth,
                    PrintHeight,
                    AutoSalesPriceUpdate,
                    PriceListSelection,
                    WCostRate,
                    WFreeQty,
                    WFreeAmt,
                    HoldTransaction,
                    WCostPlusTax,
                    ItemwisePrintSelection,
                    WEmployee,
                    WLineDescription,
                    SummarizeItemsOnBarcodeScan,
                    WStockLocation,
                    WPicture,
                    WLandingCost,
                    WAverageCost,
                    WLastCost,
                    CompulsoryEmployeeSelect};
            rowVoucherSettingTBLRow.ItemArray = columnValuesArray;
            this.Rows.Add(rowVoucherSettingTBLRow);
            return rowVoucherSettingTBLRow;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public VoucherSettingTBLRow FindByVcSetID(int VcSetID) {
            return ((VoucherSettingTBLRow)(this.Rows.Find(new object[] {
                        VcSetID})));
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public override global::System.Data.DataTable Clone() {
            VoucherSettingTBLDataTable cln = ((VoucherSettingTBLDataTable)(base.Clone()));
            cln.InitVars();
            return cln;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        protected override global::System.Data.DataTable CreateInstance() {
            return new VoucherSettingTBLDataTable();
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        internal void InitVars() {
            this.columnVcSetID = base.Columns["VcSetID"];
            this.columnVoucherType = base.Columns["VoucherType"];
            this.columnVoucherName = base.Columns["VoucherName"];
            this.columnVoucherBranch = base.Columns["VoucherBranch"];
            this.columnWSno = base.Columns["WSno"];
            this.columnWItem = base.Columns["WItem"];
            this.columnWDefLang = base.Columns["WDefLang"];
            this.columnWItemCode = base.Columns["WItemCode"];
            this.columnWBarCode = base.Columns["WBarCode"];
            this.columnWMode = base.Columns["WMode"];
            this.columnWUnit = base.Columns["WUnit"];
            this.columnWCategory = base.Columns["WCategory"];
            this.columnWManufacurer = base.Columns["WManufacurer"];
            this.columnWRack = base.Columns["WRack"];
            this.columnWBatchCode = base.Columns["WBatchCode"];
            this.columnWExpDate = base.Columns["WExpDate"];
            this.columnWTaxClass = base.Columns["WTaxClass"];
            this.columnWTaxPer = base.Columns["WTaxPer"];
            this.columnWQty = base.Columns["WQty"];
            this.columnWRate = base.Columns["WRate"];
            this.columnWDiscPerPerQty = base.Columns["WDiscPerPerQty"];
            this.columnWDiscAmtPerQty = base.Columns["WDiscAmtPerQty"];
            this.columnWTaxablePerQty = base.Columns["WTaxablePerQty"];
            this.columnWTaxPerQty = base.Columns["WTaxPerQty"];
            this.columnWWithTaxPerQty = base.Columns["WWithTaxPerQty"];
            this.columnWSGSTPer = base.Columns["WSGSTPer"];
            this.columnWSGSTAmt = base.Columns["WSGSTAmt"];
            this.columnWCGSTPer = base.Columns["WCGSTPer"];
            this.columnWCGSTAmt = base.Columns["WCGSTAmt"];
            this.columnWIGSTPer = base.Columns["WIGSTPer"];
            this.columnWIGSTAmt = base.Columns["WIGSTAmt"];
            this.columnWCESSPer = base.Columns["WCESSPer"];
            this.columnWCESSAmt = base.Columns["WCESSAmt"];
            this.columnWGrandTotal = base.Columns["WGrandTotal"];
            this.columnWDiscTotal = base.Columns["WDiscTotal"];
            this.columnWTaxableTotal = base.Columns["WTaxableTotal"];
            this.columnWTaxTotal = base.Columns["WTaxTotal"];
            this.columnWNetAmt = base.Columns["WNetAmt"];
            this.columnPrintMode = base.Columns["PrintMode"];
            this.columnRestrictRePrint = base.Columns["RestrictRePrint"];
            this.columnBillDiscount = base.Columns["BillDiscount"];
            this.columnItemDiscountPer = base.Columns["ItemDiscountPer"];
            this.columnItemDiscountAmt = base.Columns["ItemDiscountAmt"];
            this.columnZeroValueVoucherProcess = base.Columns["ZeroValueVoucherProcess"];
            this.columnChaingeVCDateAndTime = base.Columns["ChaingeVCDateAndTime"];
            this.columnCosting = base.Columns["Costing"];
            this.columnSMSAction = base.Columns["SMSAction"];
            this.columnSMSText = base.Columns["SMSText"];
            this.columnPartySelection = base.Columns["PartySelection"];
            this.columnDefaultItemSearchMode = base.Columns["DefaultItemSearchMode"];
            this.columnEditRate = base.Columns["EditRate"];
            this.columnZeroValueItemEntry = base.Columns["ZeroValueItemEntry"];
            this.columnNegativeStockProcess = base.Columns["NegativeStockProcess"];
            this.columnDefaultPrintTemplate = base.Columns["DefaultPrintTemplate"];
            this.columnVoucherHead = base.Columns["VoucherHead"];
            this.columnVCToHead = base.Columns["VCToHead"];
            this.columnVCNoHead = base.Columns["VCNoHead"];
            this.columnPrefix = base.Columns["Prefix"];
            this.columnSuffix = base.Columns["Suffix"];
            this.columnLastINVNo = base.Columns["LastINVNo"];
            this.columnTandC = base.Columns["TandC"];
            this.columnDefPriceList = base.Columns["DefPriceList"];
            this.columnDefEmployee = base.Columns["DefEmployee"];
            this.columnDefMOP = base.Columns["DefMOP"];
            this.columnWSearchItemName = base.Columns["WSearchItemName"];
            this.columnWSearchDefLang = base.Columns["WSearchDefLang"];
            this.columnWSearchItemCode = base.Columns["WSearchItemCode"];
            this.columnWSearchBarcode = base.Columns["WSearchBarcode"];
            this.columnWSearchCost = base.Columns["WSearchCost"];
            this.columnWSearchRetail = base.Columns["WSearchRetail"];
            this.columnWSearchWholeSale = base.Columns["WSearchWholeSale"];
            this.columnWSearchMRP = base.Columns["WSearchMRP"];
            this.columnLastVcNoB = base.Columns["LastVcNoB"];
            this.columnTaxCalcMode = base.Columns["TaxCalcMode"];
            this.columnWItemDescription = base.Columns["WItemDescription"];
            this.columnWImportingReference = base.Columns["WImportingReference"];
            this.columnWPartyItemReference = base.Columns["WPartyItemReference"];
            this.columnWWarranty = base.Columns["WWarranty"];
            this.columnWCountryOfOrigin = base.Columns["WCountryOfOrigin"];
            this.columnWCustomize1 = base.Columns["WCustomize1"];
            this.columnWCustomize2 = base.Columns["WCustomize2"];
            this.columnWCustomize3 = base.Columns["WCustomize3"];
            this.columnDefaultStkLocation = base.Columns["DefaultStkLocation"];
            this.columnMinMaxPriceVouchers = base.Columns["MinMaxPriceVouchers"];
            this.columnSMSSendingMode = base.Columns["SMSSendingMode"];
            this.columnDefTAXCatShortNo = base.Columns["DefTAXCatShortNo"];
            this.columnSMSTemplateID = base.Columns["SMSTemplateID"];
            this.columnWUpdRetailPricePer = base.Columns["WUpdRetailPricePer"];
            this.columnWUpdRetailPriceAmt = base.Columns["WUpdRetailPriceAmt"];
            this.columnWUpdWholesalePricePer = base.Columns["WUpdWholesalePricePer"];
            this.columnWUpdWholesalePriceAmt = base.Columns["WUpdWholesalePriceAmt"];
            this.columnWUpdMRPPer = base.Columns["WUpdMRPPer"];
            this.columnWUpdMRPAmt = base.Columns["WUpdMRPAmt"];
            this.columnVoucherQRcode = base.Columns["VoucherQRcode"];
            this.columnDefaultSearchFocus = base.Columns["DefaultSearchFocus"];
            this.columnPrintPageSize = base.Columns["PrintPageSize"];
            this.columnPageSizeTemplate = base.Columns["PageSizeTemplate"];
            this.columnPrintWidth = base.Columns["PrintWidth"];
            this.columnPrintHeight = base.Columns["PrintHeight"];
            this.columnAutoSalesPriceUpdate = base.Columns["AutoSalesPriceUpdate"];
            this.columnPriceListSelection = base.Columns["PriceListSelection"];
            this.columnWCostRate = base.Columns["WCostRate"];
            this.columnWFreeQty = base.Columns["WFreeQty"];
            this.columnWFreeAmt = base.Columns["WFreeAmt"];
            this.columnHoldTransaction = base.Columns["HoldTransaction"];
            this.columnWCostPlusTax = base.Columns["WCostPlusTax"];
            this.columnItemwisePrintSelection = base.Columns["ItemwisePrintSelection"];
            this.columnWEmployee = base.Columns["WEmployee"];
            this.columnWLineDescription = base.Columns["WLineDescription"];
            this.columnSummarizeItemsOnBarcodeScan = base.Columns["SummarizeItemsOnBarcodeScan"];
            this.columnWStockLocation = base.Columns["WStockLocation"];
            this.columnWPicture = base.Columns["WPicture"];
            this.columnWLandingCost = base.Columns["WLandingCost"];
            this.columnWAverageCost = base.Columns["WAverageCost"];
            this.columnWLastCost = base.Columns["WLastCost"];
            this.columnCompulsoryEmployeeSelect = base.Columns["CompulsoryEmployeeSelect"];
        }
    }
}
}

#pragma warning restore 1591
