Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DordaFenDBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DordaFenDBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAccountGroupHead = New AccountGroupHeadDataTable()
        MyBase.Tables.Add(Me.tableAccountGroupHead)
        Me.tableAccountUndersTbl = New AccountUndersTblDataTable()
        MyBase.Tables.Add(Me.tableAccountUndersTbl)
        Me.tableAccTBtbl = New AccTBtblDataTable()
        MyBase.Tables.Add(Me.tableAccTBtbl)
        Me.tableAreaPartyTBL = New AreaPartyTBLDataTable()
        MyBase.Tables.Add(Me.tableAreaPartyTBL)
        Me.tableAttachDocTbl = New AttachDocTblDataTable()
        MyBase.Tables.Add(Me.tableAttachDocTbl)
        Me.tableBatchHead = New BatchHeadDataTable()
        MyBase.Tables.Add(Me.tableBatchHead)
        Me.tableBranchHeadTbl = New BranchHeadTblDataTable()
        MyBase.Tables.Add(Me.tableBranchHeadTbl)
        Me.tableBudgetAssign = New BudgetAssignDataTable()
        MyBase.Tables.Add(Me.tableBudgetAssign)
        Me.tableBudgetMain = New BudgetMainDataTable()
        MyBase.Tables.Add(Me.tableBudgetMain)
        Me.tableBVSettle = New BVSettleDataTable()
        MyBase.Tables.Add(Me.tableBVSettle)
        Me.tableCategoryHead = New CategoryHeadDataTable()
        MyBase.Tables.Add(Me.tableCategoryHead)
        Me.tableCompanyTBL = New CompanyTBLDataTable()
        MyBase.Tables.Add(Me.tableCompanyTBL)
        Me.tableCusTAndC = New CusTAndCDataTable()
        MyBase.Tables.Add(Me.tableCusTAndC)
        Me.tableDBverTBL = New DBverTBLDataTable()
        MyBase.Tables.Add(Me.tableDBverTBL)
        Me.tableERG = New ERGDataTable()
        MyBase.Tables.Add(Me.tableERG)
        Me.tableItemDescription = New ItemDescriptionDataTable()
        MyBase.Tables.Add(Me.tableItemDescription)
        Me.tableItemGroupTbl = New ItemGroupTblDataTable()
        MyBase.Tables.Add(Me.tableItemGroupTbl)
        Me.tableItemHeadTbl = New ItemHeadTblDataTable()
        MyBase.Tables.Add(Me.tableItemHeadTbl)
        Me.tableLedgerHeadTbl = New LedgerHeadTblDataTable()
        MyBase.Tables.Add(Me.tableLedgerHeadTbl)
        Me.tableLedgerMainTBL = New LedgerMainTBLDataTable()
        MyBase.Tables.Add(Me.tableLedgerMainTBL)
        Me.tableLedgerVoucherTBL = New LedgerVoucherTBLDataTable()
        MyBase.Tables.Add(Me.tableLedgerVoucherTBL)
        Me.tableManufacturerTbl = New ManufacturerTblDataTable()
        MyBase.Tables.Add(Me.tableManufacturerTbl)
        Me.tableNotesTBL = New NotesTBLDataTable()
        MyBase.Tables.Add(Me.tableNotesTBL)
        Me.tablePayRoll = New PayRollDataTable()
        MyBase.Tables.Add(Me.tablePayRoll)
        Me.tableProjectHead = New ProjectHeadDataTable()
        MyBase.Tables.Add(Me.tableProjectHead)
        Me.tableRackHeadTbl = New RackHeadTblDataTable()
        MyBase.Tables.Add(Me.tableRackHeadTbl)
        Me.tableReminder = New ReminderDataTable()
        MyBase.Tables.Add(Me.tableReminder)
        Me.tableReportTittle = New ReportTittleDataTable()
        MyBase.Tables.Add(Me.tableReportTittle)
        Me.tableStockLocationHead = New StockLocationHeadDataTable()
        MyBase.Tables.Add(Me.tableStockLocationHead)
        Me.tableTaxHeadTbl = New TaxHeadTblDataTable()
        MyBase.Tables.Add(Me.tableTaxHeadTbl)
        Me.tableTransactionSingleTBL = New TransactionSingleTBLDataTable()
        MyBase.Tables.Add(Me.tableTransactionSingleTBL)
        Me.tableTransactionsTBL = New TransactionsTBLDataTable()
        MyBase.Tables.Add(Me.tableTransactionsTBL)
        Me.tableTransactioRpdWidth = New TransactioRpdWidthDataTable()
        MyBase.Tables.Add(Me.tableTransactioRpdWidth)
        Me.tableUnitConvertionHead = New UnitConvertionHeadDataTable()
        MyBase.Tables.Add(Me.tableUnitConvertionHead)
        Me.tableUnitTbl = New UnitTblDataTable()
        MyBase.Tables.Add(Me.tableUnitTbl)
        Me.tableUserAcc2 = New UserAcc2DataTable()
        MyBase.Tables.Add(Me.tableUserAcc2)
        Me.tableUsrPrmiss = New UsrPrmissDataTable()
        MyBase.Tables.Add(Me.tableUsrPrmiss)
        Me.tableVoucherSettingTBL = New VoucherSettingTBLDataTable()
        MyBase.Tables.Add(Me.tableVoucherSettingTBL)
        Me.tableDataEntryUpd = New DataEntryUpdDataTable()
        MyBase.Tables.Add(Me.tableDataEntryUpd)
        Me.tableSMSSettingsTBL = New SMSSettingsTBLDataTable()
        MyBase.Tables.Add(Me.tableSMSSettingsTBL)
        Me.tableSMSStoreTBL = New SMSStoreTBLDataTable()
        MyBase.Tables.Add(Me.tableSMSStoreTBL)
        Me.tableTaxCategoryHead = New TaxCategoryHeadDataTable()
        MyBase.Tables.Add(Me.tableTaxCategoryHead)
        Me.tableCurrencyHead = New CurrencyHeadDataTable()
        MyBase.Tables.Add(Me.tableCurrencyHead)
        Me.tableActivityMonitor2 = New ActivityMonitor2DataTable()
        MyBase.Tables.Add(Me.tableActivityMonitor2)
        Me.tableProfitMarginTBL = New ProfitMarginTBLDataTable()
        MyBase.Tables.Add(Me.tableProfitMarginTBL)
        Me.tableBarcodeImageTbl = New BarcodeImageTblDataTable()
        MyBase.Tables.Add(Me.tableBarcodeImageTbl)
        Me.tableCountryListTBL = New CountryListTBLDataTable()
        MyBase.Tables.Add(Me.tableCountryListTBL)
        Me.tableStateListTBL = New StateListTBLDataTable()
        MyBase.Tables.Add(Me.tableStateListTBL)
        Me.tableSerialsTBL = New SerialsTBLDataTable()
        MyBase.Tables.Add(Me.tableSerialsTBL)
        Me.tableItemHeadSettings = New ItemHeadSettingsDataTable()
        MyBase.Tables.Add(Me.tableItemHeadSettings)
        Me.tableSerialsLedTBL = New SerialsLedTBLDataTable()
        MyBase.Tables.Add(Me.tableSerialsLedTBL)
        Me.tableProjectItemHead = New ProjectItemHeadDataTable()
        MyBase.Tables.Add(Me.tableProjectItemHead)
        Me.tableTaxSummaryTBL = New TaxSummaryTBLDataTable()
        MyBase.Tables.Add(Me.tableTaxSummaryTBL)
        Me.tableSMSTemplateTBL = New SMSTemplateTBLDataTable()
        MyBase.Tables.Add(Me.tableSMSTemplateTBL)
        Me.tableVoucherNamesTBL = New VoucherNamesTBLDataTable()
        MyBase.Tables.Add(Me.tableVoucherNamesTBL)
        Me.tableSectionsTBL = New SectionsTBLDataTable()
        MyBase.Tables.Add(Me.tableSectionsTBL)
        Me.tableProjectLabelsTBL = New ProjectLabelsTBLDataTable()
        MyBase.Tables.Add(Me.tableProjectLabelsTBL)
        Me.tableCounterClossing = New CounterClossingDataTable()
        MyBase.Tables.Add(Me.tableCounterClossing)
        Me.tableCounterTrSummary = New CounterTrSummaryDataTable()
        MyBase.Tables.Add(Me.tableCounterTrSummary)
        Me.tableCounterUserLogin = New CounterUserLoginDataTable()
        MyBase.Tables.Add(Me.tableCounterUserLogin)
        Me.tableLedgerAllMain = New LedgerAllMainDataTable()
        MyBase.Tables.Add(Me.tableLedgerAllMain)
        Me.tableVCRefHead = New VCRefHeadDataTable()
        MyBase.Tables.Add(Me.tableVCRefHead)
        Me.tableCLTraItmRpt = New CLTraItmRptDataTable()
        MyBase.Tables.Add(Me.tableCLTraItmRpt)
        Me.tableCLTraSingleRpt = New CLTraSingleRptDataTable()
        MyBase.Tables.Add(Me.tableCLTraSingleRpt)
        Me.tableStkRptWidthRp = New StkRptWidthRpDataTable()
        MyBase.Tables.Add(Me.tableStkRptWidthRp)
        Me.tablePartyData = New PartyDataDataTable()
        MyBase.Tables.Add(Me.tablePartyData)
        Me.tableSummarisedTraItmRpt = New SummarisedTraItmRptDataTable()
        MyBase.Tables.Add(Me.tableSummarisedTraItmRpt)
        Me.tableSummariseSingleRpt = New SummariseSingleRptDataTable()
        MyBase.Tables.Add(Me.tableSummariseSingleRpt)
        Me.tableOrderMgmt = New OrderMgmtDataTable()
        MyBase.Tables.Add(Me.tableOrderMgmt)
        Me.tablePandLAccount = New PandLAccountDataTable()
        MyBase.Tables.Add(Me.tablePandLAccount)
        Me.tableTradingAccount = New TradingAccountDataTable()
        MyBase.Tables.Add(Me.tableTradingAccount)
        Me.tablePhysicalInventoryRegister = New PhysicalInventoryRegisterDataTable()
        MyBase.Tables.Add(Me.tablePhysicalInventoryRegister)
        Me.tableBalanceSheetAssets = New BalanceSheetAssetsDataTable()
        MyBase.Tables.Add(Me.tableBalanceSheetAssets)
        Me.tableBalanceSheetLiabilities = New BalanceSheetLiabilitiesDataTable()
        MyBase.Tables.Add(Me.tableBalanceSheetLiabilities)
        Me.tableMOPSummary = New MOPSummaryDataTable()
        MyBase.Tables.Add(Me.tableMOPSummary)
        Me.tableMOPBankSummary = New MOPBankSummaryDataTable()
        MyBase.Tables.Add(Me.tableMOPBankSummary)
        Me.tableMOPCreditSummary = New MOPCreditSummaryDataTable()
        MyBase.Tables.Add(Me.tableMOPCreditSummary)
        Me.tableMOPEmployeeSummary = New MOPEmployeeSummaryDataTable()
        MyBase.Tables.Add(Me.tableMOPEmployeeSummary)
        Me.tableMOPUserSummary = New MOPUserSummaryDataTable()
        MyBase.Tables.Add(Me.tableMOPUserSummary)
        Me.tableZPOSReport = New ZPOSReportDataTable()
        MyBase.Tables.Add(Me.tableZPOSReport)
        Me.tableAlternativeItems = New AlternativeItemsDataTable()
        MyBase.Tables.Add(Me.tableAlternativeItems)
        Me.tableInquiryListTbl = New InquiryListTblDataTable()
        MyBase.Tables.Add(Me.tableInquiryListTbl)
        Me.tableInquiryStatusTbl = New InquiryStatusTblDataTable()
        MyBase.Tables.Add(Me.tableInquiryStatusTbl)
        Me.tableItemAddons = New ItemAddonsDataTable()
        MyBase.Tables.Add(Me.tableItemAddons)
        Me.tableBatchAutoGen = New BatchAutoGenDataTable()
        MyBase.Tables.Add(Me.tableBatchAutoGen)
        Me.tableKOTStatusTBL = New KOTStatusTBLDataTable()
        MyBase.Tables.Add(Me.tableKOTStatusTBL)
        Me.tablePRAttendanceTBL = New PRAttendanceTBLDataTable()
        MyBase.Tables.Add(Me.tablePRAttendanceTBL)
        Me.tablePREmployeeTBL = New PREmployeeTBLDataTable()
        MyBase.Tables.Add(Me.tablePREmployeeTBL)
        Me.tableStockOrderRequest = New StockOrderRequestDataTable()
        MyBase.Tables.Add(Me.tableStockOrderRequest)
        Me.tableDaySummaryCategory = New DaySummaryCategoryDataTable()
        MyBase.Tables.Add(Me.tableDaySummaryCategory)
        Me.tableDaySummaryItem = New DaySummaryItemDataTable()
        MyBase.Tables.Add(Me.tableDaySummaryItem)
        Me.tableChartOfAccounts = New ChartOfAccountsDataTable()
        MyBase.Tables.Add(Me.tableChartOfAccounts)
        Me.tableShifts = New ShiftsDataTable()
        MyBase.Tables.Add(Me.tableShifts)
        Me.tableOrderTBL = New OrderTBLDataTable()
        MyBase.Tables.Add(Me.tableOrderTBL)
        Me.tableYearEndBalanceTBL = New YearEndBalanceTBLDataTable()
        MyBase.Tables.Add(Me.tableYearEndBalanceTBL)
        Me.tableFinancialYearTBL = New FinancialYearTBLDataTable()
        MyBase.Tables.Add(Me.tableFinancialYearTBL)
        Me.tableFTP_Tbl = New FTP_TblDataTable()
        MyBase.Tables.Add(Me.tableFTP_Tbl)
        Me.tableWIPStages = New WIPStagesDataTable()
        MyBase.Tables.Add(Me.tableWIPStages)
        Me.tablePandLVerticalTBL = New PandLVerticalTBLDataTable()
        MyBase.Tables.Add(Me.tablePandLVerticalTBL)
        Me.tableShiftTenderTbl = New ShiftTenderTblDataTable()
        MyBase.Tables.Add(Me.tableShiftTenderTbl)
        Me.tableWIPCategoryHead = New WIPCategoryHeadDataTable()
        MyBase.Tables.Add(Me.tableWIPCategoryHead)
        Me.tableBalanceSheetVerticalTBL = New BalanceSheetVerticalTBLDataTable()
        MyBase.Tables.Add(Me.tableBalanceSheetVerticalTBL)
        Me.tableAMCTBL = New AMCTBLDataTable()
        MyBase.Tables.Add(Me.tableAMCTBL)
        Me.tablePaymentFileTBL = New PaymentFileTBLDataTable()
        MyBase.Tables.Add(Me.tablePaymentFileTBL)
        Me.tableWIPNotes = New WIPNotesDataTable()
        MyBase.Tables.Add(Me.tableWIPNotes)
        Me.tableKOT_OrderSectionHead = New KOT_OrderSectionHeadDataTable()
        MyBase.Tables.Add(Me.tableKOT_OrderSectionHead)
        Me.tableKOT_OrdersV2 = New KOT_OrdersV2DataTable()
        MyBase.Tables.Add(Me.tableKOT_OrdersV2)
        Me.tableKOT_Items = New KOT_ItemsDataTable()
        MyBase.Tables.Add(Me.tableKOT_Items)
        Me.tableItemMasterEnable = New ItemMasterEnableDataTable()
        MyBase.Tables.Add(Me.tableItemMasterEnable)
        Me.tableE_Invoice_Header_V1 = New E_Invoice_Header_V1DataTable()
        MyBase.Tables.Add(Me.tableE_Invoice_Header_V1)
        Me.tableE_Invoice_Items_V1 = New E_Invoice_Items_V1DataTable()
        MyBase.Tables.Add(Me.tableE_Invoice_Items_V1)
        Me.tableE_Invoice_VATBreakdown_V1 = New E_Invoice_VATBreakdown_V1DataTable()
        MyBase.Tables.Add(Me.tableE_Invoice_VATBreakdown_V1)
        Me.tableE_Invoice_Attempt_V1 = New E_Invoice_Attempt_V1DataTable()
        MyBase.Tables.Add(Me.tableE_Invoice_Attempt_V1)
        Me.tableE_Invoice_Device_V1 = New E_Invoice_Device_V1DataTable()
        MyBase.Tables.Add(Me.tableE_Invoice_Device_V1)
        Me.tableE_Invoice_Document_V1 = New E_Invoice_Document_V1DataTable()
        MyBase.Tables.Add(Me.tableE_Invoice_Document_V1)
        Me.tableUserGroup_TBL = New UserGroup_TBLDataTable()
        MyBase.Tables.Add(Me.tableUserGroup_TBL)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeAccountGroupHead() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeAccountUndersTbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeAccTBtbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeAreaPartyTBL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeAttachDocTbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeBatchHead() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeBranchHeadTbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeBudgetAssign() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeBudgetMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeBVSettle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeCategoryHead() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeCompanyTBL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeCusTAndC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeDBverTBL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeERG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeItemDescription() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeItemGroupTbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeItemHeadTbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeLedgerHeadTbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeLedgerMainTBL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeLedgerVoucherTBL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeManufacturerTbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeNotesTBL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializePayRoll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeProjectHead() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeRackHeadTbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeReminder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeReportTittle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeStockLocationHead() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeTaxHeadTbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeTransactionSingleTBL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeTransactionsTBL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeTransactioRpdWidth() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeUnitConvertionHead() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeUnitTbl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeUserAcc2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeUsrPrmiss() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeVoucherSettingTBL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeDataEntryUpd() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeSMSSettingsTBL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeSMSStoreTBL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeTaxCategoryHead() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeCurrencyHead() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeActivityMonitor2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeProfitMarginTBL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeBarcodeImageTbl() As Boolean
        Return false
    End Function
End Class
