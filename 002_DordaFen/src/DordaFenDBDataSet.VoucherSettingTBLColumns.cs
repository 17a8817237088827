/*
 * Builds the in-memory schema of a typed settings table and gives it typed row creation and typed
 * change events. InitClass creates each column and appends it to the column collection in a fixed
 * order, then sets the key rules on VcSetID and a length cap on each text column. It assigns the
 * column fields, so it must run before any row is made. Rows come only from NewRowFromBuilder, so
 * every row the table holds is a VoucherSettingTBLRow, which lets the change hooks cast e.Row
 * unchecked. OnRowChanging and OnRowChanged run the base notifications first, then pass the same
 * row and action to the typed events when someone has subscribed.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace DordaFen {
    public partial class DordaFenDBDataSet : global::System.Data.DataSet {
        public partial class VoucherSettingTBLDataTable : global::System.Data.TypedTableBase<VoucherSettingTBLRow> {
            
            /// <summary>
            /// Schema setup runs in two passes. The first pass creates and adds every column; the
            /// second applies the key constraint and the per-column limits, which can only refer to
            /// columns that already exist. The order of the first pass fixes the columns' ordinals
            /// relative to one another: VcSetID comes before VoucherType, and so on down the list.
            /// Code that reads ItemArray or indexes columns by number depends on that order.
            /// DebuggerNonUserCode makes the debugger step over this method when Just My Code is
            /// on, so put a breakpoint inside it to trace column setup.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            private void InitClass() {
                // VcSetID is the only column typed int. Its key behaviour is set further down,
                // after all columns exist. The name string passed here is the key for
                // row["VcSetID"]-style lookups, for XML output and for any name-based adapter
                // mapping. Renaming it changes all of those together.
                this.columnVcSetID = new global::System.Data.DataColumn("VcSetID", typeof(int), null, global::System.Data.MappingType.Element);
                // Adding through base.Columns puts the column into the table's collection and
                // checks its name against the columns already there. A second column with the same
                // name would be rejected with a DuplicateNameException instead of being added.
                base.Columns.Add(this.columnVcSetID);
                // Every column uses MappingType.Element, so in DataSet XML each value is written
                // as a child element named after its column, not as an attribute. From here on
                // every column except VoucherQRcode is typed string. That includes columns whose
                // names read as quantities, rates and amounts, so the table itself does no numeric
                // check: both "12.5" and "abc" are accepted if they fit the length cap.
                this.columnVoucherType = new global::System.Data.DataColumn("VoucherType", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnVoucherType);
                this.columnVoucherName = new global::System.Data.DataColumn("VoucherName", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnVoucherName);
                this.columnVoucherBranch = new global::System.Data.DataColumn("VoucherBranch", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnVoucherBranch);
                this.columnWSno = new global::System.Data.DataColumn("WSno", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWSno);
                this.columnWItem = new global::System.Data.DataColumn("WItem", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWItem);
                this.columnWDefLang = new global::System.Data.DataColumn("WDefLang", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWDefLang);
                this.columnWItemCode = new global::System.Data.DataColumn("WItemCode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWItemCode);
                this.columnWBarCode = new global::System.Data.DataColumn("WBarCode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWBarCode);
                this.columnWMode = new global::System.Data.DataColumn("WMode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWMode);
                this.columnWUnit = new global::System.Data.DataColumn("WUnit", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWUnit);
                this.columnWCategory = new global::System.Data.DataColumn("WCategory", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWCategory);
                this.columnWManufacurer = new global::System.Data.DataColumn("WManufacurer", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWManufacurer);
                this.columnWRack = new global::System.Data.DataColumn("WRack", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWRack);
                this.columnWBatchCode = new global::System.Data.DataColumn("WBatchCode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWBatchCode);
                this.columnWExpDate = new global::System.Data.DataColumn("WExpDate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWExpDate);
                this.columnWTaxClass = new global::System.Data.DataColumn("WTaxClass", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWTaxClass);
                this.columnWTaxPer = new global::System.Data.DataColumn("WTaxPer", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWTaxPer);
                // Quantity and rate are plain strings as well, so any arithmetic has to parse them
                // first. No column in this table sets a DefaultValue, so a new row leaves them
                // DBNull until code writes a value, and that DBNull reaches any parse unchanged.
                this.columnWQty = new global::System.Data.DataColumn("WQty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWQty);
                this.columnWRate = new global::System.Data.DataColumn("WRate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWRate);
                this.columnWDiscPerPerQty = new global::System.Data.DataColumn("WDiscPerPerQty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWDiscPerPerQty);
                this.columnWDiscAmtPerQty = new global::System.Data.DataColumn("WDiscAmtPerQty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWDiscAmtPerQty);
                this.columnWTaxablePerQty = new global::System.Data.DataColumn("WTaxablePerQty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWTaxablePerQty);
                this.columnWTaxPerQty = new global::System.Data.DataColumn("WTaxPerQty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWTaxPerQty);
                this.columnWWithTaxPerQty = new global::System.Data.DataColumn("WWithTaxPerQty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWWithTaxPerQty);
                // The four tax-component groups that start here, SGST, CGST, IGST and CESS, each
                // get a Per column and an Amt column added as separate strings. The table keeps no
                // link between a Per column and its Amt column, so nothing here recomputes one
                // when the other changes.
                this.columnWSGSTPer = new global::System.Data.DataColumn("WSGSTPer", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWSGSTPer);
                this.columnWSGSTAmt = new global::System.Data.DataColumn("WSGSTAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWSGSTAmt);
                this.columnWCGSTPer = new global::System.Data.DataColumn("WCGSTPer", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWCGSTPer);
                this.columnWCGSTAmt = new global::System.Data.DataColumn("WCGSTAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWCGSTAmt);
                this.columnWIGSTPer = new global::System.Data.DataColumn("WIGSTPer", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWIGSTPer);
                this.columnWIGSTAmt = new global::System.Data.DataColumn("WIGSTAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWIGSTAmt);
                this.columnWCESSPer = new global::System.Data.DataColumn("WCESSPer", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWCESSPer);
                this.columnWCESSAmt = new global::System.Data.DataColumn("WCESSAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWCESSAmt);
                // The total columns are stored values, not expression columns. No Expression is
                // set on them or on any other column, so WGrandTotal, WTaxTotal and the rest
                // change only when code writes them.
                this.columnWGrandTotal = new global::System.Data.DataColumn("WGrandTotal", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWGrandTotal);
                this.columnWDiscTotal = new global::System.Data.DataColumn("WDiscTotal", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWDiscTotal);
                this.columnWTaxableTotal = new global::System.Data.DataColumn("WTaxableTotal", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWTaxableTotal);
                this.columnWTaxTotal = new global::System.Data.DataColumn("WTaxTotal", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWTaxTotal);
                this.columnWNetAmt = new global::System.Data.DataColumn("WNetAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWNetAmt);
                // Columns from PrintMode on are added exactly like the W-prefixed ones. The prefix
                // carries no behaviour inside the table; only the name string and the order of
                // addition matter.
                this.columnPrintMode = new global::System.Data.DataColumn("PrintMode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPrintMode);
                this.columnRestrictRePrint = new global::System.Data.DataColumn("RestrictRePrint", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRestrictRePrint);
                this.columnBillDiscount = new global::System.Data.DataColumn("BillDiscount", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnBillDiscount);
                this.columnItemDiscountPer = new global::System.Data.DataColumn("ItemDiscountPer", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnItemDiscountPer);
                this.columnItemDiscountAmt = new global::System.Data.DataColumn("ItemDiscountAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnItemDiscountAmt);
                this.columnZeroValueVoucherProcess = new global::System.Data.DataColumn("ZeroValueVoucherProcess", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnZeroValueVoucherProcess);
                this.columnChaingeVCDateAndTime = new global::System.Data.DataColumn("ChaingeVCDateAndTime", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnChaingeVCDateAndTime);
                this.columnCosting = new global::System.Data.DataColumn("Costing", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCosting);
                this.columnSMSAction = new global::System.Data.DataColumn("SMSAction", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSMSAction);
                this.columnSMSText = new global::System.Data.DataColumn("SMSText", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSMSText);
                this.columnPartySelection = new global::System.Data.DataColumn("PartySelection", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPartySelection);
                this.columnDefaultItemSearchMode = new global::System.Data.DataColumn("DefaultItemSearchMode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDefaultItemSearchMode);
                this.columnEditRate = new global::System.Data.DataColumn("EditRate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnEditRate);
                this.columnZeroValueItemEntry = new global::System.Data.DataColumn("ZeroValueItemEntry", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnZeroValueItemEntry);
                this.columnNegativeStockProcess = new global::System.Data.DataColumn("NegativeStockProcess", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNegativeStockProcess);
                this.columnDefaultPrintTemplate = new global::System.Data.DataColumn("DefaultPrintTemplate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDefaultPrintTemplate);
                this.columnVoucherHead = new global::System.Data.DataColumn("VoucherHead", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnVoucherHead);
                this.columnVCToHead = new global::System.Data.DataColumn("VCToHead", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnVCToHead);
                this.columnVCNoHead = new global::System.Data.DataColumn("VCNoHead", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnVCNoHead);
                this.columnPrefix = new global::System.Data.DataColumn("Prefix", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPrefix);
                this.columnSuffix = new global::System.Data.DataColumn("Suffix", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSuffix);
                this.columnLastINVNo = new global::System.Data.DataColumn("LastINVNo", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLastINVNo);
                this.columnTandC = new global::System.Data.DataColumn("TandC", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTandC);
                this.columnDefPriceList = new global::System.Data.DataColumn("DefPriceList", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDefPriceList);
                this.columnDefEmployee = new global::System.Data.DataColumn("DefEmployee", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDefEmployee);
                this.columnDefMOP = new global::System.Data.DataColumn("DefMOP", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDefMOP);
                this.columnWSearchItemName = new global::System.Data.DataColumn("WSearchItemName", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWSearchItemName);
                this.columnWSearchDefLang = new global::System.Data.DataColumn("WSearchDefLang", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWSearchDefLang);
                this.columnWSearchItemCode = new global::System.Data.DataColumn("WSearchItemCode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWSearchItemCode);
                this.columnWSearchBarcode = new global::System.Data.DataColumn("WSearchBarcode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWSearchBarcode);
                this.columnWSearchCost = new global::System.Data.DataColumn("WSearchCost", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWSearchCost);
                this.columnWSearchRetail = new global::System.Data.DataColumn("WSearchRetail", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWSearchRetail);
                this.columnWSearchWholeSale = new global::System.Data.DataColumn("WSearchWholeSale", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWSearchWholeSale);
                this.columnWSearchMRP = new global::System.Data.DataColumn("WSearchMRP", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWSearchMRP);
                this.columnLastVcNoB = new global::System.Data.DataColumn("LastVcNoB", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLastVcNoB);
                this.columnTaxCalcMode = new global::System.Data.DataColumn("TaxCalcMode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTaxCalcMode);
                this.columnWItemDescription = new global::System.Data.DataColumn("WItemDescription", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWItemDescription);
                this.columnWImportingReference = new global::System.Data.DataColumn("WImportingReference", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWImportingReference);
                this.columnWPartyItemReference = new global::System.Data.DataColumn("WPartyItemReference", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWPartyItemReference);
                this.columnWWarranty = new global::System.Data.DataColumn("WWarranty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWWarranty);
                this.columnWCountryOfOrigin = new global::System.Data.DataColumn("WCountryOfOrigin", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWCountryOfOrigin);
                this.columnWCustomize1 = new global::System.Data.DataColumn("WCustomize1", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWCustomize1);
                this.columnWCustomize2 = new global::System.Data.DataColumn("WCustomize2", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWCustomize2);
                this.columnWCustomize3 = new global::System.Data.DataColumn("WCustomize3", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWCustomize3);
                this.columnDefaultStkLocation = new global::System.Data.DataColumn("DefaultStkLocation", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDefaultStkLocation);
                this.columnMinMaxPriceVouchers = new global::System.Data.DataColumn("MinMaxPriceVouchers", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMinMaxPriceVouchers);
                this.columnSMSSendingMode = new global::System.Data.DataColumn("SMSSendingMode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSMSSendingMode);
                this.columnDefTAXCatShortNo = new global::System.Data.DataColumn("DefTAXCatShortNo", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDefTAXCatShortNo);
                this.columnSMSTemplateID = new global::System.Data.DataColumn("SMSTemplateID", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSMSTemplateID);
                // The six WUpd columns come in Per/Amt pairs for three price kinds. As with the
                // tax pairs, each value is stored on its own and none is derived from another
                // inside the table.
                this.columnWUpdRetailPricePer = new global::System.Data.DataColumn("WUpdRetailPricePer", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWUpdRetailPricePer);
                this.columnWUpdRetailPriceAmt = new global::System.Data.DataColumn("WUpdRetailPriceAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWUpdRetailPriceAmt);
                this.columnWUpdWholesalePricePer = new global::System.Data.DataColumn("WUpdWholesalePricePer", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWUpdWholesalePricePer);
                this.columnWUpdWholesalePriceAmt = new global::System.Data.DataColumn("WUpdWholesalePriceAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWUpdWholesalePriceAmt);
                this.columnWUpdMRPPer = new global::System.Data.DataColumn("WUpdMRPPer", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWUpdMRPPer);
                this.columnWUpdMRPAmt = new global::System.Data.DataColumn("WUpdMRPAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWUpdMRPAmt);
                // VoucherQRcode is the one binary column, typed byte[]. It gets no MaxLength below
                // because MaxLength applies to string columns only, so the table places no size
                // limit on the array it holds.
                this.columnVoucherQRcode = new global::System.Data.DataColumn("VoucherQRcode", typeof(byte[]), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnVoucherQRcode);
                this.columnDefaultSearchFocus = new global::System.Data.DataColumn("DefaultSearchFocus", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDefaultSearchFocus);
                this.columnPrintPageSize = new global::System.Data.DataColumn("PrintPageSize", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPrintPageSize);
                this.columnPageSizeTemplate = new global::System.Data.DataColumn("PageSizeTemplate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPageSizeTemplate);
                // PrintWidth and PrintHeight are text too. A dimension such as 80 is held as "80",
                // and any unit handling or numeric parse is left to whatever reads the value.
                this.columnPrintWidth = new global::System.Data.DataColumn("PrintWidth", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPrintWidth);
                this.columnPrintHeight = new global::System.Data.DataColumn("PrintHeight", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPrintHeight);
                this.columnAutoSalesPriceUpdate = new global::System.Data.DataColumn("AutoSalesPriceUpdate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnAutoSalesPriceUpdate);
                this.columnPriceListSelection = new global::System.Data.DataColumn("PriceListSelection", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPriceListSelection);
                this.columnWCostRate = new global::System.Data.DataColumn("WCostRate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWCostRate);
                this.columnWFreeQty = new global::System.Data.DataColumn("WFreeQty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWFreeQty);
                this.columnWFreeAmt = new global::System.Data.DataColumn("WFreeAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWFreeAmt);
                this.columnHoldTransaction = new global::System.Data.DataColumn("HoldTransaction", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnHoldTransaction);
                this.columnWCostPlusTax = new global::System.Data.DataColumn("WCostPlusTax", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWCostPlusTax);
                this.columnItemwisePrintSelection = new global::System.Data.DataColumn("ItemwisePrintSelection", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnItemwisePrintSelection);
                this.columnWEmployee = new global::System.Data.DataColumn("WEmployee", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWEmployee);
                this.columnWLineDescription = new global::System.Data.DataColumn("WLineDescription", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWLineDescription);
                this.columnSummarizeItemsOnBarcodeScan = new global::System.Data.DataColumn("SummarizeItemsOnBarcodeScan", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSummarizeItemsOnBarcodeScan);
                this.columnWStockLocation = new global::System.Data.DataColumn("WStockLocation", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWStockLocation);
                this.columnWPicture = new global::System.Data.DataColumn("WPicture", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWPicture);
                this.columnWLandingCost = new global::System.Data.DataColumn("WLandingCost", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWLandingCost);
                this.columnWAverageCost = new global::System.Data.DataColumn("WAverageCost", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWAverageCost);
                this.columnWLastCost = new global::System.Data.DataColumn("WLastCost", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWLastCost);
                // CompulsoryEmployeeSelect is the last column added and so has the highest
                // ordinal. A new column appended after it leaves every existing ordinal unchanged.
                // One inserted earlier in this sequence shifts every later column up by one, which
                // breaks any index-based access. A new column also needs its own MaxLength line
                // below if it is text.
                this.columnCompulsoryEmployeeSelect = new global::System.Data.DataColumn("CompulsoryEmployeeSelect", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCompulsoryEmployeeSelect);
                // Passing true as the last argument marks this unique constraint as the primary
                // key, so the table's PrimaryKey becomes VcSetID and Rows.Find(id) can locate a
                // row by it. While constraints are enforced, adding a second row whose VcSetID
                // equals an existing one throws a ConstraintException instead of storing a
                // duplicate.
                this.Constraints.Add(new global::System.Data.UniqueConstraint("Constraint1", new global::System.Data.DataColumn[] {
                                this.columnVcSetID}, true));
                // Seed -1 with step -1 gives rows created in memory the keys -1, -2, -3 and so on,
                // counting down. Because a negative step only moves the counter further down,
                // loading rows with positive keys does not move it upward. New rows therefore stay
                // apart from loaded ones under the unique key above.
                this.columnVcSetID.AutoIncrement = true;
                this.columnVcSetID.AutoIncrementSeed = -1;
                this.columnVcSetID.AutoIncrementStep = -1;
                // AllowDBNull false means a row whose VcSetID is DBNull cannot be added. The
                // auto-increment supplies a value for new rows, so this only triggers if code
                // clears that value while the row is still detached.
                this.columnVcSetID.AllowDBNull = false;
                // ReadOnly blocks ordinary assignment to VcSetID once the row belongs to the
                // table, so after a row is added its key is fixed. Writing to that column then
                // throws ReadOnlyException.
                this.columnVcSetID.ReadOnly = true;
                // Unique restates at column level the rule that Constraint1 already enforces on
                // the same column. Code that inspects the column sees Unique as true.
                this.columnVcSetID.Unique = true;
                // A MaxLength of 50 means that assigning a 51-character string to VoucherType, or
                // to any other column capped at 50 below, throws an ArgumentException at the
                // moment of assignment, before any save is attempted. DBNull is not affected by
                // the cap.
                this.columnVoucherType.MaxLength = 50;
                this.columnVoucherName.MaxLength = 50;
                this.columnVoucherBranch.MaxLength = 50;
                this.columnWSno.MaxLength = 50;
                this.columnWItem.MaxLength = 50;
                this.columnWDefLang.MaxLength = 50;
                this.columnWItemCode.MaxLength = 50;
                this.columnWBarCode.MaxLength = 50;
                this.columnWMode.MaxLength = 50;
                this.columnWUnit.MaxLength = 50;
                this.columnWCategory.MaxLength = 50;
                this.columnWManufacurer.MaxLength = 50;
                this.columnWRack.MaxLength = 50;
                this.columnWBatchCode.MaxLength = 50;
                this.columnWExpDate.MaxLength = 50;
                this.columnWTaxClass.MaxLength = 50;
                this.columnWTaxPer.MaxLength = 50;
                this.columnWQty.MaxLength = 50;
                this.columnWRate.MaxLength = 50;
                this.columnWDiscPerPerQty.MaxLength = 50;
                this.columnWDiscAmtPerQty.MaxLength = 50;
                this.columnWTaxablePerQty.MaxLength = 50;
                this.columnWTaxPerQty.MaxLength = 50;
                this.columnWWithTaxPerQty.MaxLength = 50;
                this.columnWSGSTPer.MaxLength = 50;
                this.columnWSGSTAmt.MaxLength = 50;
                this.columnWCGSTPer.MaxLength = 50;
                this.columnWCGSTAmt.MaxLength = 50;
                this.columnWIGSTPer.MaxLength = 50;
                this.columnWIGSTAmt.MaxLength = 50;
                this.columnWCESSPer.MaxLength = 50;
                this.columnWCESSAmt.MaxLength = 50;
                this.columnWGrandTotal.MaxLength = 50;
                this.columnWDiscTotal.MaxLength = 50;
                this.columnWTaxableTotal.MaxLength = 50;
                this.columnWTaxTotal.MaxLength = 50;
                this.columnWNetAmt.MaxLength = 50;
                this.columnPrintMode.MaxLength = 50;
                this.columnRestrictRePrint.MaxLength = 50;
                this.columnBillDiscount.MaxLength = 50;
                this.columnItemDiscountPer.MaxLength = 50;
                this.columnItemDiscountAmt.MaxLength = 50;
                this.columnZeroValueVoucherProcess.MaxLength = 50;
                this.columnChaingeVCDateAndTime.MaxLength = 50;
                this.columnCosting.MaxLength = 50;
                this.columnSMSAction.MaxLength = 50;
                // 2147483647 is int.MaxValue, which leaves SMSText effectively uncapped. TandC and
                // WImportingReference get the same value further down, so these three are the
                // long-text columns among otherwise short ones.
                this.columnSMSText.MaxLength = 2147483647;
                this.columnPartySelection.MaxLength = 50;
                this.columnDefaultItemSearchMode.MaxLength = 50;
                this.columnEditRate.MaxLength = 50;
                this.columnZeroValueItemEntry.MaxLength = 50;
                this.columnNegativeStockProcess.MaxLength = 50;
                this.columnDefaultPrintTemplate.MaxLength = 50;
                this.columnVoucherHead.MaxLength = 50;
                this.columnVCToHead.MaxLength = 50;
                this.columnVCNoHead.MaxLength = 50;
                this.columnPrefix.MaxLength = 50;
                this.columnSuffix.MaxLength = 50;
                this.columnLastINVNo.MaxLength = 50;
                this.columnTandC.MaxLength = 2147483647;
                this.columnDefPriceList.MaxLength = 50;
                this.columnDefEmployee.MaxLength = 50;
                this.columnDefMOP.MaxLength = 50;
                this.columnWSearchItemName.MaxLength = 50;
                this.columnWSearchDefLang.MaxLength = 50;
                this.columnWSearchItemCode.MaxLength = 50;
                this.columnWSearchBarcode.MaxLength = 50;
                this.columnWSearchCost.MaxLength = 50;
                this.columnWSearchRetail.MaxLength = 50;
                this.columnWSearchWholeSale.MaxLength = 50;
                this.columnWSearchMRP.MaxLength = 50;
                this.columnLastVcNoB.MaxLength = 50;
                this.columnTaxCalcMode.MaxLength = 50;
                this.columnWItemDescription.MaxLength = 50;
                this.columnWImportingReference.MaxLength = 2147483647;
                this.columnWPartyItemReference.MaxLength = 50;
                this.columnWWarranty.MaxLength = 50;
                this.columnWCountryOfOrigin.MaxLength = 50;
                this.columnWCustomize1.MaxLength = 50;
                this.columnWCustomize2.MaxLength = 50;
                this.columnWCustomize3.MaxLength = 50;
                this.columnDefaultStkLocation.MaxLength = 50;
                this.columnMinMaxPriceVouchers.MaxLength = 50;
                // From SMSSendingMode through DefaultSearchFocus the cap rises to 100. It then
                // drops back to 50, except for PageSizeTemplate, which is also 100. Check each
                // column's own line before assuming that neighbouring columns share a limit.
                this.columnSMSSendingMode.MaxLength = 100;
                this.columnDefTAXCatShortNo.MaxLength = 100;
                this.columnSMSTemplateID.MaxLength = 100;
                this.columnWUpdRetailPricePer.MaxLength = 100;
                this.columnWUpdRetailPriceAmt.MaxLength = 100;
                this.columnWUpdWholesalePricePer.MaxLength = 100;
                this.columnWUpdWholesalePriceAmt.MaxLength = 100;
                this.columnWUpdMRPPer.MaxLength = 100;
                this.columnWUpdMRPAmt.MaxLength = 100;
                this.columnDefaultSearchFocus.MaxLength = 100;
                this.columnPrintPageSize.MaxLength = 50;
                this.columnPageSizeTemplate.MaxLength = 100;
                this.columnPrintWidth.MaxLength = 50;
                this.columnPrintHeight.MaxLength = 50;
                this.columnAutoSalesPriceUpdate.MaxLength = 50;
                this.columnPriceListSelection.MaxLength = 50;
                this.columnWCostRate.MaxLength = 50;
                this.columnWFreeQty.MaxLength = 50;
                this.columnWFreeAmt.MaxLength = 50;
                this.columnHoldTransaction.MaxLength = 50;
                this.columnWCostPlusTax.MaxLength = 50;
                this.columnItemwisePrintSelection.MaxLength = 50;
                this.columnWEmployee.MaxLength = 50;
                this.columnWLineDescription.MaxLength = 50;
                this.columnSummarizeItemsOnBarcodeScan.MaxLength = 50;
                this.columnWStockLocation.MaxLength = 50;
                this.columnWPicture.MaxLength = 50;
                this.columnWLandingCost.MaxLength = 50;
                this.columnWAverageCost.MaxLength = 50;
                this.columnWLastCost.MaxLength = 50;
                // AllowDBNull is set only on VcSetID, so every other column accepts DBNull.
                // MaxLength is left unset only for VcSetID and VoucherQRcode, the two non-text
                // columns.
                this.columnCompulsoryEmployeeSelect.MaxLength = 50;
            }
            
            /// <summary>
            /// Returns a new row that has this table's columns but is detached: it is not in Rows
            /// until it is added to the table. The key, null and uniqueness checks run at that
            /// point, while MaxLength is checked on each assignment. The cast cannot fail because
            /// NewRow builds the instance through NewRowFromBuilder below.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public VoucherSettingTBLRow NewVoucherSettingTBLRow() {
                return ((VoucherSettingTBLRow)(this.NewRow()));
            }
            
            /// <summary>
            /// DataTable calls this for each row it creates, including rows made by NewRow and rows
            /// created while loading data, so the table only ever holds VoucherSettingTBLRow
            /// instances. Returning any other type would make the casts in NewVoucherSettingTBLRow
            /// and in both change hooks throw InvalidCastException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new VoucherSettingTBLRow(builder);
            }
            
            /// <summary>
            /// Reports the concrete row type to the DataTable base class, which uses it wherever it
            /// needs that type, for example when allocating arrays of rows. It has to agree with
            /// the type that NewRowFromBuilder returns.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            protected override global::System.Type GetRowType() {
                return typeof(VoucherSettingTBLRow);
            }
            
            /// <summary>
            /// Runs after a row change has taken effect. Calling the base first raises the untyped
            /// RowChanged event, so plain DataTable subscribers are notified before
            /// VoucherSettingTBLRowChanged subscribers. The null check skips the typed event when
            /// no handler is attached, since invoking a null delegate would throw.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            protected override void OnRowChanged(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanged(e);
                if ((this.VoucherSettingTBLRowChanged != null)) {
                    // e.Action is passed through unchanged, so typed handlers can switch on the
                    // same DataRowAction values, such as Add, Change, Delete and Commit, that the
                    // untyped event carries.
                    this.VoucherSettingTBLRowChanged(this, new VoucherSettingTBLRowChangeEvent(((VoucherSettingTBLRow)(e.Row)), e.Action));
                }
            }
            
            /// <summary>
            /// Runs before a proposed change is applied, so VoucherSettingTBLRowChanging handlers
            /// see the row ahead of the change. An exception they throw propagates to the code that
            /// is making the change. The order matches OnRowChanged: the base RowChanging event
            /// first, then the typed event with the row cast to VoucherSettingTBLRow and the
            /// original action.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            protected override void OnRowChanging(global::System.Data.DataRowChangeEventArgs e) {
                // The base call raises RowChanging first, so if a handler of that untyped event
                // throws, control never reaches the typed event below.
                base.OnRowChanging(e);
                if ((this.VoucherSettingTBLRowChanging != null)) {
                    this.VoucherSettingTBLRowChanging(this, new VoucherSettingTBLRowChangeEvent(((VoucherSettingTBLRow)(e.Row)), e.Action));
                }
            }
        }
    }
}
