#pragma warning disable 1591

namespace DordaFen {
    public partial class DordaFenDBDataSet : global::System.Data.DataSet {
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        internal void InitVars(bool initTable) {
            this.tableAccountGroupHead = ((DordaFenDBDataSet.AccountGroupHeadDataTable)(base.Tables["AccountGroupHead"]));
            if ((initTable == true)) {
                if ((this.tableAccountGroupHead != null)) {
                    this.tableAccountGroupHead.InitVars();
                }
            }
            this.tableAccountUndersTbl = ((DordaFenDBDataSet.AccountUndersTblDataTable)(base.Tables["AccountUndersTbl"]));
            if ((initTable == true)) {
                if ((this.tableAccountUndersTbl != null)) {
                    this.tableAccountUndersTbl.InitVars();
                }
            }
            this.tableAccTBtbl = ((DordaFenDBDataSet.AccTBtblDataTable)(base.Tables["AccTBtbl"]));
            if ((initTable == true)) {
                if ((this.tableAccTBtbl != null)) {
                    this.tableAccTBtbl.InitVars();
                }
            }
            this.tableAreaPartyTBL = ((DordaFenDBDataSet.AreaPartyTBLDataTable)(base.Tables["AreaPartyTBL"]));
            if ((initTable == true)) {
                if ((this.tableAreaPartyTBL != null)) {
                    this.tableAreaPartyTBL.InitVars();
                }
            }
            this.tableAttachDocTbl = ((DordaFenDBDataSet.AttachDocTblDataTable)(base.Tables["AttachDocTbl"]));
            if ((initTable == true)) {
                if ((this.tableAttachDocTbl != null)) {
                    this.tableAttachDocTbl.InitVars();
                }
            }
            this.tableBatchHead = ((DordaFenDBDataSet.BatchHeadDataTable)(base.Tables["BatchHead"]));
            if ((initTable == true)) {
                if ((this.tableBatchHead != null)) {
                    this.tableBatchHead.InitVars();
                }
            }
            this.tableBranchHeadTbl = ((DordaFenDBDataSet.BranchHeadTblDataTable)(base.Tables["BranchHeadTbl"]));
            if ((initTable == true)) {
                if ((this.tableBranchHeadTbl != null)) {
                    this.tableBranchHeadTbl.InitVars();
                }
            }
            this.tableBudgetAssign = ((DordaFenDBDataSet.BudgetAssignDataTable)(base.Tables["BudgetAssign"]));
            if ((initTable == true)) {
                if ((this.tableBudgetAssign != null)) {
                    this.tableBudgetAssign.InitVars();
                }
            }
            this.tableBudgetMain = ((DordaFenDBDataSet.BudgetMainDataTable)(base.Tables["BudgetMain"]));
            if ((initTable == true)) {
                if ((this.tableBudgetMain != null)) {
                    this.tableBudgetMain.InitVars();
                }
            }
            this.tableBVSettle = ((DordaFenDBDataSet.BVSettleDataTable)(base.Tables["BVSettle"]));
            if ((initTable == true)) {
                if ((this.tableBVSettle != null)) {
                    this.tableBVSettle.InitVars();
                }
            }
            this.tableCategoryHead = ((DordaFenDBDataSet.CategoryHeadDataTable)(base.Tables["CategoryHead"]));
            if ((initTable == true)) {
                if ((this.tableCategoryHead != null)) {
                    this.tableCategoryHead.InitVars();
                }
            }
            this.tableCompanyTBL = ((DordaFenDBDataSet.CompanyTBLDataTable)(base.Tables["CompanyTBL"]));
            if ((initTable == true)) {
                if ((this.tableCompanyTBL != null)) {
                    this.tableCompanyTBL.InitVars();
                }
            }
            this.tableCusTAndC = ((DordaFenDBDataSet.CusTAndCDataTable)(base.Tables["CusTAndC"]));
            if ((initTable == true)) {
                if ((this.tableCusTAndC != null)) {
                    this.tableCusTAndC.InitVars();
                }
            }
            this.tableDBverTBL = ((DordaFenDBDataSet.DBverTBLDataTable)(base.Tables["DBverTBL"]));
            if ((initTable == true)) {
                if ((this.tableDBverTBL != null)) {
                    this.tableDBverTBL.InitVars();
                }
            }
            this.tableERG = ((DordaFenDBDataSet.ERGDataTable)(base.Tables["ERG"]));
            if ((initTable == true)) {
                if ((this.tableERG != null)) {
                    this.tableERG.InitVars();
                }
            }
            this.tableItemDescription = ((DordaFenDBDataSet.ItemDescriptionDataTable)(base.Tables["ItemDescription"]));
            if ((initTable == true)) {
                if ((this.tableItemDescription != null)) {
                    this.tableItemDescription.InitVars();
                }
            }
            this.tableItemGroupTbl = ((DordaFenDBDataSet.ItemGroupTblDataTable)(base.Tables["ItemGroupTbl"]));
            if ((initTable == true)) {
                if ((this.tableItemGroupTbl != null)) {
                    this.tableItemGroupTbl.InitVars();
                }
            }
            this.tableItemHeadTbl = ((DordaFenDBDataSet.ItemHeadTblDataTable)(base.Tables["ItemHeadTbl"]));
            if ((initTable == true)) {
                if ((this.tableItemHeadTbl != null)) {
                    this.tableItemHeadTbl.InitVars();
                }
            }
            this.tableLedgerHeadTbl = ((DordaFenDBDataSet.LedgerHeadTblDataTable)(base.Tables["LedgerHeadTbl"]));
            if ((initTable == true)) {
                if ((this.tableLedgerHeadTbl != null)) {
                    this.tableLedgerHeadTbl.InitVars();
                }
            }
            this.tableLedgerMainTBL = ((DordaFenDBDataSet.LedgerMainTBLDataTable)(base.Tables["LedgerMainTBL"]));
            if ((initTable == true)) {
                if ((this.tableLedgerMainTBL != null)) {
                    this.tableLedgerMainTBL.InitVars();
                }
            }
            this.tableLedgerVoucherTBL = ((DordaFenDBDataSet.LedgerVoucherTBLDataTable)(base.Tables["LedgerVoucherTBL"]));
            if ((initTable == true)) {
                if ((this.tableLedgerVoucherTBL != null)) {
                    this.tableLedgerVoucherTBL.InitVars();
                }
            }
            this.tableManufacturerTbl = ((DordaFenDBDataSet.ManufacturerTblDataTable)(base.Tables["ManufacturerTbl"]));
            if ((initTable == true)) {
                if ((this.tableManufacturerTbl != null)) {
                    this.tableManufacturerTbl.InitVars();
                }
            }
            this.tableNotesTBL = ((DordaFenDBDataSet.NotesTBLDataTable)(base.Tables["NotesTBL"]));
            if ((initTable == true)) {
                if ((this.tableNotesTBL != null)) {
                    this.tableNotesTBL.InitVars();
                }
            }
            this.tablePayRoll = ((DordaFenDBDataSet.PayRollDataTable)(base.Tables["PayRoll"]));
            if ((initTable == true)) {
                if ((this.tablePayRoll != null)) {
                    this.tablePayRoll.InitVars();
                }
            }
            this.tableProjectHead = ((DordaFenDBDataSet.ProjectHeadDataTable)(base.Tables["ProjectHead"]));
            if ((initTable == true)) {
                if ((this.tableProjectHead != null)) {
                    this.tableProjectHead.InitVars();
                }
            }
            this.tableRackHeadTbl = ((DordaFenDBDataSet.RackHeadTblDataTable)(base.Tables["RackHeadTbl"]));
            if ((initTable == true)) {
                if ((this.tableRackHeadTbl != null)) {
                    this.tableRackHeadTbl.InitVars();
                }
            }
            this.tableReminder = ((DordaFenDBDataSet.ReminderDataTable)(base.Tables["Reminder"]));
            if ((initTable == true)) {
                if ((this.tableReminder != null)) {
                    this.tableReminder.InitVars();
                }
            }
            this.tableReportTittle = ((DordaFenDBDataSet.ReportTittleDataTable)(base.Tables["ReportTittle"]));
            if ((initTable == true)) {
                if ((this.tableReportTittle != null)) {
                    this.tableReportTittle.InitVars();
                }
            }
            this.tableStockLocationHead = ((DordaFenDBDataSet.StockLocationHeadDataTable)(base.Tables["StockLocationHead"]));
            if ((initTable == true)) {
                if ((this.tableStockLocationHead != null)) {
                    this.tableStockLocationHead.InitVars();
                }
            }
            this.tableTaxHeadTbl = ((DordaFenDBDataSet.TaxHeadTblDataTable)(base.Tables["TaxHeadTbl"]));
            if ((initTable == true)) {
                if ((this.tableTaxHeadTbl != null)) {
                    this.tableTaxHeadTbl.InitVars();
                }
            }
            this.tableTransactionSingleTBL = ((DordaFenDBDataSet.TransactionSingleTBLDataTable)(base.Tables["TransactionSingleTBL"]));
            if ((initTable == true)) {
                if ((this.tableTransactionSingleTBL != null)) {
                    this.tableTransactionSingleTBL.InitVars();
                }
            }
            this.tableTransactionsTBL = ((DordaFenDBDataSet.TransactionsTBLDataTable)(base.Tables["TransactionsTBL"]));
            if ((initTable == true)) {
                if ((this.tableTransactionsTBL != null)) {
                    this.tableTransactionsTBL.InitVars();
                }
            }
            this.tableTransactioRpdWidth = ((DordaFenDBDataSet.TransactioRpdWidthDataTable)(base.Tables["TransactioRpdWidth"]));
            if ((initTable == true)) {
                if ((this.tableTransactioRpdWidth != null)) {
                    this.tableTransactioRpdWidth.InitVars();
                }
            }
            this.tableUnitConvertionHead = ((DordaFenDBDataSet.UnitConvertionHeadDataTable)(base.Tables["UnitConvertionHead"]));
            if ((initTable == true)) {
                if ((this.tableUnitConvertionHead != null)) {
                    this.tableUnitConvertionHead.InitVars();
                }
            }
            this.tableUnitTbl = ((DordaFenDBDataSet.UnitTblDataTable)(base.Tables["UnitTbl"]));
            if ((initTable == true)) {
                if ((this.tableUnitTbl != null)) {
                    this.tableUnitTbl.InitVars();
                }
            }
            this.tableUserAcc2 = ((DordaFenDBDataSet.UserAcc2DataTable)(base.Tables["UserAcc2"]));
            if ((initTable == true)) {
                if ((this.tableUserAcc2 != null)) {
                    this.tableUserAcc2.InitVars();
                }
            }
            this.tableUsrPrmiss = ((DordaFenDBDataSet.UsrPrmissDataTable)(base.Tables["UsrPrmiss"]));
            if ((initTable == true)) {
                if ((this.tableUsrPrmiss != null)) {
                    this.tableUsrPrmiss.InitVars();
                }
            }
            this.tableVoucherSettingTBL = ((DordaFenDBDataSet.VoucherSettingTBLDataTable)(base.Tables["VoucherSettingTBL"]));
            if ((initTable == true)) {
                if ((this.tableVoucherSettingTBL != null)) {
                    this.tableVoucherSettingTBL.InitVars();
                }
            }
            this.tableDataEntryUpd = ((DordaFenDBDataSet.DataEntryUpdDataTable)(base.Tables["DataEntryUpd"]));
            if ((initTable == true)) {
                if ((this.tableDataEntryUpd != null)) {
                    this.tableDataEntryUpd.InitVars();
                }
            }
            this.tableSMSSettingsTBL = ((DordaFenDBDataSet.SMSSettingsTBLDataTable)(base.Tables["SMSSettingsTBL"]));
            if ((initTable == true)) {
                if ((this.tableSMSSettingsTBL != null)) {
                    this.tableSMSSettingsTBL.InitVars();
                }
            }
            this.tableSMSStoreTBL = ((DordaFenDBDataSet.SMSStoreTBLDataTable)(base.Tables["SMSStoreTBL"]));
            if ((initTable == true)) {
                if ((this.tableSMSStoreTBL != null)) {
                    this.tableSMSStoreTBL.InitVars();
                }
            }
            this.tableTaxCategoryHead = ((DordaFenDBDataSet.TaxCategoryHeadDataTable)(base.Tables["TaxCategoryHead"]));
            if ((initTable == true)) {
                if ((this.tableTaxCategoryHead != null)) {
                    this.tableTaxCategoryHead.InitVars();
                }
            }
            this.tableCurrencyHead = ((DordaFenDBDataSet.CurrencyHeadDataTable)(base.Tables["CurrencyHead"]));
            if ((initTable == true)) {
                if ((this.tableCurrencyHead != null)) {
                    this.tableCurrencyHead.InitVars();
                }
            }
            this.tableActivityMonitor2 = ((DordaFenDBDataSet.ActivityMonitor2DataTable)(base.Tables["ActivityMonitor2"]));
            if ((initTable == true)) {
                if ((this.tableActivityMonitor2 != null)) {
                    this.tableActivityMonitor2.InitVars();
                }
            }
            this.tableProfitMarginTBL = ((DordaFenDBDataSet.ProfitMarginTBLDataTable)(base.Tables["ProfitMarginTBL"]));
            if ((initTable == true)) {
                if ((this.tableProfitMarginTBL != null)) {
                    this.tableProfitMarginTBL.InitVars();
                }
            }
            this.tableBarcodeImageTbl = ((DordaFenDBDataSet.BarcodeImageTblDataTable)(base.Tables["BarcodeImageTbl"]));
            if ((initTable == true)) {
                if ((this.tableBarcodeImageTbl != null)) {
                    this.tableBarcodeImageTbl.InitVars();
                }
            }
            this.tableCountryListTBL = ((DordaFenDBDataSet.CountryListTBLDataTable)(base.Tables["CountryListTBL"]));
            if ((initTable == true)) {
                if ((this.tableCountryListTBL != null)) {
                    this.tableCountryListTBL.InitVars();
                }
            }
            this.tableStateListTBL = ((DordaFenDBDataSet.StateListTBLDataTable)(base.Tables["StateListTBL"]));
            if ((initTable == true)) {
                if ((this.tableStateListTBL != null)) {
                    this.tableStateListTBL.InitVars();
                }
            }
            this.tableSerialsTBL = ((DordaFenDBDataSet.SerialsTBLDataTable)(base.Tables["SerialsTBL"]));
            if ((initTable == true)) {
                if ((this.tableSerialsTBL != null)) {
                    this.tableSerialsTBL.InitVars();
                }
            }
            this.tableItemHeadSettings = ((DordaFenDBDataSet.ItemHeadSettingsDataTable)(base.Tables["ItemHeadSettings"]));
            if ((initTable == true)) {
                if ((this.tableItemHeadSettings != null)) {
                    this.tableItemHeadSettings.InitVars();
                }
            }
            this.tableSerialsLedTBL = ((DordaFenDBDataSet.SerialsLedTBLDataTable)(base.Tables["SerialsLedTBL"]));
            if ((initTable == true)) {
                if ((this.tableSerialsLedTBL != null)) {
                    this.tableSerialsLedTBL.InitVars();
                }
            }
            this.tableProjectItemHead = ((DordaFenDBDataSet.ProjectItemHeadDataTable)(base.Tables["ProjectItemHead"]));
            if ((initTable == true)) {
                if ((this.tableProjectItemHead != null)) {
                    this.tableProjectItemHead.InitVars();
                }
            }
            this.tableTaxSummaryTBL = ((DordaFenDBDataSet.TaxSummaryTBLDataTable)(base.Tables["TaxSummaryTBL"]));
            if ((initTable == true)) {
                if ((this.tableTaxSummaryTBL != null)) {
                    this.tableTaxSummaryTBL.InitVars();
                }
            }
            this.tableSMSTemplateTBL = ((DordaFenDBDataSet.SMSTemplateTBLDataTable)(base.Tables["SMSTemplateTBL"]));
            if ((initTable == true)) {
                if ((this.tableSMSTemplateTBL != null)) {
                    this.tableSMSTemplateTBL.InitVars();
                }
            }
            this.tableVoucherNamesTBL = ((DordaFenDBDataSet.VoucherNamesTBLDataTable)(base.Tables["VoucherNamesTBL"]));
            if ((initTable == true)) {
                if ((this.tableVoucherNamesTBL != null)) {
                    this.tableVoucherNamesTBL.InitVars();
                }
            }
            this.tableSectionsTBL = ((DordaFenDBDataSet.SectionsTBLDataTable)(base.Tables["SectionsTBL"]));
            if ((initTable == true)) {
                if ((this.tableSectionsTBL != null)) {
                    this.tableSectionsTBL.InitVars();
                }
            }
            this.tableProjectLabelsTBL = ((DordaFenDBDataSet.ProjectLabelsTBLDataTable)(base.Tables["ProjectLabelsTBL"]));
            if ((initTable == true)) {
                if ((this.tableProjectLabelsTBL != null)) {
                    this.tableProjectLabelsTBL.InitVars();
                }
            }
            this.tableCounterClossing = ((DordaFenDBDataSet.CounterClossingDataTable)(base.Tables["CounterClossing"]));
            if ((initTable == true)) {
                if ((this.tableCounterClossing != null)) {
                    this.tableCounterClossing.InitVars();
                }
            }
            this.tableCounterTrSummary = ((DordaFenDBDataSet.CounterTrSummaryDataTable)(base.Tables["CounterTrSummary"]));
            if ((initTable == true)) {
                if ((this.tableCounterTrSummary != null)) {
                    this.tableCounterTrSummary.InitVars();
                }
            }
            this.tableCounterUserLogin = ((DordaFenDBDataSet.CounterUserLoginDataTable)(base.Tables["CounterUserLogin"]));
            if ((initTable == true)) {
                if ((this.tableCounterUserLogin != null)) {
                    this.tableCounterUserLogin.InitVars();
                }
            }
            this.tableLedgerAllMain = ((DordaFenDBDataSet.LedgerAllMainDataTable)(base.Tables["LedgerAllMain"]));
            if ((initTable == true)) {
                if ((this.tableLedgerAllMain != null)) {
                    this.tableLedgerAllMain.InitVars();
                }
            }
            this.tableVCRefHead = ((DordaFenDBDataSet.VCRefHeadDataTable)(base.Tables["VCRefHead"]));
            if ((initTable == true)) {
                if ((this.tableVCRefHead != null)) {
                    this.tableVCRefHead.InitVars();
                }
            }
            this.tableCLTraItmRpt = ((DordaFenDBDataSet.CLTraItmRptDataTable)(base.Tables["CLTraItmRpt"]));
            if ((initTable == true)) {
                if ((this.tableCLTraItmRpt != null)) {
                    this.tableCLTraItmRpt.InitVars();
                }
            }
            this.tableCLTraSingleRpt = ((DordaFenDBDataSet.CLTraSingleRptDataTable)(base.Tables["CLTraSingleRpt"]));
            if ((initTable == true)) {
                if ((this.tableCLTraSingleRpt != null)) {
                    this.tableCLTraSingleRpt.InitVars();
                }
            }
            this.tableStkRptWidthRp = ((DordaFenDBDataSet.StkRptWidthRpDataTable)(base.Tables["StkRptWidthRp"]));
            if ((initTable == true)) {
                if ((this.tableStkRptWidthRp != null)) {
                    this.tableStkRptWidthRp.InitVars();
                }
            }
            this.tablePartyData = ((DordaFenDBDataSet.PartyDataDataTable)(base.Tables["PartyData"]));
            if ((initTable == true)) {
                if ((this.tablePartyData != null)) {
                    this.tablePartyData.InitVars();
                }
            }
            this.tableSummarisedTraItmRpt = ((DordaFenDBDataSet.SummarisedTraItmRptDataTable)(base.Tables["SummarisedTraItmRpt"]));
            if ((initTable == true)) {
                if ((this.tableSummarisedTraItmRpt != null)) {
                    this.tableSummarisedTraItmRpt.InitVars();
                }
            }
            this.tableSummariseSingleRpt = ((DordaFenDBDataSet.SummariseSingleRptDataTable)(base.Tables["SummariseSingleRpt"]));
            if ((initTable == true)) {
                if ((this.tableSummariseSingleRpt != null)) {
                    this.tableSummariseSingleRpt.InitVars();
                }
            }
            this.tableOrderMgmt = ((DordaFenDBDataSet.OrderMgmtDataTable)(base.Tables["OrderMgmt"]));
            if ((initTable == true)) {
                if ((this.tableOrderMgmt != null)) {
                    this.tableOrderMgmt.InitVars();
                }
            }
            this.tablePandLAccount = ((DordaFenDBDataSet.PandLAccountDataTable)(base.Tables["PandLAccount"]));
            if ((initTable == true)) {
                if ((this.tablePandLAccount != null)) {
                    this.tablePandLAccount.InitVars();
                }
            }
            this.tableTradingAccount = ((DordaFenDBDataSet.TradingAccountDataTable)(base.Tables["TradingAccount"]));
            if ((initTable == true)) {
                if ((this.tableTradingAccount != null)) {
                    this.tableTradingAccount.InitVars();
                }
            }
            this.tablePhysicalInventoryRegister = ((DordaFenDBDataSet.PhysicalInventoryRegisterDataTable)(base.Tables["PhysicalInventoryRegister"]));
            if ((initTable == true)) {
                if ((this.tablePhysicalInventoryRegister != null)) {
                    this.tablePhysicalInventoryRegister.InitVars();
                }
            }
            this.tableBalanceSheetAssets = ((DordaFenDBDataSet.BalanceSheetAssetsDataTable)(base.Tables["BalanceSheetAssets"]));
            if ((initTable == true)) {
                if ((this.tableBalanceSheetAssets != null)) {
                    this.tableBalanceSheetAssets.InitVars();
                }
            }
            this.tableBalanceSheetLiabilities = ((DordaFenDBDataSet.BalanceSheetLiabilitiesDataTable)(base.Tables["BalanceSheetLiabilities"]));
            if ((initTable == true)) {
                if ((this.tableBalanceSheetLiabilities != null)) {
                    this.tableBalanceSheetLiabilities.InitVars();
                }
            }
            this.tableMOPSummary = ((DordaFenDBDataSet.MOPSummaryDataTable)(base.Tables["MOPSummary"]));
            if ((initTable == true)) {
                if ((this.tableMOPSummary != null)) {
                    this.tableMOPSummary.InitVars();
                }
            }
            this.tableMOPBankSummary = ((DordaFenDBDataSet.MOPBankSummaryDataTable)(base.Tables["MOPBankSummary"]));
            if ((initTable == true)) {
                if ((this.tableMOPBankSummary != null)) {
                    this.tableMOPBankSummary.InitVars();
                }
            }
            this.tableMOPCreditSummary = ((DordaFenDBDataSet.MOPCreditSummaryDataTable)(base.Tables["MOPCreditSummary"]));
            if ((initTable == true)) {
                if ((this.tableMOPCreditSummary != null)) {
                    this.tableMOPCreditSummary.InitVars();
                }
            }
            this.tableMOPEmployeeSummary = ((DordaFenDBDataSet.MOPEmployeeSummaryDataTable)(base.Tables["MOPEmployeeSummary"]));
            if ((initTable == true)) {
                if ((this.tableMOPEmployeeSummary != null)) {
                    this.tableMOPEmployeeSummary.InitVars();
                }
            }
            this.tableMOPUserSummary = ((DordaFenDBDataSet.MOPUserSummaryDataTable)(base.Tables["MOPUserSummary"]));
            if ((initTable == true)) {
                if ((this.tableMOPUserSummary != null)) {
                    this.tableMOPUserSummary.InitVars();
                }
            }
            this.tableZPOSReport = ((DordaFenDBDataSet.ZPOSReportDataTable)(base.Tables["ZPOSReport"]));
            if ((initTable == true)) {
                if ((this.tableZPOSReport != null)) {
                    this.tableZPOSReport.InitVars();
                }
            }
            this.tableAlternativeItems = ((DordaFenDBDataSet.AlternativeItemsDataTable)(base.Tables["AlternativeItems"]));
            if ((initTable == true)) {
                if ((this.tableAlternativeItems != null)) {
                    this.tableAlternativeItems.InitVars();
                }
            }
            this.tableInquiryListTbl = ((DordaFenDBDataSet.InquiryListTblDataTable)(base.Tables["InquiryListTbl"]));
            if ((initTable == true)) {
                if ((this.tableInquiryListTbl != null)) {
                    this.tableInquiryListTbl.InitVars();
                }
            }
            this.tableInquiryStatusTbl = ((DordaFenDBDataSet.InquiryStatusTblDataTable)(base.Tables["InquiryStatusTbl"]));
            if ((initTable == true)) {
                if ((this.tableInquiryStatusTbl != null)) {
                    this.tableInquiryStatusTbl.InitVars();
                }
            }
            this.tableItemAddons = ((DordaFenDBDataSet.ItemAddonsDataTable)(base.Tables["ItemAddons"]));
            if ((initTable == true)) {
                if ((this.tableItemAddons != null)) {
                    this.tableItemAddons.InitVars();
                }
            }
            this.tableBatchAutoGen = ((DordaFenDBDataSet.BatchAutoGenDataTable)(base.Tables["BatchAutoGen"]));
            if ((initTable == true)) {
                if ((this.tableBatchAutoGen != null)) {
                    this.tableBatchAutoGen.InitVars();
                }
            }
            this.tableKOTStatusTBL = ((DordaFenDBDataSet.KOTStatusTBLDataTable)(base.Tables["KOTStatusTBL"]));
            if ((initTable == true)) {
                if ((this.tableKOTStatusTBL != null)) {
                    this.tableKOTStatusTBL.InitVars();
                }
            }
            this.tablePRAttendanceTBL = ((DordaFenDBDataSet.PRAttendanceTBLDataTable)(base.Tables["PRAttendanceTBL"]));
            if ((initTable == true)) {
                if ((this.tablePRAttendanceTBL != null)) {
                    this.tablePRAttendanceTBL.InitVars();
                }
            }
            this.tablePREmployeeTBL = ((DordaFenDBDataSet.PREmployeeTBLDataTable)(base.Tables["PREmployeeTBL"]));
            if ((initTable == true)) {
                if ((this.tablePREmployeeTBL != null)) {
                    this.tablePREmployeeTBL.InitVars();
                }
            }
            this.tableStockOrderRequest = ((DordaFenDBDataSet.StockOrderRequestDataTable)(base.Tables["StockOrderRequest"]));
            if ((initTable == true)) {
                if ((this.tableStockOrderRequest != null)) {
                    this.tableStockOrderRequest.InitVars();
                }
            }
            this.tableDaySummaryCategory = ((DordaFenDBDataSet.DaySummaryCategoryDataTable)(base.Tables["DaySummaryCategory"]));
            if ((initTable == true)) {
                if ((this.tableDaySummaryCategory != null)) {
                    this.tableDaySummaryCategory.InitVars();
                }
            }
            this.tableDaySummaryItem = ((DordaFenDBDataSet.DaySummaryItemDataTable)(base.Tables["DaySummaryItem"]));
            if ((initTable == true)) {
                if ((this.tableDaySummaryItem != null)) {
                    this.tableDaySummaryItem.InitVars();
                }
            }
            this.tableChartOfAccounts = ((DordaFenDBDataSet.ChartOfAccountsDataTable)(base.Tables["ChartOfAccounts"]));
            if ((initTable == true)) {
                if ((this.tableChartOfAccounts != null)) {
                    this.tableChartOfAccounts.InitVars();
                }
            }
            this.tableShifts = ((DordaFenDBDataSet.ShiftsDataTable)(base.Tables["Shifts"]));
            if ((initTable == true)) {
                if ((this.tableShifts != null)) {
                    this.tableShifts.InitVars();
                }
            }
            this.tableOrderTBL = ((DordaFenDBDataSet.OrderTBLDataTable)(base.Tables["OrderTBL"]));
            if ((initTable == true)) {
                if ((this.tableOrderTBL != null)) {
                    this.tableOrderTBL.InitVars();
                }
            }
            this.tableYearEndBalanceTBL = ((DordaFenDBDataSet.YearEndBalanceTBLDataTable)(base.Tables["YearEndBalanceTBL"]));
            if ((initTable == true)) {
                if ((this.tableYearEndBalanceTBL != null)) {
                    this.tableYearEndBalanceTBL.InitVars();
                }
            }
            this.tableFinancialYearTBL = ((DordaFenDBDataSet.FinancialYearTBLDataTable)(base.Tables["FinancialYearTBL"]));
            if ((initTable == true)) {
                if ((this.tableFinancialYearTBL != null)) {
                    this.tableFinancialYearTBL.InitVars();
                }
            }
            this.tableFTP_Tbl = ((DordaFenDBDataSet.FTP_TblDataTable)(base.Tables["FTP_Tbl"]));
            if ((initTable == true)) {
                if ((this.tableFTP_Tbl != null)) {
                    this.tableFTP_Tbl.InitVars();
                }
            }
            this.tableWIPStages = ((DordaFenDBDataSet.WIPStagesDataTable)(base.Tables["WIPStages"]));
            if ((initTable == true)) {
                if ((this.tableWIPStages != null)) {
                    this.tableWIPStages.InitVars();
                }
            }
            this.tablePandLVerticalTBL = ((DordaFenDBDataSet.PandLVerticalTBLDataTable)(base.Tables["PandLVerticalTBL"]));
            if ((initTable == true)) {
                if ((this.tablePandLVerticalTBL != null)) {
                    this.tablePandLVerticalTBL.InitVars();
                }
            }
            this.tableShiftTenderTbl = ((DordaFenDBDataSet.ShiftTenderTblDataTable)(base.Tables["ShiftTenderTbl"]));
            if ((initTable == true)) {
                if ((this.tableShiftTenderTbl != null)) {
                    this.tableShiftTenderTbl.InitVars();
                }
            }
            this.tableWIPCategoryHead = ((DordaFenDBDataSet.WIPCategoryHeadDataTable)(base.Tables["WIPCategoryHead"]));
            if ((initTable == true)) {
                if ((this.tableWIPCategoryHead != null)) {
                    this.tableWIPCategoryHead.InitVars();
                }
            }
            this.tableBalanceSheetVerticalTBL = ((DordaFenDBDataSet.BalanceSheetVerticalTBLDataTable)(base.Tables["BalanceSheetVerticalTBL"]));
            if ((initTable == true)) {
                if ((this.tableBalanceSheetVerticalTBL != null)) {
                    this.tableBalanceSheetVerticalTBL.InitVars();
                }
            }
            this.tableAMCTBL = ((DordaFenDBDataSet.AMCTBLDataTable)(base.Tables["AMCTBL"]));
            if ((initTable == true)) {
                if ((this.tableAMCTBL != null)) {
                    this.tableAMCTBL.InitVars();
                }
            }
            this.tablePaymentFileTBL = ((DordaFenDBDataSet.PaymentFileTBLDataTable)(base.Tables["PaymentFileTBL"]));
            if ((initTable == true)) {
                if ((this.tablePaymentFileTBL != null)) {
                    this.tablePaymentFileTBL.InitVars();
                }
            }
        }
    }
}

#pragma warning restore 1591
