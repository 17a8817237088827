Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub CounterUserLoginRowChangeEventHandler(ByVal sender As Object, ByVal e As CounterUserLoginRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub CountryListTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As CountryListTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub CurrencyHeadRowChangeEventHandler(ByVal sender As Object, ByVal e As CurrencyHeadRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub CusTAndCRowChangeEventHandler(ByVal sender As Object, ByVal e As CusTAndCRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub DBverTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As DBverTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub DataEntryUpdRowChangeEventHandler(ByVal sender As Object, ByVal e As DataEntryUpdRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub DaySummaryCategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As DaySummaryCategoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub DaySummaryItemRowChangeEventHandler(ByVal sender As Object, ByVal e As DaySummaryItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ERGRowChangeEventHandler(ByVal sender As Object, ByVal e As ERGRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub FTP_TblRowChangeEventHandler(ByVal sender As Object, ByVal e As FTP_TblRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub FinancialYearTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As FinancialYearTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub InquiryListTblRowChangeEventHandler(ByVal sender As Object, ByVal e As InquiryListTblRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub InquiryStatusTblRowChangeEventHandler(ByVal sender As Object, ByVal e As InquiryStatusTblRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ItemAddonsRowChangeEventHandler(ByVal sender As Object, ByVal e As ItemAddonsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ItemDescriptionRowChangeEventHandler(ByVal sender As Object, ByVal e As ItemDescriptionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ItemGroupTblRowChangeEventHandler(ByVal sender As Object, ByVal e As ItemGroupTblRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ItemHeadSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As ItemHeadSettingsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ItemHeadTblRowChangeEventHandler(ByVal sender As Object, ByVal e As ItemHeadTblRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ItemMasterEnableRowChangeEventHandler(ByVal sender As Object, ByVal e As ItemMasterEnableRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub KOTStatusTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As KOTStatusTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub KOT_ItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As KOT_ItemsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub KOT_OrderSectionHeadRowChangeEventHandler(ByVal sender As Object, ByVal e As KOT_OrderSectionHeadRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub KOT_OrdersV2RowChangeEventHandler(ByVal sender As Object, ByVal e As KOT_OrdersV2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub LedgerAllMainRowChangeEventHandler(ByVal sender As Object, ByVal e As LedgerAllMainRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub LedgerHeadTblRowChangeEventHandler(ByVal sender As Object, ByVal e As LedgerHeadTblRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub LedgerMainTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As LedgerMainTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub LedgerVoucherTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As LedgerVoucherTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub MOPBankSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As MOPBankSummaryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub MOPCreditSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As MOPCreditSummaryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub MOPEmployeeSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As MOPEmployeeSummaryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub MOPSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As MOPSummaryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub MOPUserSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As MOPUserSummaryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ManufacturerTblRowChangeEventHandler(ByVal sender As Object, ByVal e As ManufacturerTblRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub NotesTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As NotesTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub OrderMgmtRowChangeEventHandler(ByVal sender As Object, ByVal e As OrderMgmtRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub OrderTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As OrderTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub PRAttendanceTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As PRAttendanceTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub PREmployeeTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As PREmployeeTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub PandLAccountRowChangeEventHandler(ByVal sender As Object, ByVal e As PandLAccountRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub PandLVerticalTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As PandLVerticalTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub PartyDataRowChangeEventHandler(ByVal sender As Object, ByVal e As PartyDataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub PayRollRowChangeEventHandler(ByVal sender As Object, ByVal e As PayRollRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub PaymentFileTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As PaymentFileTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub PhysicalInventoryRegisterRowChangeEventHandler(ByVal sender As Object, ByVal e As PhysicalInventoryRegisterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ProfitMarginTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As ProfitMarginTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ProjectHeadRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectHeadRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ProjectItemHeadRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectItemHeadRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ProjectLabelsTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectLabelsTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub RackHeadTblRowChangeEventHandler(ByVal sender As Object, ByVal e As RackHeadTblRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ReminderRowChangeEventHandler(ByVal sender As Object, ByVal e As ReminderRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ReportTittleRowChangeEventHandler(ByVal sender As Object, ByVal e As ReportTittleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub SMSSettingsTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As SMSSettingsTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub SMSStoreTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As SMSStoreTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub SMSTemplateTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As SMSTemplateTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub SectionsTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As SectionsTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub SerialsLedTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As SerialsLedTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub SerialsTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As SerialsTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ShiftTenderTblRowChangeEventHandler(ByVal sender As Object, ByVal e As ShiftTenderTblRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ShiftsRowChangeEventHandler(ByVal sender As Object, ByVal e As ShiftsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub StateListTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As StateListTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub StkRptWidthRpRowChangeEventHandler(ByVal sender As Object, ByVal e As StkRptWidthRpRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub StockLocationHeadRowChangeEventHandler(ByVal sender As Object, ByVal e As StockLocationHeadRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub StockOrderRequestRowChangeEventHandler(ByVal sender As Object, ByVal e As StockOrderRequestRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub SummariseSingleRptRowChangeEventHandler(ByVal sender As Object, ByVal e As SummariseSingleRptRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub SummarisedTraItmRptRowChangeEventHandler(ByVal sender As Object, ByVal e As SummarisedTraItmRptRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub TaxCategoryHeadRowChangeEventHandler(ByVal sender As Object, ByVal e As TaxCategoryHeadRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub TaxHeadTblRowChangeEventHandler(ByVal sender As Object, ByVal e As TaxHeadTblRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub TaxSummaryTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As TaxSummaryTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub TradingAccountRowChangeEventHandler(ByVal sender As Object, ByVal e As TradingAccountRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub TransactioRpdWidthRowChangeEventHandler(ByVal sender As Object, ByVal e As TransactioRpdWidthRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub TransactionSingleTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As TransactionSingleTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub TransactionsTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As TransactionsTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub UnitConvertionHeadRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitConvertionHeadRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub UnitTblRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitTblRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub UserAcc2RowChangeEventHandler(ByVal sender As Object, ByVal e As UserAcc2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub UsrPrmissRowChangeEventHandler(ByVal sender As Object, ByVal e As UsrPrmissRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub VCRefHeadRowChangeEventHandler(ByVal sender As Object, ByVal e As VCRefHeadRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub VoucherNamesTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As VoucherNamesTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub VoucherSettingTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As VoucherSettingTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub WIPCategoryHeadRowChangeEventHandler(ByVal sender As Object, ByVal e As WIPCategoryHeadRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub WIPNotesRowChangeEventHandler(ByVal sender As Object, ByVal e As WIPNotesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub WIPStagesRowChangeEventHandler(ByVal sender As Object, ByVal e As WIPStagesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub YearEndBalanceTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As YearEndBalanceTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub ZPOSReportRowChangeEventHandler(ByVal sender As Object, ByVal e As ZPOSReportRowChangeEvent)
    
End Class
