namespace DordaFen.DordaFenDBDataSetTableAdapters {
    
    public partial class TableAdapterManager {
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        public int TableAdapterInstanceCount {
            get {
                int count = 0;
                if ((this._accountGroupHeadTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._accountUndersTblTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._accTBtblTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._areaPartyTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._attachDocTblTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._batchHeadTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._branchHeadTblTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._budgetAssignTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._budgetMainTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._bVSettleTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._categoryHeadTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._companyTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._cusTAndCTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._dBverTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._eRGTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._itemDescriptionTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._itemGroupTblTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._itemHeadTblTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._ledgerHeadTblTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._ledgerMainTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._ledgerVoucherTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._manufacturerTblTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._notesTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._payRollTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._projectHeadTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._rackHeadTblTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._reminderTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._reportTittleTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._stockLocationHeadTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._taxHeadTblTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._transactionSingleTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._transactionsTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._transactioRpdWidthTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._unitConvertionHeadTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._unitTblTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._userAcc2TableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._usrPrmissTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._voucherSettingTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._dataEntryUpdTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._sMSSettingsTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._sMSStoreTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._taxCategoryHeadTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._currencyHeadTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._activityMonitor2TableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._profitMarginTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._barcodeImageTblTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._countryListTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._stateListTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._serialsTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._itemHeadSettingsTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._serialsLedTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._projectItemHeadTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._taxSummaryTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._sMSTemplateTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._voucherNamesTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._sectionsTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._projectLabelsTBLTableAdapter != null)) {
                    count = (count + 1);
                }
                if ((this._counterClossingTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._counterTrSummaryTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._counterUserLoginTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._ledgerAllMainTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._vCRefHeadTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._cLTraItmRptTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._cLTraSingleRptTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._stkRptWidthRpTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._partyDataTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._summarisedTraItmRptTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._summariseSingleRptTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._orderMgmtTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._pandLAccountTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._tradingAccountTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._physicalInventoryRegisterTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._balanceSheetAssetsTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._balanceSheetLiabilitiesTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._mOPSummaryTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._mOPBankSummaryTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._mOPCreditSummaryTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._mOPEmployeeSummaryTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._mOPUserSummaryTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._zPOSReportTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._alternativeItemsTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._inquiryListTblTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._inquiryStatusTblTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._itemAddonsTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._batchAutoGenTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._kOTStatusTBLTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._pRAttendanceTBLTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._pREmployeeTBLTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._stockOrderRequestTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._daySummaryCategoryTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._daySummaryItemTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._chartOfAccountsTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._shiftsTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._orderTBLTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._yearEndBalanceTBLTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._financialYearTBLTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._fTP_TblTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._wIPStagesTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._pandLVerticalTBLTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._shiftTenderTblTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._wIPCategoryHeadTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._balanceSheetVerticalTBLTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._aMCTBLTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._paymentFileTBLTableAdapter != null))
                {
                    count = (count + 1);
                }
                return count;
            }
        }
    }
}
