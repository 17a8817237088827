Option Strict Off
Option Explicit On


Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAccountGroupHead = CType(MyBase.Tables("AccountGroupHead"),AccountGroupHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountGroupHead) Is Nothing) Then
                Me.tableAccountGroupHead.InitVars
            End If
        End If
        Me.tableAccountUndersTbl = CType(MyBase.Tables("AccountUndersTbl"),AccountUndersTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountUndersTbl) Is Nothing) Then
                Me.tableAccountUndersTbl.InitVars
            End If
        End If
        Me.tableAccTBtbl = CType(MyBase.Tables("AccTBtbl"),AccTBtblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccTBtbl) Is Nothing) Then
                Me.tableAccTBtbl.InitVars
            End If
        End If
        Me.tableAreaPartyTBL = CType(MyBase.Tables("AreaPartyTBL"),AreaPartyTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAreaPartyTBL) Is Nothing) Then
                Me.tableAreaPartyTBL.InitVars
            End If
        End If
        Me.tableAttachDocTbl = CType(MyBase.Tables("AttachDocTbl"),AttachDocTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttachDocTbl) Is Nothing) Then
                Me.tableAttachDocTbl.InitVars
            End If
        End If
        Me.tableBatchHead = CType(MyBase.Tables("BatchHead"),BatchHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBatchHead) Is Nothing) Then
                Me.tableBatchHead.InitVars
            End If
        End If
        Me.tableBranchHeadTbl = CType(MyBase.Tables("BranchHeadTbl"),BranchHeadTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBranchHeadTbl) Is Nothing) Then
                Me.tableBranchHeadTbl.InitVars
            End If
        End If
        Me.tableBudgetAssign = CType(MyBase.Tables("BudgetAssign"),BudgetAssignDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBudgetAssign) Is Nothing) Then
                Me.tableBudgetAssign.InitVars
            End If
        End If
        Me.tableBudgetMain = CType(MyBase.Tables("BudgetMain"),BudgetMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBudgetMain) Is Nothing) Then
                Me.tableBudgetMain.InitVars
            End If
        End If
        Me.tableBVSettle = CType(MyBase.Tables("BVSettle"),BVSettleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBVSettle) Is Nothing) Then
                Me.tableBVSettle.InitVars
            End If
        End If
        Me.tableCategoryHead = CType(MyBase.Tables("CategoryHead"),CategoryHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategoryHead) Is Nothing) Then
                Me.tableCategoryHead.InitVars
            End If
        End If
        Me.tableCompanyTBL = CType(MyBase.Tables("CompanyTBL"),CompanyTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompanyTBL) Is Nothing) Then
                Me.tableCompanyTBL.InitVars
            End If
        End If
        Me.tableCusTAndC = CType(MyBase.Tables("CusTAndC"),CusTAndCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCusTAndC) Is Nothing) Then
                Me.tableCusTAndC.InitVars
            End If
        End If
        Me.tableDBverTBL = CType(MyBase.Tables("DBverTBL"),DBverTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDBverTBL) Is Nothing) Then
                Me.tableDBverTBL.InitVars
            End If
        End If
        Me.tableERG = CType(MyBase.Tables("ERG"),ERGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableERG) Is Nothing) Then
                Me.tableERG.InitVars
            End If
        End If
        Me.tableItemDescription = CType(MyBase.Tables("ItemDescription"),ItemDescriptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemDescription) Is Nothing) Then
                Me.tableItemDescription.InitVars
            End If
        End If
        Me.tableItemGroupTbl = CType(MyBase.Tables("ItemGroupTbl"),ItemGroupTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemGroupTbl) Is Nothing) Then
                Me.tableItemGroupTbl.InitVars
            End If
        End If
        Me.tableItemHeadTbl = CType(MyBase.Tables("ItemHeadTbl"),ItemHeadTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemHeadTbl) Is Nothing) Then
                Me.tableItemHeadTbl.InitVars
            End If
        End If
        Me.tableLedgerHeadTbl = CType(MyBase.Tables("LedgerHeadTbl"),LedgerHeadTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedgerHeadTbl) Is Nothing) Then
                Me.tableLedgerHeadTbl.InitVars
            End If
        End If
        Me.tableLedgerMainTBL = CType(MyBase.Tables("LedgerMainTBL"),LedgerMainTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedgerMainTBL) Is Nothing) Then
                Me.tableLedgerMainTBL.InitVars
            End If
        End If
        Me.tableLedgerVoucherTBL = CType(MyBase.Tables("LedgerVoucherTBL"),LedgerVoucherTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedgerVoucherTBL) Is Nothing) Then
                Me.tableLedgerVoucherTBL.InitVars
            End If
        End If
        Me.tableManufacturerTbl = CType(MyBase.Tables("ManufacturerTbl"),ManufacturerTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableManufacturerTbl) Is Nothing) Then
                Me.tableManufacturerTbl.InitVars
            End If
        End If
        Me.tableNotesTBL = CType(MyBase.Tables("NotesTBL"),NotesTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNotesTBL) Is Nothing) Then
                Me.tableNotesTBL.InitVars
            End If
        End If
        Me.tablePayRoll = CType(MyBase.Tables("PayRoll"),PayRollDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayRoll) Is Nothing) Then
                Me.tablePayRoll.InitVars
            End If
        End If
        Me.tableProjectHead = CType(MyBase.Tables("ProjectHead"),ProjectHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectHead) Is Nothing) Then
                Me.tableProjectHead.InitVars
            End If
        End If
        Me.tableRackHeadTbl = CType(MyBase.Tables("RackHeadTbl"),RackHeadTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRackHeadTbl) Is Nothing) Then
                Me.tableRackHeadTbl.InitVars
            End If
        End If
        Me.tableReminder = CType(MyBase.Tables("Reminder"),ReminderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReminder) Is Nothing) Then
                Me.tableReminder.InitVars
            End If
        End If
        Me.tableReportTittle = CType(MyBase.Tables("ReportTittle"),ReportTittleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReportTittle) Is Nothing) Then
                Me.tableReportTittle.InitVars
            End If
        End If
        Me.tableStockLocationHead = CType(MyBase.Tables("StockLocationHead"),StockLocationHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockLocationHead) Is Nothing) Then
                Me.tableStockLocationHead.InitVars
            End If
        End If
        Me.tableTaxHeadTbl = CType(MyBase.Tables("TaxHeadTbl"),TaxHeadTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaxHeadTbl) Is Nothing) Then
                Me.tableTaxHeadTbl.InitVars
            End If
        End If
        Me.tableTransactionSingleTBL = CType(MyBase.Tables("TransactionSingleTBL"),TransactionSingleTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransactionSingleTBL) Is Nothing) Then
                Me.tableTransactionSingleTBL.InitVars
            End If
        End If
        Me.tableTransactionsTBL = CType(MyBase.Tables("TransactionsTBL"),TransactionsTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransactionsTBL) Is Nothing) Then
                Me.tableTransactionsTBL.InitVars
            End If
        End If
        Me.tableTransactioRpdWidth = CType(MyBase.Tables("TransactioRpdWidth"),TransactioRpdWidthDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransactioRpdWidth) Is Nothing) Then
                Me.tableTransactioRpdWidth.InitVars
            End If
        End If
        Me.tableUnitConvertionHead = CType(MyBase.Tables("UnitConvertionHead"),UnitConvertionHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitConvertionHead) Is Nothing) Then
                Me.tableUnitConvertionHead.InitVars
            End If
        End If
        Me.tableUnitTbl = CType(MyBase.Tables("UnitTbl"),UnitTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitTbl) Is Nothing) Then
                Me.tableUnitTbl.InitVars
            End If
        End If
        Me.tableUserAcc2 = CType(MyBase.Tables("UserAcc2"),UserAcc2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserAcc2) Is Nothing) Then
                Me.tableUserAcc2.InitVars
            End If
        End If
        Me.tableUsrPrmiss = CType(MyBase.Tables("UsrPrmiss"),UsrPrmissDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsrPrmiss) Is Nothing) Then
                Me.tableUsrPrmiss.InitVars
            End If
        End If
        Me.tableVoucherSettingTBL = CType(MyBase.Tables("VoucherSettingTBL"),VoucherSettingTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVoucherSettingTBL) Is Nothing) Then
                Me.tableVoucherSettingTBL.InitVars
            End If
        End If
        Me.tableDataEntryUpd = CType(MyBase.Tables("DataEntryUpd"),DataEntryUpdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataEntryUpd) Is Nothing) Then
                Me.tableDataEntryUpd.InitVars
            End If
        End If
        Me.tableSMSSettingsTBL = CType(MyBase.Tables("SMSSettingsTBL"),SMSSettingsTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMSSettingsTBL) Is Nothing) Then
                Me.tableSMSSettingsTBL.InitVars
            End If
        End If
        Me.tableSMSStoreTBL = CType(MyBase.Tables("SMSStoreTBL"),SMSStoreTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMSStoreTBL) Is Nothing) Then
                Me.tableSMSStoreTBL.InitVars
            End If
        End If
        Me.tableTaxCategoryHead = CType(MyBase.Tables("TaxCategoryHead"),TaxCategoryHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaxCategoryHead) Is Nothing) Then
                Me.tableTaxCategoryHead.InitVars
            End If
        End If
        Me.tableCurrencyHead = CType(MyBase.Tables("CurrencyHead"),CurrencyHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurrencyHead) Is Nothing) Then
                Me.tableCurrencyHead.InitVars
            End If
        End If
        Me.tableActivityMonitor2 = CType(MyBase.Tables("ActivityMonitor2"),ActivityMonitor2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableActivityMonitor2) Is Nothing) Then
                Me.tableActivityMonitor2.InitVars
            End If
        End If
        Me.tableProfitMarginTBL = CType(MyBase.Tables("ProfitMarginTBL"),ProfitMarginTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProfitMarginTBL) Is Nothing) Then
                Me.tableProfitMarginTBL.InitVars
            End If
        End If
        Me.tableBarcodeImageTbl = CType(MyBase.Tables("BarcodeImageTbl"),BarcodeImageTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBarcodeImageTbl) Is Nothing) Then
                Me.tableBarcodeImageTbl.InitVars
            End If
        End If
        Me.tableCountryListTBL = CType(MyBase.Tables("CountryListTBL"),CountryListTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCountryListTBL) Is Nothing) Then
                Me.tableCountryListTBL.InitVars
            End If
        End If
        Me.tableStateListTBL = CType(MyBase.Tables("StateListTBL"),StateListTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStateListTBL) Is Nothing) Then
                Me.tableStateListTBL.InitVars
            End If
        End If
        Me.tableSerialsTBL = CType(MyBase.Tables("SerialsTBL"),SerialsTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSerialsTBL) Is Nothing) Then
                Me.tableSerialsTBL.InitVars
            End If
        End If
        Me.tableItemHeadSettings = CType(MyBase.Tables("ItemHeadSettings"),ItemHeadSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemHeadSettings) Is Nothing) Then
                Me.tableItemHeadSettings.InitVars
            End If
        End If
        Me.tableSerialsLedTBL = CType(MyBase.Tables("SerialsLedTBL"),SerialsLedTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSerialsLedTBL) Is Nothing) Then
                Me.tableSerialsLedTBL.InitVars
            End If
        End If
        Me.tableProjectItemHead = CType(MyBase.Tables("ProjectItemHead"),ProjectItemHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectItemHead) Is Nothing) Then
                Me.tableProjectItemHead.InitVars
            End If
        End If
        Me.tableTaxSummaryTBL = CType(MyBase.Tables("TaxSummaryTBL"),TaxSummaryTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaxSummaryTBL) Is Nothing) Then
                Me.tableTaxSummaryTBL.InitVars
            End If
        End If
        Me.tableSMSTemplateTBL = CType(MyBase.Tables("SMSTemplateTBL"),SMSTemplateTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMSTemplateTBL) Is Nothing) Then
                Me.tableSMSTemplateTBL.InitVars
            End If
        End If
        Me.tableVoucherNamesTBL = CType(MyBase.Tables("VoucherNamesTBL"),VoucherNamesTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVoucherNamesTBL) Is Nothing) Then
                Me.tableVoucherNamesTBL.InitVars
            End If
        End If
        Me.tableSectionsTBL = CType(MyBase.Tables("SectionsTBL"),SectionsTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSectionsTBL) Is Nothing) Then
                Me.tableSectionsTBL.InitVars
            End If
        End If
        Me.tableProjectLabelsTBL = CType(MyBase.Tables("ProjectLabelsTBL"),ProjectLabelsTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectLabelsTBL) Is Nothing) Then
                Me.tableProjectLabelsTBL.InitVars
            End If
        End If
        Me.tableCounterClossing = CType(MyBase.Tables("CounterClossing"),CounterClossingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCounterClossing) Is Nothing) Then
                Me.tableCounterClossing.InitVars
            End If
        End If
        Me.tableCounterTrSummary = CType(MyBase.Tables("CounterTrSummary"),CounterTrSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCounterTrSummary) Is Nothing) Then
                Me.tableCounterTrSummary.InitVars
            End If
        End If
        Me.tableCounterUserLogin = CType(MyBase.Tables("CounterUserLogin"),CounterUserLoginDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCounterUserLogin) Is Nothing) Then
                Me.tableCounterUserLogin.InitVars
            End If
        End If
        Me.tableLedgerAllMain = CType(MyBase.Tables("LedgerAllMain"),LedgerAllMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedgerAllMain) Is Nothing) Then
                Me.tableLedgerAllMain.InitVars
            End If
        End If
        Me.tableVCRefHead = CType(MyBase.Tables("VCRefHead"),VCRefHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVCRefHead) Is Nothing) Then
                Me.tableVCRefHead.InitVars
            End If
        End If
        Me.tableCLTraItmRpt = CType(MyBase.Tables("CLTraItmRpt"),CLTraItmRptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLTraItmRpt) Is Nothing) Then
                Me.tableCLTraItmRpt.InitVars
            End If
        End If
        Me.tableCLTraSingleRpt = CType(MyBase.Tables("CLTraSingleRpt"),CLTraSingleRptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLTraSingleRpt) Is Nothing) Then
                Me.tableCLTraSingleRpt.InitVars
            End If
        End If
        Me.tableStkRptWidthRp = CType(MyBase.Tables("StkRptWidthRp"),StkRptWidthRpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStkRptWidthRp) Is Nothing) Then
                Me.tableStkRptWidthRp.InitVars
            End If
        End If
        Me.tablePartyData = CType(MyBase.Tables("PartyData"),PartyDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartyData) Is Nothing) Then
                Me.tablePartyData.InitVars
            End If
        End If
        Me.tableSummarisedTraItmRpt = CType(MyBase.Tables("SummarisedTraItmRpt"),SummarisedTraItmRptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSummarisedTraItmRpt) Is Nothing) Then
                Me.tableSummarisedTraItmRpt.InitVars
            End If
        End If
        Me.tableSummariseSingleRpt = CType(MyBase.Tables("SummariseSingleRpt"),SummariseSingleRptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSummariseSingleRpt) Is Nothing) Then
                Me.tableSummariseSingleRpt.InitVars
            End If
        End If
        Me.tableOrderMgmt = CType(MyBase.Tables("OrderMgmt"),OrderMgmtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderMgmt) Is Nothing) Then
                Me.tableOrderMgmt.InitVars
            End If
        End If
        Me.tablePandLAccount = CType(MyBase.Tables("PandLAccount"),PandLAccountDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePandLAccount) Is Nothing) Then
                Me.tablePandLAccount.InitVars
            End If
        End If
        Me.tableTradingAccount = CType(MyBase.Tables("TradingAccount"),TradingAccountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTradingAccount) Is Nothing) Then
                Me.tableTradingAccount.InitVars
            End If
        End If
        Me.tablePhysicalInventoryRegister = CType(MyBase.Tables("PhysicalInventoryRegister"),PhysicalInventoryRegisterDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePhysicalInventoryRegister) Is Nothing) Then
                Me.tablePhysicalInventoryRegister.InitVars
            End If
        End If
        Me.tableBalanceSheetAssets = CType(MyBase.Tables("BalanceSheetAssets"),BalanceSheetAssetsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBalanceSheetAssets) Is Nothing) Then
                Me.tableBalanceSheetAssets.InitVars
            End If
        End If
        Me.tableBalanceSheetLiabilities = CType(MyBase.Tables("BalanceSheetLiabilities"),BalanceSheetLiabilitiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBalanceSheetLiabilities) Is Nothing) Then
                Me.tableBalanceSheetLiabilities.InitVars
            End If
        End If
        Me.tableMOPSummary = CType(MyBase.Tables("MOPSummary"),MOPSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMOPSummary) Is Nothing) Then
                Me.tableMOPSummary.InitVars
            End If
        End If
        Me.tableMOPBankSummary = CType(MyBase.Tables("MOPBankSummary"),MOPBankSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMOPBankSummary) Is Nothing) Then
                Me.tableMOPBankSummary.InitVars
            End If
        End If
        Me.tableMOPCreditSummary = CType(MyBase.Tables("MOPCreditSummary"),MOPCreditSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMOPCreditSummary) Is Nothing) Then
                Me.tableMOPCreditSummary.InitVars
            End If
        End If
        Me.tableMOPEmployeeSummary = CType(MyBase.Tables("MOPEmployeeSummary"),MOPEmployeeSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMOPEmployeeSummary) Is Nothing) Then
                Me.tableMOPEmployeeSummary.InitVars
            End If
        End If
        Me.tableMOPUserSummary = CType(MyBase.Tables("MOPUserSummary"),MOPUserSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMOPUserSummary) Is Nothing) Then
                Me.tableMOPUserSummary.InitVars
            End If
        End If
        Me.tableZPOSReport = CType(MyBase.Tables("ZPOSReport"),ZPOSReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZPOSReport) Is Nothing) Then
                Me.tableZPOSReport.InitVars
            End If
        End If
        Me.tableAlternativeItems = CType(MyBase.Tables("AlternativeItems"),AlternativeItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlternativeItems) Is Nothing) Then
                Me.tableAlternativeItems.InitVars
            End If
        End If
        Me.tableInquiryListTbl = CType(MyBase.Tables("InquiryListTbl"),InquiryListTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInquiryListTbl) Is Nothing) Then
                Me.tableInquiryListTbl.InitVars
            End If
        End If
        Me.tableInquiryStatusTbl = CType(MyBase.Tables("InquiryStatusTbl"),InquiryStatusTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInquiryStatusTbl) Is Nothing) Then
                Me.tableInquiryStatusTbl.InitVars
            End If
        End If
        Me.tableItemAddons = CType(MyBase.Tables("ItemAddons"),ItemAddonsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemAddons) Is Nothing) Then
                Me.tableItemAddons.InitVars
            End If
        End If
        Me.tableBatchAutoGen = CType(MyBase.Tables("BatchAutoGen"),BatchAutoGenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBatchAutoGen) Is Nothing) Then
                Me.tableBatchAutoGen.InitVars
            End If
        End If
        Me.tableKOTStatusTBL = CType(MyBase.Tables("KOTStatusTBL"),KOTStatusTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKOTStatusTBL) Is Nothing) Then
                Me.tableKOTStatusTBL.InitVars
            End If
        End If
        Me.tablePRAttendanceTBL = CType(MyBase.Tables("PRAttendanceTBL"),PRAttendanceTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePRAttendanceTBL) Is Nothing) Then
                Me.tablePRAttendanceTBL.InitVars
            End If
        End If
        Me.tablePREmployeeTBL = CType(MyBase.Tables("PREmployeeTBL"),PREmployeeTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePREmployeeTBL) Is Nothing) Then
                Me.tablePREmployeeTBL.InitVars
            End If
        End If
        Me.tableStockOrderRequest = CType(MyBase.Tables("StockOrderRequest"),StockOrderRequestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockOrderRequest) Is Nothing) Then
                Me.tableStockOrderRequest.InitVars
            End If
        End If
        Me.tableDaySummaryCategory = CType(MyBase.Tables("DaySummaryCategory"),DaySummaryCategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaySummaryCategory) Is Nothing) Then
                Me.tableDaySummaryCategory.InitVars
            End If
        End If
        Me.tableDaySummaryItem = CType(MyBase.Tables("DaySummaryItem"),DaySummaryItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaySummaryItem) Is Nothing) Then
                Me.tableDaySummaryItem.InitVars
            End If
        End If
        Me.tableChartOfAccounts = CType(MyBase.Tables("ChartOfAccounts"),ChartOfAccountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChartOfAccounts) Is Nothing) Then
                Me.tableChartOfAccounts.InitVars
            End If
        End If
        Me.tableShifts = CType(MyBase.Tables("Shifts"),ShiftsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShifts) Is Nothing) Then
                Me.tableShifts.InitVars
            End If
        End If
        Me.tableOrderTBL = CType(MyBase.Tables("OrderTBL"),OrderTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderTBL) Is Nothing) Then
                Me.tableOrderTBL.InitVars
            End If
        End If
        Me.tableYearEndBalanceTBL = CType(MyBase.Tables("YearEndBalanceTBL"),YearEndBalanceTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableYearEndBalanceTBL) Is Nothing) Then
                Me.tableYearEndBalanceTBL.InitVars
            End If
        End If
        Me.tableFinancialYearTBL = CType(MyBase.Tables("FinancialYearTBL"),FinancialYearTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFinancialYearTBL) Is Nothing) Then
                Me.tableFinancialYearTBL.InitVars
            End If
        End If
        Me.tableFTP_Tbl = CType(MyBase.Tables("FTP_Tbl"),FTP_TblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFTP_Tbl) Is Nothing) Then
                Me.tableFTP_Tbl.InitVars
            End If
        End If
        Me.tableWIPStages = CType(MyBase.Tables("WIPStages"),WIPStagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWIPStages) Is Nothing) Then
                Me.tableWIPStages.InitVars
            End If
        End If
        Me.tablePandLVerticalTBL = CType(MyBase.Tables("PandLVerticalTBL"),PandLVerticalTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePandLVerticalTBL) Is Nothing) Then
                Me.tablePandLVerticalTBL.InitVars
            End If
        End If
        Me.tableShiftTenderTbl = CType(MyBase.Tables("ShiftTenderTbl"),ShiftTenderTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShiftTenderTbl) Is Nothing) Then
                Me.tableShiftTenderTbl.InitVars
            End If
        End If
        Me.tableWIPCategoryHead = CType(MyBase.Tables("WIPCategoryHead"),WIPCategoryHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWIPCategoryHead) Is Nothing) Then
                Me.tableWIPCategoryHead.InitVars
            End If
        End If
        Me.tableBalanceSheetVerticalTBL = CType(MyBase.Tables("BalanceSheetVerticalTBL"),BalanceSheetVerticalTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBalanceSheetVerticalTBL) Is Nothing) Then
                Me.tableBalanceSheetVerticalTBL.InitVars
            End If
        End If
        Me.tableAMCTBL = CType(MyBase.Tables("AMCTBL"),AMCTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAMCTBL) Is Nothing) Then
                Me.tableAMCTBL.InitVars
            End If
        End If
        Me.tablePaymentFileTBL = CType(MyBase.Tables("PaymentFileTBL"),PaymentFileTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePaymentFileTBL) Is Nothing) Then
                Me.tablePaymentFileTBL.InitVars
            End If
        End If
        Me.tableWIPNotes = CType(MyBase.Tables("WIPNotes"),WIPNotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWIPNotes) Is Nothing) Then
                Me.tableWIPNotes.InitVars
            End If
        End If
        Me.tableKOT_OrderSectionHead = CType(MyBase.Tables("KOT_OrderSectionHead"),KOT_OrderSectionHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKOT_OrderSectionHead) Is Nothing) Then
                Me.tableKOT_OrderSectionHead.InitVars
            End If
        End If
        Me.tableKOT_OrdersV2 = CType(MyBase.Tables("KOT_OrdersV2"),KOT_OrdersV2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableKOT_OrdersV2) Is Nothing) Then
                Me.tableKOT_OrdersV2.InitVars
            End If
        End If
        Me.tableKOT_Items = CType(MyBase.Tables("KOT_Items"),KOT_ItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKOT_Items) Is Nothing) Then
                Me.tableKOT_Items.InitVars
            End If
        End If
        Me.tableItemMasterEnable = CType(MyBase.Tables("ItemMasterEnable"),ItemMasterEnableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemMasterEnable) Is Nothing) Then
                Me.tableItemMasterEnable.InitVars
            End If
        End If
        Me.tableE_Invoice_Header_V1 = CType(MyBase.Tables("E_Invoice_Header_V1"),E_Invoice_Header_V1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableE_Invoice_Header_V1) Is Nothing) Then
                Me.tableE_Invoice_Header_V1.InitVars
            End If
        End If
        Me.tableE_Invoice_Items_V1 = CType(MyBase.Tables("E_Invoice_Items_V1"),E_Invoice_Items_V1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableE_Invoice_Items_V1) Is Nothing) Then
                Me.tableE_Invoice_Items_V1.InitVars
            End If
        End If
        Me.tableE_Invoice_VATBreakdown_V1 = CType(MyBase.Tables("E_Invoice_VATBreakdown_V1"),E_Invoice_VATBreakdown_V1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableE_Invoice_VATBreakdown_V1) Is Nothing) Then
                Me.tableE_Invoice_VATBreakdown_V1.InitVars
            End If
        End If
        Me.tableE_Invoice_Attempt_V1 = CType(MyBase.Tables("E_Invoice_Attempt_V1"),E_Invoice_Attempt_V1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableE_Invoice_Attempt_V1) Is Nothing) Then
                Me.tableE_Invoice_Attempt_V1.InitVars
            End If
        End If
        Me.tableE_Invoice_Device_V1 = CType(MyBase.Tables("E_Invoice_Device_V1"),E_Invoice_Device_V1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableE_Invoice_Device_V1) Is Nothing) Then
                Me.tableE_Invoice_Device_V1.InitVars
            End If
        End If
        Me.tableE_Invoice_Document_V1 = CType(MyBase.Tables("E_Invoice_Document_V1"),E_Invoice_Document_V1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableE_Invoice_Document_V1) Is Nothing) Then
                Me.tableE_Invoice_Document_V1.InitVars
            End If
        End If
        Me.tableUserGroup_TBL = CType(MyBase.Tables("UserGroup_TBL"),UserGroup_TBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserGroup_TBL) Is Nothing) Then
                Me.tableUserGroup_TBL.InitVars
            End If
        End If
    End Sub
    
End Class
