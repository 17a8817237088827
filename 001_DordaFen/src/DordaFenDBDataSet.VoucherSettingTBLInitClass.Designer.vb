Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VoucherSettingTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of VoucherSettingTBLRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnVcSetID = New Global.System.Data.DataColumn("VcSetID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVcSetID)
            Me.columnVoucherType = New Global.System.Data.DataColumn("VoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherType)
            Me.columnVoucherName = New Global.System.Data.DataColumn("VoucherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherName)
            Me.columnVoucherBranch = New Global.System.Data.DataColumn("VoucherBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherBranch)
            Me.columnWSno = New Global.System.Data.DataColumn("WSno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSno)
            Me.columnWItem = New Global.System.Data.DataColumn("WItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWItem)
            Me.columnWDefLang = New Global.System.Data.DataColumn("WDefLang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWDefLang)
            Me.columnWItemCode = New Global.System.Data.DataColumn("WItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWItemCode)
            Me.columnWBarCode = New Global.System.Data.DataColumn("WBarCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBarCode)
            Me.columnWMode = New Global.System.Data.DataColumn("WMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWMode)
            Me.columnWUnit = New Global.System.Data.DataColumn("WUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWUnit)
            Me.columnWCategory = New Global.System.Data.DataColumn("WCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCategory)
            Me.columnWManufacurer = New Global.System.Data.DataColumn("WManufacurer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWManufacurer)
            Me.columnWRack = New Global.System.Data.DataColumn("WRack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWRack)
            Me.columnWBatchCode = New Global.System.Data.DataColumn("WBatchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBatchCode)
            Me.columnWExpDate = New Global.System.Data.DataColumn("WExpDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWExpDate)
            Me.columnWTaxClass = New Global.System.Data.DataColumn("WTaxClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTaxClass)
            Me.columnWTaxPer = New Global.System.Data.DataColumn("WTaxPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTaxPer)
            Me.columnWQty = New Global.System.Data.DataColumn("WQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWQty)
            Me.columnWRate = New Global.System.Data.DataColumn("WRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWRate)
            Me.columnWDiscPerPerQty = New Global.System.Data.DataColumn("WDiscPerPerQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWDiscPerPerQty)
            Me.columnWDiscAmtPerQty = New Global.System.Data.DataColumn("WDiscAmtPerQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWDiscAmtPerQty)
            Me.columnWTaxablePerQty = New Global.System.Data.DataColumn("WTaxablePerQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTaxablePerQty)
            Me.columnWTaxPerQty = New Global.System.Data.DataColumn("WTaxPerQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTaxPerQty)
            Me.columnWWithTaxPerQty = New Global.System.Data.DataColumn("WWithTaxPerQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWWithTaxPerQty)
            Me.columnWSGSTPer = New Global.System.Data.DataColumn("WSGSTPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSGSTPer)
            Me.columnWSGSTAmt = New Global.System.Data.DataColumn("WSGSTAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSGSTAmt)
            Me.columnWCGSTPer = New Global.System.Data.DataColumn("WCGSTPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCGSTPer)
            Me.columnWCGSTAmt = New Global.System.Data.DataColumn("WCGSTAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCGSTAmt)
            Me.columnWIGSTPer = New Global.System.Data.DataColumn("WIGSTPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWIGSTPer)
            Me.columnWIGSTAmt = New Global.System.Data.DataColumn("WIGSTAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWIGSTAmt)
            Me.columnWCESSPer = New Global.System.Data.DataColumn("WCESSPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCESSPer)
            Me.columnWCESSAmt = New Global.System.Data.DataColumn("WCESSAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCESSAmt)
            Me.columnWGrandTotal = New Global.System.Data.DataColumn("WGrandTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWGrandTotal)
            Me.columnWDiscTotal = New Global.System.Data.DataColumn("WDiscTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWDiscTotal)
            Me.columnWTaxableTotal = New Global.System.Data.DataColumn("WTaxableTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTaxableTotal)
            Me.columnWTaxTotal = New Global.System.Data.DataColumn("WTaxTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTaxTotal)
            Me.columnWNetAmt = New Global.System.Data.DataColumn("WNetAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWNetAmt)
            Me.columnPrintMode = New Global.System.Data.DataColumn("PrintMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintMode)
            Me.columnRestrictRePrint = New Global.System.Data.DataColumn("RestrictRePrint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRestrictRePrint)
            Me.columnBillDiscount = New Global.System.Data.DataColumn("BillDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillDiscount)
            Me.columnItemDiscountPer = New Global.System.Data.DataColumn("ItemDiscountPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountPer)
            Me.columnItemDiscountAmt = New Global.System.Data.DataColumn("ItemDiscountAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountAmt)
            Me.columnZeroValueVoucherProcess = New Global.System.Data.DataColumn("ZeroValueVoucherProcess", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeroValueVoucherProcess)
            Me.columnChaingeVCDateAndTime = New Global.System.Data.DataColumn("ChaingeVCDateAndTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaingeVCDateAndTime)
            Me.columnCosting = New Global.System.Data.DataColumn("Costing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosting)
            Me.columnSMSAction = New Global.System.Data.DataColumn("SMSAction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSAction)
            Me.columnSMSText = New Global.System.Data.DataColumn("SMSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSText)
            Me.columnPartySelection = New Global.System.Data.DataColumn("PartySelection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartySelection)
            Me.columnDefaultItemSearchMode = New Global.System.Data.DataColumn("DefaultItemSearchMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultItemSearchMode)
            Me.columnEditRate = New Global.System.Data.DataColumn("EditRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditRate)
            Me.columnZeroValueItemEntry = New Global.System.Data.DataColumn("ZeroValueItemEntry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeroValueItemEntry)
            Me.columnNegativeStockProcess = New Global.System.Data.DataColumn("NegativeStockProcess", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNegativeStockProcess)
            Me.columnDefaultPrintTemplate = New Global.System.Data.DataColumn("DefaultPrintTemplate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultPrintTemplate)
            Me.columnVoucherHead = New Global.System.Data.DataColumn("VoucherHead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherHead)
            Me.columnVCToHead = New Global.System.Data.DataColumn("VCToHead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCToHead)
            Me.columnVCNoHead = New Global.System.Data.DataColumn("VCNoHead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCNoHead)
            Me.columnPrefix = New Global.System.Data.DataColumn("Prefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefix)
            Me.columnSuffix = New Global.System.Data.DataColumn("Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuffix)
            Me.columnLastINVNo = New Global.System.Data.DataColumn("LastINVNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastINVNo)
            Me.columnTandC = New Global.System.Data.DataColumn("TandC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTandC)
            Me.columnDefPriceList = New Global.System.Data.DataColumn("DefPriceList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefPriceList)
            Me.columnDefEmployee = New Global.System.Data.DataColumn("DefEmployee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefEmployee)
            Me.columnDefMOP = New Global.System.Data.DataColumn("DefMOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefMOP)
            Me.columnWSearchItemName = New Global.System.Data.DataColumn("WSearchItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSearchItemName)
            Me.columnWSearchDefLang = New Global.System.Data.DataColumn("WSearchDefLang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSearchDefLang)
            Me.columnWSearchItemCode = New Global.System.Data.DataColumn("WSearchItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSearchItemCode)
            Me.columnWSearchBarcode = New Global.System.Data.DataColumn("WSearchBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSearchBarcode)
            Me.columnWSearchCost = New Global.System.Data.DataColumn("WSearchCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSearchCost)
            Me.columnWSearchRetail = New Global.System.Data.DataColumn("WSearchRetail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSearchRetail)
            Me.columnWSearchWholeSale = New Global.System.Data.DataColumn("WSearchWholeSale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSearchWholeSale)
            Me.columnWSearchMRP = New Global.System.Data.DataColumn("WSearchMRP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSearchMRP)
            Me.columnLastVcNoB = New Global.System.Data.DataColumn("LastVcNoB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastVcNoB)
            Me.columnTaxCalcMode = New Global.System.Data.DataColumn("TaxCalcMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCalcMode)
            Me.columnWItemDescription = New Global.System.Data.DataColumn("WItemDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWItemDescription)
            Me.columnWImportingReference = New Global.System.Data.DataColumn("WImportingReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWImportingReference)
            Me.columnWPartyItemReference = New Global.System.Data.DataColumn("WPartyItemReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWPartyItemReference)
            Me.columnWWarranty = New Global.System.Data.DataColumn("WWarranty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWWarranty)
            Me.columnWCountryOfOrigin = New Global.System.Data.DataColumn("WCountryOfOrigin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCountryOfOrigin)
            Me.columnWCustomize1 = New Global.System.Data.DataColumn("WCustomize1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCustomize1)
            Me.columnWCustomize2 = New Global.System.Data.DataColumn("WCustomize2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCustomize2)
            Me.columnWCustomize3 = New Global.System.Data.DataColumn("WCustomize3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCustomize3)
            Me.columnDefaultStkLocation = New Global.System.Data.DataColumn("DefaultStkLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultStkLocation)
            Me.columnMinMaxPriceVouchers = New Global.System.Data.DataColumn("MinMaxPriceVouchers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinMaxPriceVouchers)
            Me.columnSMSSendingMode = New Global.System.Data.DataColumn("SMSSendingMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSendingMode)
            Me.columnDefTAXCatShortNo = New Global.System.Data.DataColumn("DefTAXCatShortNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefTAXCatShortNo)
            Me.columnSMSTemplateID = New Global.System.Data.DataColumn("SMSTemplateID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSTemplateID)
            Me.columnWUpdRetailPricePer = New Global.System.Data.DataColumn("WUpdRetailPricePer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWUpdRetailPricePer)
            Me.columnWUpdRetailPriceAmt = New Global.System.Data.DataColumn("WUpdRetailPriceAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWUpdRetailPriceAmt)
            Me.columnWUpdWholesalePricePer = New Global.System.Data.DataColumn("WUpdWholesalePricePer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWUpdWholesalePricePer)
            Me.columnWUpdWholesalePriceAmt = New Global.System.Data.DataColumn("WUpdWholesalePriceAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWUpdWholesalePriceAmt)
            Me.columnWUpdMRPPer = New Global.System.Data.DataColumn("WUpdMRPPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWUpdMRPPer)
            Me.columnWUpdMRPAmt = New Global.System.Data.DataColumn("WUpdMRPAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWUpdMRPAmt)
            Me.columnVoucherQRcode = New Global.System.Data.DataColumn("VoucherQRcode", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherQRcode)
            Me.columnDefaultSearchFocus = New Global.System.Data.DataColumn("DefaultSearchFocus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultSearchFocus)
            Me.columnPrintPageSize = New Global.System.Data.DataColumn("PrintPageSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintPageSize)
            Me.columnPageSizeTemplate = New Global.System.Data.DataColumn("PageSizeTemplate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageSizeTemplate)
            Me.columnPrintWidth = New Global.System.Data.DataColumn("PrintWidth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintWidth)
            Me.columnPrintHeight = New Global.System.Data.DataColumn("PrintHeight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintHeight)
            Me.columnAutoSalesPriceUpdate = New Global.System.Data.DataColumn("AutoSalesPriceUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoSalesPriceUpdate)
            Me.columnPriceListSelection = New Global.System.Data.DataColumn("PriceListSelection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceListSelection)
            Me.columnWCostRate = New Global.System.Data.DataColumn("WCostRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCostRate)
            Me.columnWFreeQty = New Global.System.Data.DataColumn("WFreeQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWFreeQty)
            Me.columnWFreeAmt = New Global.System.Data.DataColumn("WFreeAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWFreeAmt)
            Me.columnHoldTransaction = New Global.System.Data.DataColumn("HoldTransaction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoldTransaction)
            Me.columnWCostPlusTax = New Global.System.Data.DataColumn("WCostPlusTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCostPlusTax)
            Me.columnItemwisePrintSelection = New Global.System.Data.DataColumn("ItemwisePrintSelection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemwisePrintSelection)
            Me.columnWEmployee = New Global.System.Data.DataColumn("WEmployee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEmployee)
            Me.columnWLineDescription = New Global.System.Data.DataColumn("WLineDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWLineDescription)
            Me.columnSummarizeItemsOnBarcodeScan = New Global.System.Data.DataColumn("SummarizeItemsOnBarcodeScan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummarizeItemsOnBarcodeScan)
            Me.columnWStockLocation = New Global.System.Data.DataColumn("WStockLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWStockLocation)
            Me.columnWPicture = New Global.System.Data.DataColumn("WPicture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWPicture)
            Me.columnWLandingCost = New Global.System.Data.DataColumn("WLandingCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWLandingCost)
            Me.columnWAverageCost = New Global.System.Data.DataColumn("WAverageCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWAverageCost)
            Me.columnWLastCost = New Global.System.Data.DataColumn("WLastCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWLastCost)
            Me.columnCompulsoryEmployeeSelect = New Global.System.Data.DataColumn("CompulsoryEmployeeSelect", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompulsoryEmployeeSelect)
            Me.columnWSearchLastPCost = New Global.System.Data.DataColumn("WSearchLastPCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSearchLastPCost)
            Me.columnWSearchAvgCost = New Global.System.Data.DataColumn("WSearchAvgCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSearchAvgCost)
            Me.columnWSearchLandedCost = New Global.System.Data.DataColumn("WSearchLandedCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSearchLandedCost)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVcSetID}, true))
            Me.columnVcSetID.AutoIncrement = true
            Me.columnVcSetID.AutoIncrementSeed = -1
            Me.columnVcSetID.AutoIncrementStep = -1
            Me.columnVcSetID.AllowDBNull = false
            Me.columnVcSetID.ReadOnly = true
            Me.columnVcSetID.Unique = true
            Me.columnVoucherType.MaxLength = 50
            Me.columnVoucherName.MaxLength = 50
            Me.columnVoucherBranch.MaxLength = 50
            Me.columnWSno.MaxLength = 50
            Me.columnWItem.MaxLength = 50
            Me.columnWDefLang.MaxLength = 50
            Me.columnWItemCode.MaxLength = 50
            Me.columnWBarCode.MaxLength = 50
            Me.columnWMode.MaxLength = 50
            Me.columnWUnit.MaxLength = 50
            Me.columnWCategory.MaxLength = 50
            Me.columnWManufacurer.MaxLength = 50
            Me.columnWRack.MaxLength = 50
            Me.columnWBatchCode.MaxLength = 50
            Me.columnWExpDate.MaxLength = 50
            Me.columnWTaxClass.MaxLength = 50
            Me.columnWTaxPer.MaxLength = 50
            Me.columnWQty.MaxLength = 50
            Me.columnWRate.MaxLength = 50
            Me.columnWDiscPerPerQty.MaxLength = 50
            Me.columnWDiscAmtPerQty.MaxLength = 50
            Me.columnWTaxablePerQty.MaxLength = 50
            Me.columnWTaxPerQty.MaxLength = 50
            Me.columnWWithTaxPerQty.MaxLength = 50
            Me.columnWSGSTPer.MaxLength = 50
            Me.columnWSGSTAmt.MaxLength = 50
            Me.columnWCGSTPer.MaxLength = 50
            Me.columnWCGSTAmt.MaxLength = 50
            Me.columnWIGSTPer.MaxLength = 50
            Me.columnWIGSTAmt.MaxLength = 50
            Me.columnWCESSPer.MaxLength = 50
            Me.columnWCESSAmt.MaxLength = 50
            Me.columnWGrandTotal.MaxLength = 50
            Me.columnWDiscTotal.MaxLength = 50
            Me.columnWTaxableTotal.MaxLength = 50
            Me.columnWTaxTotal.MaxLength = 50
            Me.columnWNetAmt.MaxLength = 50
            Me.columnPrintMode.MaxLength = 50
            Me.columnRestrictRePrint.MaxLength = 50
            Me.columnBillDiscount.MaxLength = 50
            Me.columnItemDiscountPer.MaxLength = 50
            Me.columnItemDiscountAmt.MaxLength = 50
            Me.columnZeroValueVoucherProcess.MaxLength = 50
            Me.columnChaingeVCDateAndTime.MaxLength = 50
            Me.columnCosting.MaxLength = 50
            Me.columnSMSAction.MaxLength = 50
            Me.columnSMSText.MaxLength = 2147483647
            Me.columnPartySelection.MaxLength = 50
            Me.columnDefaultItemSearchMode.MaxLength = 50
            Me.columnEditRate.MaxLength = 50
            Me.columnZeroValueItemEntry.MaxLength = 50
            Me.columnNegativeStockProcess.MaxLength = 50
            Me.columnDefaultPrintTemplate.MaxLength = 50
            Me.columnVoucherHead.MaxLength = 50
            Me.columnVCToHead.MaxLength = 50
            Me.columnVCNoHead.MaxLength = 50
            Me.columnPrefix.MaxLength = 50
            Me.columnSuffix.MaxLength = 50
            Me.columnLastINVNo.MaxLength = 50
            Me.columnTandC.MaxLength = 2147483647
            Me.columnDefPriceList.MaxLength = 50
            Me.columnDefEmployee.MaxLength = 50
            Me.columnDefMOP.MaxLength = 50
            Me.columnWSearchItemName.MaxLength = 50
            Me.columnWSearchDefLang.MaxLength = 50
            Me.columnWSearchItemCode.MaxLength = 50
            Me.columnWSearchBarcode.MaxLength = 50
            Me.columnWSearchCost.MaxLength = 50
            Me.columnWSearchRetail.MaxLength = 50
            Me.columnWSearchWholeSale.MaxLength = 50
            Me.columnWSearchMRP.MaxLength = 50
            Me.columnLastVcNoB.MaxLength = 50
            Me.columnTaxCalcMode.MaxLength = 50
            Me.columnWItemDescription.MaxLength = 50
            Me.columnWImportingReference.MaxLength = 2147483647
            Me.columnWPartyItemReference.MaxLength = 50
            Me.columnWWarranty.MaxLength = 50
            Me.columnWCountryOfOrigin.MaxLength = 50
            Me.columnWCustomize1.MaxLength = 50
            Me.columnWCustomize2.MaxLength = 50
            Me.columnWCustomize3.MaxLength = 50
            Me.columnDefaultStkLocation.MaxLength = 50
            Me.columnMinMaxPriceVouchers.MaxLength = 50
            Me.columnSMSSendingMode.MaxLength = 100
            Me.columnDefTAXCatShortNo.MaxLength = 100
            Me.columnSMSTemplateID.MaxLength = 100
            Me.columnWUpdRetailPricePer.MaxLength = 100
            Me.columnWUpdRetailPriceAmt.MaxLength = 100
            Me.columnWUpdWholesalePricePer.MaxLength = 100
            Me.columnWUpdWholesalePriceAmt.MaxLength = 100
            Me.columnWUpdMRPPer.MaxLength = 100
            Me.columnWUpdMRPAmt.MaxLength = 100
            Me.columnDefaultSearchFocus.MaxLength = 100
            Me.columnPrintPageSize.MaxLength = 50
            Me.columnPageSizeTemplate.MaxLength = 100
            Me.columnPrintWidth.MaxLength = 50
            Me.columnPrintHeight.MaxLength = 50
            Me.columnAutoSalesPriceUpdate.MaxLength = 50
            Me.columnPriceListSelection.MaxLength = 50
            Me.columnWCostRate.MaxLength = 50
            Me.columnWFreeQty.MaxLength = 50
            Me.columnWFreeAmt.MaxLength = 50
            Me.columnHoldTransaction.MaxLength = 50
            Me.columnWCostPlusTax.MaxLength = 50
            Me.columnItemwisePrintSelection.MaxLength = 50
            Me.columnWEmployee.MaxLength = 50
            Me.columnWLineDescription.MaxLength = 50
            Me.columnSummarizeItemsOnBarcodeScan.MaxLength = 50
            Me.columnWStockLocation.MaxLength = 50
            Me.columnWPicture.MaxLength = 50
            Me.columnWLandingCost.MaxLength = 50
            Me.columnWAverageCost.MaxLength = 50
            Me.columnWLastCost.MaxLength = 50
            Me.columnCompulsoryEmployeeSelect.MaxLength = 50
            ' No screen that adds a settings row sets these three search-grid widths, so a new row
            ' takes width 0 (column hidden) instead of failing the NOT NULL check.
            Me.columnWSearchLastPCost.DefaultValue = CType("0", Object)
            Me.columnWSearchAvgCost.DefaultValue = CType("0", Object)
            Me.columnWSearchLandedCost.DefaultValue = CType("0", Object)
            Me.columnWSearchLastPCost.AllowDBNull = false
            Me.columnWSearchLastPCost.MaxLength = 50
            Me.columnWSearchAvgCost.AllowDBNull = false
            Me.columnWSearchAvgCost.MaxLength = 50
            Me.columnWSearchLandedCost.AllowDBNull = false
            Me.columnWSearchLandedCost.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewVoucherSettingTBLRow() As VoucherSettingTBLRow
            Return CType(Me.NewRow,VoucherSettingTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VoucherSettingTBLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VoucherSettingTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VoucherSettingTBLRowChanged(Me, New VoucherSettingTBLRowChangeEvent(CType(e.Row,VoucherSettingTBLRow), e.Action))
        End Sub
        
    End Class
    
End Class
