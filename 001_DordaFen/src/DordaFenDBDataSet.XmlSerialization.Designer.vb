Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AccountGroupHead")) Is Nothing) Then
                MyBase.Tables.Add(New AccountGroupHeadDataTable(ds.Tables("AccountGroupHead")))
            End If
            If (Not (ds.Tables("AccountUndersTbl")) Is Nothing) Then
                MyBase.Tables.Add(New AccountUndersTblDataTable(ds.Tables("AccountUndersTbl")))
            End If
            If (Not (ds.Tables("AccTBtbl")) Is Nothing) Then
                MyBase.Tables.Add(New AccTBtblDataTable(ds.Tables("AccTBtbl")))
            End If
            If (Not (ds.Tables("AreaPartyTBL")) Is Nothing) Then
                MyBase.Tables.Add(New AreaPartyTBLDataTable(ds.Tables("AreaPartyTBL")))
            End If
            If (Not (ds.Tables("AttachDocTbl")) Is Nothing) Then
                MyBase.Tables.Add(New AttachDocTblDataTable(ds.Tables("AttachDocTbl")))
            End If
            If (Not (ds.Tables("BatchHead")) Is Nothing) Then
                MyBase.Tables.Add(New BatchHeadDataTable(ds.Tables("BatchHead")))
            End If
            If (Not (ds.Tables("BranchHeadTbl")) Is Nothing) Then
                MyBase.Tables.Add(New BranchHeadTblDataTable(ds.Tables("BranchHeadTbl")))
            End If
            If (Not (ds.Tables("BudgetAssign")) Is Nothing) Then
                MyBase.Tables.Add(New BudgetAssignDataTable(ds.Tables("BudgetAssign")))
            End If
            If (Not (ds.Tables("BudgetMain")) Is Nothing) Then
                MyBase.Tables.Add(New BudgetMainDataTable(ds.Tables("BudgetMain")))
            End If
            If (Not (ds.Tables("BVSettle")) Is Nothing) Then
                MyBase.Tables.Add(New BVSettleDataTable(ds.Tables("BVSettle")))
            End If
            If (Not (ds.Tables("CategoryHead")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryHeadDataTable(ds.Tables("CategoryHead")))
            End If
            If (Not (ds.Tables("CompanyTBL")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyTBLDataTable(ds.Tables("CompanyTBL")))
            End If
            If (Not (ds.Tables("CusTAndC")) Is Nothing) Then
                MyBase.Tables.Add(New CusTAndCDataTable(ds.Tables("CusTAndC")))
            End If
            If (Not (ds.Tables("DBverTBL")) Is Nothing) Then
                MyBase.Tables.Add(New DBverTBLDataTable(ds.Tables("DBverTBL")))
            End If
            If (Not (ds.Tables("ERG")) Is Nothing) Then
                MyBase.Tables.Add(New ERGDataTable(ds.Tables("ERG")))
            End If
            If (Not (ds.Tables("ItemDescription")) Is Nothing) Then
                MyBase.Tables.Add(New ItemDescriptionDataTable(ds.Tables("ItemDescription")))
            End If
            If (Not (ds.Tables("ItemGroupTbl")) Is Nothing) Then
                MyBase.Tables.Add(New ItemGroupTblDataTable(ds.Tables("ItemGroupTbl")))
            End If
            If (Not (ds.Tables("ItemHeadTbl")) Is Nothing) Then
                MyBase.Tables.Add(New ItemHeadTblDataTable(ds.Tables("ItemHeadTbl")))
            End If
            If (Not (ds.Tables("LedgerHeadTbl")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerHeadTblDataTable(ds.Tables("LedgerHeadTbl")))
            End If
            If (Not (ds.Tables("LedgerMainTBL")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerMainTBLDataTable(ds.Tables("LedgerMainTBL")))
            End If
            If (Not (ds.Tables("LedgerVoucherTBL")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerVoucherTBLDataTable(ds.Tables("LedgerVoucherTBL")))
            End If
            If (Not (ds.Tables("ManufacturerTbl")) Is Nothing) Then
                MyBase.Tables.Add(New ManufacturerTblDataTable(ds.Tables("ManufacturerTbl")))
            End If
            If (Not (ds.Tables("NotesTBL")) Is Nothing) Then
                MyBase.Tables.Add(New NotesTBLDataTable(ds.Tables("NotesTBL")))
            End If
            If (Not (ds.Tables("PayRoll")) Is Nothing) Then
                MyBase.Tables.Add(New PayRollDataTable(ds.Tables("PayRoll")))
            End If
            If (Not (ds.Tables("ProjectHead")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectHeadDataTable(ds.Tables("ProjectHead")))
            End If
            If (Not (ds.Tables("RackHeadTbl")) Is Nothing) Then
                MyBase.Tables.Add(New RackHeadTblDataTable(ds.Tables("RackHeadTbl")))
            End If
            If (Not (ds.Tables("Reminder")) Is Nothing) Then
                MyBase.Tables.Add(New ReminderDataTable(ds.Tables("Reminder")))
            End If
            If (Not (ds.Tables("ReportTittle")) Is Nothing) Then
                MyBase.Tables.Add(New ReportTittleDataTable(ds.Tables("ReportTittle")))
            End If
            If (Not (ds.Tables("StockLocationHead")) Is Nothing) Then
                MyBase.Tables.Add(New StockLocationHeadDataTable(ds.Tables("StockLocationHead")))
            End If
            If (Not (ds.Tables("TaxHeadTbl")) Is Nothing) Then
                MyBase.Tables.Add(New TaxHeadTblDataTable(ds.Tables("TaxHeadTbl")))
            End If
            If (Not (ds.Tables("TransactionSingleTBL")) Is Nothing) Then
                MyBase.Tables.Add(New TransactionSingleTBLDataTable(ds.Tables("TransactionSingleTBL")))
            End If
            If (Not (ds.Tables("TransactionsTBL")) Is Nothing) Then
                MyBase.Tables.Add(New TransactionsTBLDataTable(ds.Tables("TransactionsTBL")))
            End If
            If (Not (ds.Tables("TransactioRpdWidth")) Is Nothing) Then
                MyBase.Tables.Add(New TransactioRpdWidthDataTable(ds.Tables("TransactioRpdWidth")))
            End If
            If (Not (ds.Tables("UnitConvertionHead")) Is Nothing) Then
                MyBase.Tables.Add(New UnitConvertionHeadDataTable(ds.Tables("UnitConvertionHead")))
            End If
            If (Not (ds.Tables("UnitTbl")) Is Nothing) Then
                MyBase.Tables.Add(New UnitTblDataTable(ds.Tables("UnitTbl")))
            End If
            If (Not (ds.Tables("UserAcc2")) Is Nothing) Then
                MyBase.Tables.Add(New UserAcc2DataTable(ds.Tables("UserAcc2")))
            End If
            If (Not (ds.Tables("UsrPrmiss")) Is Nothing) Then
                MyBase.Tables.Add(New UsrPrmissDataTable(ds.Tables("UsrPrmiss")))
            End If
            If (Not (ds.Tables("VoucherSettingTBL")) Is Nothing) Then
                MyBase.Tables.Add(New VoucherSettingTBLDataTable(ds.Tables("VoucherSettingTBL")))
            End If
            If (Not (ds.Tables("DataEntryUpd")) Is Nothing) Then
                MyBase.Tables.Add(New DataEntryUpdDataTable(ds.Tables("DataEntryUpd")))
            End If
            If (Not (ds.Tables("SMSSettingsTBL")) Is Nothing) Then
                MyBase.Tables.Add(New SMSSettingsTBLDataTable(ds.Tables("SMSSettingsTBL")))
            End If
            If (Not (ds.Tables("SMSStoreTBL")) Is Nothing) Then
                MyBase.Tables.Add(New SMSStoreTBLDataTable(ds.Tables("SMSStoreTBL")))
            End If
            If (Not (ds.Tables("TaxCategoryHead")) Is Nothing) Then
                MyBase.Tables.Add(New TaxCategoryHeadDataTable(ds.Tables("TaxCategoryHead")))
            End If
            If (Not (ds.Tables("CurrencyHead")) Is Nothing) Then
                MyBase.Tables.Add(New CurrencyHeadDataTable(ds.Tables("CurrencyHead")))
            End If
            If (Not (ds.Tables("ActivityMonitor2")) Is Nothing) Then
                MyBase.Tables.Add(New ActivityMonitor2DataTable(ds.Tables("ActivityMonitor2")))
            End If
            If (Not (ds.Tables("ProfitMarginTBL")) Is Nothing) Then
                MyBase.Tables.Add(New ProfitMarginTBLDataTable(ds.Tables("ProfitMarginTBL")))
            End If
            If (Not (ds.Tables("BarcodeImageTbl")) Is Nothing) Then
                MyBase.Tables.Add(New BarcodeImageTblDataTable(ds.Tables("BarcodeImageTbl")))
            End If
            If (Not (ds.Tables("CountryListTBL")) Is Nothing) Then
                MyBase.Tables.Add(New CountryListTBLDataTable(ds.Tables("CountryListTBL")))
            End If
            If (Not (ds.Tables("StateListTBL")) Is Nothing) Then
                MyBase.Tables.Add(New StateListTBLDataTable(ds.Tables("StateListTBL")))
            End If
            If (Not (ds.Tables("SerialsTBL")) Is Nothing) Then
                MyBase.Tables.Add(New SerialsTBLDataTable(ds.Tables("SerialsTBL")))
            End If
            If (Not (ds.Tables("ItemHeadSettings")) Is Nothing) Then
                MyBase.Tables.Add(New ItemHeadSettingsDataTable(ds.Tables("ItemHeadSettings")))
            End If
            If (Not (ds.Tables("SerialsLedTBL")) Is Nothing) Then
                MyBase.Tables.Add(New SerialsLedTBLDataTable(ds.Tables("SerialsLedTBL")))
            End If
            If (Not (ds.Tables("ProjectItemHead")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectItemHeadDataTable(ds.Tables("ProjectItemHead")))
            End If
            If (Not (ds.Tables("TaxSummaryTBL")) Is Nothing) Then
                MyBase.Tables.Add(New TaxSummaryTBLDataTable(ds.Tables("TaxSummaryTBL")))
            End If
            If (Not (ds.Tables("SMSTemplateTBL")) Is Nothing) Then
                MyBase.Tables.Add(New SMSTemplateTBLDataTable(ds.Tables("SMSTemplateTBL")))
            End If
            If (Not (ds.Tables("VoucherNamesTBL")) Is Nothing) Then
                MyBase.Tables.Add(New VoucherNamesTBLDataTable(ds.Tables("VoucherNamesTBL")))
            End If
            If (Not (ds.Tables("SectionsTBL")) Is Nothing) Then
                MyBase.Tables.Add(New SectionsTBLDataTable(ds.Tables("SectionsTBL")))
            End If
            If (Not (ds.Tables("ProjectLabelsTBL")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectLabelsTBLDataTable(ds.Tables("ProjectLabelsTBL")))
            End If
            If (Not (ds.Tables("CounterClossing")) Is Nothing) Then
                MyBase.Tables.Add(New CounterClossingDataTable(ds.Tables("CounterClossing")))
            End If
            If (Not (ds.Tables("CounterTrSummary")) Is Nothing) Then
                MyBase.Tables.Add(New CounterTrSummaryDataTable(ds.Tables("CounterTrSummary")))
            End If
            If (Not (ds.Tables("CounterUserLogin")) Is Nothing) Then
                MyBase.Tables.Add(New CounterUserLoginDataTable(ds.Tables("CounterUserLogin")))
            End If
            If (Not (ds.Tables("LedgerAllMain")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerAllMainDataTable(ds.Tables("LedgerAllMain")))
            End If
            If (Not (ds.Tables("VCRefHead")) Is Nothing) Then
                MyBase.Tables.Add(New VCRefHeadDataTable(ds.Tables("VCRefHead")))
            End If
            If (Not (ds.Tables("CLTraItmRpt")) Is Nothing) Then
                MyBase.Tables.Add(New CLTraItmRptDataTable(ds.Tables("CLTraItmRpt")))
            End If
            If (Not (ds.Tables("CLTraSingleRpt")) Is Nothing) Then
                MyBase.Tables.Add(New CLTraSingleRptDataTable(ds.Tables("CLTraSingleRpt")))
            End If
            If (Not (ds.Tables("StkRptWidthRp")) Is Nothing) Then
                MyBase.Tables.Add(New StkRptWidthRpDataTable(ds.Tables("StkRptWidthRp")))
            End If
            If (Not (ds.Tables("PartyData")) Is Nothing) Then
                MyBase.Tables.Add(New PartyDataDataTable(ds.Tables("PartyData")))
            End If
            If (Not (ds.Tables("SummarisedTraItmRpt")) Is Nothing) Then
                MyBase.Tables.Add(New SummarisedTraItmRptDataTable(ds.Tables("SummarisedTraItmRpt")))
            End If
            If (Not (ds.Tables("SummariseSingleRpt")) Is Nothing) Then
                MyBase.Tables.Add(New SummariseSingleRptDataTable(ds.Tables("SummariseSingleRpt")))
            End If
            If (Not (ds.Tables("OrderMgmt")) Is Nothing) Then
                MyBase.Tables.Add(New OrderMgmtDataTable(ds.Tables("OrderMgmt")))
            End If
            If (Not (ds.Tables("PandLAccount")) Is Nothing) Then
                MyBase.Tables.Add(New PandLAccountDataTable(ds.Tables("PandLAccount")))
            End If
            If (Not (ds.Tables("TradingAccount")) Is Nothing) Then
                MyBase.Tables.Add(New TradingAccountDataTable(ds.Tables("TradingAccount")))
            End If
            If (Not (ds.Tables("PhysicalInventoryRegister")) Is Nothing) Then
                MyBase.Tables.Add(New PhysicalInventoryRegisterDataTable(ds.Tables("PhysicalInventoryRegister")))
            End If
            If (Not (ds.Tables("BalanceSheetAssets")) Is Nothing) Then
                MyBase.Tables.Add(New BalanceSheetAssetsDataTable(ds.Tables("BalanceSheetAssets")))
            End If
            If (Not (ds.Tables("BalanceSheetLiabilities")) Is Nothing) Then
                MyBase.Tables.Add(New BalanceSheetLiabilitiesDataTable(ds.Tables("BalanceSheetLiabilities")))
            End If
            If (Not (ds.Tables("MOPSummary")) Is Nothing) Then
                MyBase.Tables.Add(New MOPSummaryDataTable(ds.Tables("MOPSummary")))
            End If
            If (Not (ds.Tables("MOPBankSummary")) Is Nothing) Then
                MyBase.Tables.Add(New MOPBankSummaryDataTable(ds.Tables("MOPBankSummary")))
            End If
            If (Not (ds.Tables("MOPCreditSummary")) Is Nothing) Then
                MyBase.Tables.Add(New MOPCreditSummaryDataTable(ds.Tables("MOPCreditSummary")))
            End If
            If (Not (ds.Tables("MOPEmployeeSummary")) Is Nothing) Then
                MyBase.Tables.Add(New MOPEmployeeSummaryDataTable(ds.Tables("MOPEmployeeSummary")))
            End If
            If (Not (ds.Tables("MOPUserSummary")) Is Nothing) Then
                MyBase.Tables.Add(New MOPUserSummaryDataTable(ds.Tables("MOPUserSummary")))
            End If
            If (Not (ds.Tables("ZPOSReport")) Is Nothing) Then
                MyBase.Tables.Add(New ZPOSReportDataTable(ds.Tables("ZPOSReport")))
            End If
            If (Not (ds.Tables("AlternativeItems")) Is Nothing) Then
                MyBase.Tables.Add(New AlternativeItemsDataTable(ds.Tables("AlternativeItems")))
            End If
            If (Not (ds.Tables("InquiryListTbl")) Is Nothing) Then
                MyBase.Tables.Add(New InquiryListTblDataTable(ds.Tables("InquiryListTbl")))
            End If
            If (Not (ds.Tables("InquiryStatusTbl")) Is Nothing) Then
                MyBase.Tables.Add(New InquiryStatusTblDataTable(ds.Tables("InquiryStatusTbl")))
            End If
            If (Not (ds.Tables("ItemAddons")) Is Nothing) Then
                MyBase.Tables.Add(New ItemAddonsDataTable(ds.Tables("ItemAddons")))
            End If
            If (Not (ds.Tables("BatchAutoGen")) Is Nothing) Then
                MyBase.Tables.Add(New BatchAutoGenDataTable(ds.Tables("BatchAutoGen")))
            End If
            If (Not (ds.Tables("KOTStatusTBL")) Is Nothing) Then
                MyBase.Tables.Add(New KOTStatusTBLDataTable(ds.Tables("KOTStatusTBL")))
            End If
            If (Not (ds.Tables("PRAttendanceTBL")) Is Nothing) Then
                MyBase.Tables.Add(New PRAttendanceTBLDataTable(ds.Tables("PRAttendanceTBL")))
            End If
            If (Not (ds.Tables("PREmployeeTBL")) Is Nothing) Then
                MyBase.Tables.Add(New PREmployeeTBLDataTable(ds.Tables("PREmployeeTBL")))
            End If
            If (Not (ds.Tables("StockOrderRequest")) Is Nothing) Then
                MyBase.Tables.Add(New StockOrderRequestDataTable(ds.Tables("StockOrderRequest")))
            End If
            If (Not (ds.Tables("DaySummaryCategory")) Is Nothing) Then
                MyBase.Tables.Add(New DaySummaryCategoryDataTable(ds.Tables("DaySummaryCategory")))
            End If
            If (Not (ds.Tables("DaySummaryItem")) Is Nothing) Then
                MyBase.Tables.Add(New DaySummaryItemDataTable(ds.Tables("DaySummaryItem")))
            End If
            If (Not (ds.Tables("ChartOfAccounts")) Is Nothing) Then
                MyBase.Tables.Add(New ChartOfAccountsDataTable(ds.Tables("ChartOfAccounts")))
            End If
            If (Not (ds.Tables("Shifts")) Is Nothing) Then
                MyBase.Tables.Add(New ShiftsDataTable(ds.Tables("Shifts")))
            End If
            If (Not (ds.Tables("OrderTBL")) Is Nothing) Then
                MyBase.Tables.Add(New OrderTBLDataTable(ds.Tables("OrderTBL")))
            End If
            If (Not (ds.Tables("YearEndBalanceTBL")) Is Nothing) Then
                MyBase.Tables.Add(New YearEndBalanceTBLDataTable(ds.Tables("YearEndBalanceTBL")))
            End If
            If (Not (ds.Tables("FinancialYearTBL")) Is Nothing) Then
                MyBase.Tables.Add(New FinancialYearTBLDataTable(ds.Tables("FinancialYearTBL")))
            End If
            If (Not (ds.Tables("FTP_Tbl")) Is Nothing) Then
                MyBase.Tables.Add(New FTP_TblDataTable(ds.Tables("FTP_Tbl")))
            End If
            If (Not (ds.Tables("WIPStages")) Is Nothing) Then
                MyBase.Tables.Add(New WIPStagesDataTable(ds.Tables("WIPStages")))
            End If
            If (Not (ds.Tables("PandLVerticalTBL")) Is Nothing) Then
                MyBase.Tables.Add(New PandLVerticalTBLDataTable(ds.Tables("PandLVerticalTBL")))
            End If
            If (Not (ds.Tables("ShiftTenderTbl")) Is Nothing) Then
                MyBase.Tables.Add(New ShiftTenderTblDataTable(ds.Tables("ShiftTenderTbl")))
            End If
            If (Not (ds.Tables("WIPCategoryHead")) Is Nothing) Then
                MyBase.Tables.Add(New WIPCategoryHeadDataTable(ds.Tables("WIPCategoryHead")))
            End If
            If (Not (ds.Tables("BalanceSheetVerticalTBL")) Is Nothing) Then
                MyBase.Tables.Add(New BalanceSheetVerticalTBLDataTable(ds.Tables("BalanceSheetVerticalTBL")))
            End If
            If (Not (ds.Tables("AMCTBL")) Is Nothing) Then
                MyBase.Tables.Add(New AMCTBLDataTable(ds.Tables("AMCTBL")))
            End If
            If (Not (ds.Tables("PaymentFileTBL")) Is Nothing) Then
                MyBase.Tables.Add(New PaymentFileTBLDataTable(ds.Tables("PaymentFileTBL")))
            End If
            If (Not (ds.Tables("WIPNotes")) Is Nothing) Then
                MyBase.Tables.Add(New WIPNotesDataTable(ds.Tables("WIPNotes")))
            End If
            If (Not (ds.Tables("KOT_OrderSectionHead")) Is Nothing) Then
                MyBase.Tables.Add(New KOT_OrderSectionHeadDataTable(ds.Tables("KOT_OrderSectionHead")))
            End If
            If (Not (ds.Tables("KOT_OrdersV2")) Is Nothing) Then
                MyBase.Tables.Add(New KOT_OrdersV2DataTable(ds.Tables("KOT_OrdersV2")))
            End If
            If (Not (ds.Tables("KOT_Items")) Is Nothing) Then
                MyBase.Tables.Add(New KOT_ItemsDataTable(ds.Tables("KOT_Items")))
            End If
            If (Not (ds.Tables("ItemMasterEnable")) Is Nothing) Then
                MyBase.Tables.Add(New ItemMasterEnableDataTable(ds.Tables("ItemMasterEnable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
End Class
