'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DordaFenDBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAccountGroupHead As AccountGroupHeadDataTable
    
    Private tableAccountUndersTbl As AccountUndersTblDataTable
    
    Private tableAccTBtbl As AccTBtblDataTable
    
    Private tableAreaPartyTBL As AreaPartyTBLDataTable
    
    Private tableAttachDocTbl As AttachDocTblDataTable
    
    Private tableBatchHead As BatchHeadDataTable
    
    Private tableBranchHeadTbl As BranchHeadTblDataTable
    
    Private tableBudgetAssign As BudgetAssignDataTable
    
    Private tableBudgetMain As BudgetMainDataTable
    
    Private tableBVSettle As BVSettleDataTable
    
    Private tableCategoryHead As CategoryHeadDataTable
    
    Private tableCompanyTBL As CompanyTBLDataTable
    
    Private tableCusTAndC As CusTAndCDataTable
    
    Private tableDBverTBL As DBverTBLDataTable
    
    Private tableERG As ERGDataTable
    
    Private tableItemDescription As ItemDescriptionDataTable
    
    Private tableItemGroupTbl As ItemGroupTblDataTable
    
    Private tableItemHeadTbl As ItemHeadTblDataTable
    
    Private tableLedgerHeadTbl As LedgerHeadTblDataTable
    
    Private tableLedgerMainTBL As LedgerMainTBLDataTable
    
    Private tableLedgerVoucherTBL As LedgerVoucherTBLDataTable
    
    Private tableManufacturerTbl As ManufacturerTblDataTable
    
    Private tableNotesTBL As NotesTBLDataTable
    
    Private tablePayRoll As PayRollDataTable
    
    Private tableProjectHead As ProjectHeadDataTable
    
    Private tableRackHeadTbl As RackHeadTblDataTable
    
    Private tableReminder As ReminderDataTable
    
    Private tableReportTittle As ReportTittleDataTable
    
    Private tableStockLocationHead As StockLocationHeadDataTable
    
    Private tableTaxHeadTbl As TaxHeadTblDataTable
    
    Private tableTransactionSingleTBL As TransactionSingleTBLDataTable
    
    Private tableTransactionsTBL As TransactionsTBLDataTable
    
    Private tableTransactioRpdWidth As TransactioRpdWidthDataTable
    
    Private tableUnitConvertionHead As UnitConvertionHeadDataTable
    
    Private tableUnitTbl As UnitTblDataTable
    
    Private tableUserAcc2 As UserAcc2DataTable
    
    Private tableUsrPrmiss As UsrPrmissDataTable
    
    Private tableVoucherSettingTBL As VoucherSettingTBLDataTable
    
    Private tableDataEntryUpd As DataEntryUpdDataTable
    
    Private tableSMSSettingsTBL As SMSSettingsTBLDataTable
    
    Private tableSMSStoreTBL As SMSStoreTBLDataTable
    
    Private tableTaxCategoryHead As TaxCategoryHeadDataTable
    
    Private tableCurrencyHead As CurrencyHeadDataTable
    
    Private tableActivityMonitor2 As ActivityMonitor2DataTable
    
    Private tableProfitMarginTBL As ProfitMarginTBLDataTable
    
    Private tableBarcodeImageTbl As BarcodeImageTblDataTable
    
    Private tableCountryListTBL As CountryListTBLDataTable
    
    Private tableStateListTBL As StateListTBLDataTable
    
    Private tableSerialsTBL As SerialsTBLDataTable
    
    Private tableItemHeadSettings As ItemHeadSettingsDataTable
    
    Private tableSerialsLedTBL As SerialsLedTBLDataTable
    
    Private tableProjectItemHead As ProjectItemHeadDataTable
    
    Private tableTaxSummaryTBL As TaxSummaryTBLDataTable
    
    Private tableSMSTemplateTBL As SMSTemplateTBLDataTable
    
    Private tableVoucherNamesTBL As VoucherNamesTBLDataTable
    
    Private tableSectionsTBL As SectionsTBLDataTable
    
    Private tableProjectLabelsTBL As ProjectLabelsTBLDataTable
    
    Private tableCounterClossing As CounterClossingDataTable
    
    Private tableCounterTrSummary As CounterTrSummaryDataTable
    
    Private tableCounterUserLogin As CounterUserLoginDataTable
    
    Private tableLedgerAllMain As LedgerAllMainDataTable
    
    Private tableVCRefHead As VCRefHeadDataTable
    
    Private tableCLTraItmRpt As CLTraItmRptDataTable
    
    Private tableCLTraSingleRpt As CLTraSingleRptDataTable
    
    Private tableStkRptWidthRp As StkRptWidthRpDataTable
    
    Private tablePartyData As PartyDataDataTable
    
    Private tableSummarisedTraItmRpt As SummarisedTraItmRptDataTable
    
    Private tableSummariseSingleRpt As SummariseSingleRptDataTable
    
    Private tableOrderMgmt As OrderMgmtDataTable
    
    Private tablePandLAccount As PandLAccountDataTable
    
    Private tableTradingAccount As TradingAccountDataTable
    
    Private tablePhysicalInventoryRegister As PhysicalInventoryRegisterDataTable
    
    Private tableBalanceSheetAssets As BalanceSheetAssetsDataTable
    
    Private tableBalanceSheetLiabilities As BalanceSheetLiabilitiesDataTable
    
    Private tableMOPSummary As MOPSummaryDataTable
    
    Private tableMOPBankSummary As MOPBankSummaryDataTable
    
    Private tableMOPCreditSummary As MOPCreditSummaryDataTable
    
    Private tableMOPEmployeeSummary As MOPEmployeeSummaryDataTable
    
    Private tableMOPUserSummary As MOPUserSummaryDataTable
    
    Private tableZPOSReport As ZPOSReportDataTable
    
    Private tableAlternativeItems As AlternativeItemsDataTable
    
    Private tableInquiryListTbl As InquiryListTblDataTable
    
    Private tableInquiryStatusTbl As InquiryStatusTblDataTable
    
    Private tableItemAddons As ItemAddonsDataTable
    
    Private tableBatchAutoGen As BatchAutoGenDataTable
    
    Private tableKOTStatusTBL As KOTStatusTBLDataTable
    
    Private tablePRAttendanceTBL As PRAttendanceTBLDataTable
    
    Private tablePREmployeeTBL As PREmployeeTBLDataTable
    
    Private tableStockOrderRequest As StockOrderRequestDataTable
    
    Private tableDaySummaryCategory As DaySummaryCategoryDataTable
    
    Private tableDaySummaryItem As DaySummaryItemDataTable
    
    Private tableChartOfAccounts As ChartOfAccountsDataTable
    
    Private tableShifts As ShiftsDataTable
    
    Private tableOrderTBL As OrderTBLDataTable
    
    Private tableYearEndBalanceTBL As YearEndBalanceTBLDataTable
    
    Private tableFinancialYearTBL As FinancialYearTBLDataTable
    
    Private tableFTP_Tbl As FTP_TblDataTable
    
    Private tableWIPStages As WIPStagesDataTable
    
    Private tablePandLVerticalTBL As PandLVerticalTBLDataTable
    
    Private tableShiftTenderTbl As ShiftTenderTblDataTable
    
    Private tableWIPCategoryHead As WIPCategoryHeadDataTable
    
    Private tableBalanceSheetVerticalTBL As BalanceSheetVerticalTBLDataTable
    
    Private tableAMCTBL As AMCTBLDataTable
    
    Private tablePaymentFileTBL As PaymentFileTBLDataTable
    
    Private tableWIPNotes As WIPNotesDataTable
    
    Private tableKOT_OrderSectionHead As KOT_OrderSectionHeadDataTable
    
    Private tableKOT_OrdersV2 As KOT_OrdersV2DataTable
    
    Private tableKOT_Items As KOT_ItemsDataTable
    
    Private tableItemMasterEnable As ItemMasterEnableDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
End Class
