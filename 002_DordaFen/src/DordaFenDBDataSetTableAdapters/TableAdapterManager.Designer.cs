#pragma warning disable 1591

namespace DordaFen.DordaFenDBDataSetTableAdapters {
    
    
    public partial class TableAdapterManager : global::System.ComponentModel.Component {
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        public global::System.Data.IDbConnection Connection {
            get {
                if ((this._connection != null)) {
                    return this._connection;
                }
                if (((_accountGroupHeadTableAdapter != null) 
                            && (_accountGroupHeadTableAdapter.Connection != null))) {
                    return _accountGroupHeadTableAdapter.Connection;
                }
                if (((_accountUndersTblTableAdapter != null) 
                            && (_accountUndersTblTableAdapter.Connection != null))) {
                    return _accountUndersTblTableAdapter.Connection;
                }
                if (((_accTBtblTableAdapter != null) 
                            && (_accTBtblTableAdapter.Connection != null))) {
                    return _accTBtblTableAdapter.Connection;
                }
                if (((_areaPartyTBLTableAdapter != null) 
                            && (_areaPartyTBLTableAdapter.Connection != null))) {
                    return _areaPartyTBLTableAdapter.Connection;
                }
                if (((_attachDocTblTableAdapter != null) 
                            && (_attachDocTblTableAdapter.Connection != null))) {
                    return _attachDocTblTableAdapter.Connection;
                }
                if (((_batchHeadTableAdapter != null) 
                            && (_batchHeadTableAdapter.Connection != null))) {
                    return _batchHeadTableAdapter.Connection;
                }
                if (((_branchHeadTblTableAdapter != null) 
                            && (_branchHeadTblTableAdapter.Connection != null))) {
                    return _branchHeadTblTableAdapter.Connection;
                }
                if (((_budgetAssignTableAdapter != null) 
                            && (_budgetAssignTableAdapter.Connection != null))) {
                    return _budgetAssignTableAdapter.Connection;
                }
                if (((_budgetMainTableAdapter != null) 
                            && (_budgetMainTableAdapter.Connection != null))) {
                    return _budgetMainTableAdapter.Connection;
                }
                if (((_bVSettleTableAdapter != null) 
                            && (_bVSettleTableAdapter.Connection != null))) {
                    return _bVSettleTableAdapter.Connection;
                }
                if (((_categoryHeadTableAdapter != null) 
                            && (_categoryHeadTableAdapter.Connection != null))) {
                    return _categoryHeadTableAdapter.Connection;
                }
                if (((_companyTBLTableAdapter != null) 
                            && (_companyTBLTableAdapter.Connection != null))) {
                    return _companyTBLTableAdapter.Connection;
                }
                if (((_cusTAndCTableAdapter != null) 
                            && (_cusTAndCTableAdapter.Connection != null))) {
                    return _cusTAndCTableAdapter.Connection;
                }
                if (((_dBverTBLTableAdapter != null) 
                            && (_dBverTBLTableAdapter.Connection != null))) {
                    return _dBverTBLTableAdapter.Connection;
                }
                if (((_eRGTableAdapter != null) 
                            && (_eRGTableAdapter.Connection != null))) {
                    return _eRGTableAdapter.Connection;
                }
                if (((_itemDescriptionTableAdapter != null) 
                            && (_itemDescriptionTableAdapter.Connection != null))) {
                    return _itemDescriptionTableAdapter.Connection;
                }
                if (((_itemGroupTblTableAdapter != null) 
                            && (_itemGroupTblTableAdapter.Connection != null))) {
                    return _itemGroupTblTableAdapter.Connection;
                }
                if (((_itemHeadTblTableAdapter != null) 
                            && (_itemHeadTblTableAdapter.Connection != null))) {
                    return _itemHeadTblTableAdapter.Connection;
                }
                if (((_ledgerHeadTblTableAdapter != null) 
                            && (_ledgerHeadTblTableAdapter.Connection != null))) {
                    return _ledgerHeadTblTableAdapter.Connection;
                }
                if (((_ledgerMainTBLTableAdapter != null) 
                            && (_ledgerMainTBLTableAdapter.Connection != null))) {
                    return _ledgerMainTBLTableAdapter.Connection;
                }
                if (((_ledgerVoucherTBLTableAdapter != null) 
                            && (_ledgerVoucherTBLTableAdapter.Connection != null))) {
                    return _ledgerVoucherTBLTableAdapter.Connection;
                }
                if (((_manufacturerTblTableAdapter != null) 
                            && (_manufacturerTblTableAdapter.Connection != null))) {
                    return _manufacturerTblTableAdapter.Connection;
                }
                if (((_notesTBLTableAdapter != null) 
                            && (_notesTBLTableAdapter.Connection != null))) {
                    return _notesTBLTableAdapter.Connection;
                }
                if (((_payRollTableAdapter != null) 
                            && (_payRollTableAdapter.Connection != null))) {
                    return _payRollTableAdapter.Connection;
                }
                if (((_projectHeadTableAdapter != null) 
                            && (_projectHeadTableAdapter.Connection != null))) {
                    return _projectHeadTableAdapter.Connection;
                }
                if (((_rackHeadTblTableAdapter != null) 
                            && (_rackHeadTblTableAdapter.Connection != null))) {
                    return _rackHeadTblTableAdapter.Connection;
                }
                if (((_reminderTableAdapter != null) 
                            && (_reminderTableAdapter.Connection != null))) {
                    return _reminderTableAdapter.Connection;
                }
                if (((_reportTittleTableAdapter != null) 
                            && (_reportTittleTableAdapter.Connection != null))) {
                    return _reportTittleTableAdapter.Connection;
                }
                if (((_stockLocationHeadTableAdapter != null) 
                            && (_stockLocationHeadTableAdapter.Connection != null))) {
                    return _stockLocationHeadTableAdapter.Connection;
                }
                if (((_taxHeadTblTableAdapter != null) 
                            && (_taxHeadTblTableAdapter.Connection != null))) {
                    return _taxHeadTblTableAdapter.Connection;
                }
                if (((_transactionSingleTBLTableAdapter != null) 
                            && (_transactionSingleTBLTableAdapter.Connection != null))) {
                    return _transactionSingleTBLTableAdapter.Connection;
                }
                if (((_transactionsTBLTableAdapter != null) 
                            && (_transactionsTBLTableAdapter.Connection != null))) {
                    return _transactionsTBLTableAdapter.Connection;
                }
                if (((_transactioRpdWidthTableAdapter != null) 
                            && (_transactioRpdWidthTableAdapter.Connection != null))) {
                    return _transactioRpdWidthTableAdapter.Connection;
                }
                if (((_unitConvertionHeadTableAdapter != null) 
                            && (_unitConvertionHeadTableAdapter.Connection != null))) {
                    return _unitConvertionHeadTableAdapter.Connection;
                }
                if (((_unitTblTableAdapter != null) 
                            && (_unitTblTableAdapter.Connection != null))) {
                    return _unitTblTableAdapter.Connection;
                }
                if (((_userAcc2TableAdapter != null) 
                            && (_userAcc2TableAdapter.Connection != null))) {
                    return _userAcc2TableAdapter.Connection;
                }
                if (((_usrPrmissTableAdapter != null) 
                            && (_usrPrmissTableAdapter.Connection != null))) {
                    return _usrPrmissTableAdapter.Connection;
                }
                if (((_voucherSettingTBLTableAdapter != null) 
                            && (_voucherSettingTBLTableAdapter.Connection != null))) {
                    return _voucherSettingTBLTableAdapter.Connection;
                }
                if (((_dataEntryUpdTableAdapter != null) 
                            && (_dataEntryUpdTableAdapter.Connection != null))) {
                    return _dataEntryUpdTableAdapter.Connection;
                }
                if (((_sMSSettingsTBLTableAdapter != null) 
                            && (_sMSSettingsTBLTableAdapter.Connection != null))) {
                    return _sMSSettingsTBLTableAdapter.Connection;
                }
                if (((_sMSStoreTBLTableAdapter != null) 
                            && (_sMSStoreTBLTableAdapter.Connection != null))) {
                    return _sMSStoreTBLTableAdapter.Connection;
                }
                if (((_taxCategoryHeadTableAdapter != null) 
                            && (_taxCategoryHeadTableAdapter.Connection != null))) {
                    return _taxCategoryHeadTableAdapter.Connection;
                }
                if (((_currencyHeadTableAdapter != null) 
                            && (_currencyHeadTableAdapter.Connection != null))) {
                    return _currencyHeadTableAdapter.Connection;
                }
                if (((_activityMonitor2TableAdapter != null) 
                            && (_activityMonitor2TableAdapter.Connection != null))) {
                    return _activityMonitor2TableAdapter.Connection;
                }
                if (((_profitMarginTBLTableAdapter != null) 
                            && (_profitMarginTBLTableAdapter.Connection != null))) {
                    return _profitMarginTBLTableAdapter.Connection;
                }
                if (((_barcodeImageTblTableAdapter != null) 
                            && (_barcodeImageTblTableAdapter.Connection != null))) {
                    return _barcodeImageTblTableAdapter.Connection;
                }
                if (((_countryListTBLTableAdapter != null) 
                            && (_countryListTBLTableAdapter.Connection != null))) {
                    return _countryListTBLTableAdapter.Connection;
                }
                if (((_stateListTBLTableAdapter != null) 
                            && (_stateListTBLTableAdapter.Connection != null))) {
                    return _stateListTBLTableAdapter.Connection;
                }
                if (((_serialsTBLTableAdapter != null) 
                            && (_serialsTBLTableAdapter.Connection != null))) {
                    return _serialsTBLTableAdapter.Connection;
                }
                if (((_itemHeadSettingsTableAdapter != null) 
                            && (_itemHeadSettingsTableAdapter.Connection != null))) {
                    return _itemHeadSettingsTableAdapter.Connection;
                }
                if (((_serialsLedTBLTableAdapter != null) 
                            && (_serialsLedTBLTableAdapter.Connection != null))) {
                    return _serialsLedTBLTableAdapter.Connection;
                }
                if (((_projectItemHeadTableAdapter != null) 
                            && (_projectItemHeadTableAdapter.Connection != null))) {
                    return _projectItemHeadTableAdapter.Connection;
                }
                if (((_taxSummaryTBLTableAdapter != null) 
                            && (_taxSummaryTBLTableAdapter.Connection != null))) {
                    return _taxSummaryTBLTableAdapter.Connection;
                }
                if (((_sMSTemplateTBLTableAdapter != null) 
                            && (_sMSTemplateTBLTableAdapter.Connection != null))) {
                    return _sMSTemplateTBLTableAdapter.Connection;
                }
                if (((_voucherNamesTBLTableAdapter != null) 
                            && (_voucherNamesTBLTableAdapter.Connection != null))) {
                    return _voucherNamesTBLTableAdapter.Connection;
                }
                if (((_sectionsTBLTableAdapter != null) 
                            && (_sectionsTBLTableAdapter.Connection != null))) {
                    return _sectionsTBLTableAdapter.Connection;
                }
                if (((_projectLabelsTBLTableAdapter != null) 
                            && (_projectLabelsTBLTableAdapter.Connection != null))) {
                    return _projectLabelsTBLTableAdapter.Connection;
                }
                if (((_counterClossingTableAdapter != null) 
                            && (_counterClossingTableAdapter.Connection != null))) {
                    return _counterClossingTableAdapter.Connection;
                }
                if (((_counterTrSummaryTableAdapter != null) 
                            && (_counterTrSummaryTableAdapter.Connection != null))) {
                    return _counterTrSummaryTableAdapter.Connection;
                }
                if (((_counterUserLoginTableAdapter != null) 
                            && (_counterUserLoginTableAdapter.Connection != null))) {
                    return _counterUserLoginTableAdapter.Connection;
                }
                if (((_ledgerAllMainTableAdapter != null) 
                            && (_ledgerAllMainTableAdapter.Connection != null))) {
                    return _ledgerAllMainTableAdapter.Connection;
                }
                if (((_vCRefHeadTableAdapter != null) 
                            && (_vCRefHeadTableAdapter.Connection != null))) {
                    return _vCRefHeadTableAdapter.Connection;
                }
                if (((_cLTraItmRptTableAdapter != null) 
                            && (_cLTraItmRptTableAdapter.Connection != null))) {
                    return _cLTraItmRptTableAdapter.Connection;
                }
                if (((_cLTraSingleRptTableAdapter != null) 
                            && (_cLTraSingleRptTableAdapter.Connection != null))) {
                    return _cLTraSingleRptTableAdapter.Connection;
                }
                if (((_stkRptWidthRpTableAdapter != null) 
                            && (_stkRptWidthRpTableAdapter.Connection != null))) {
                    return _stkRptWidthRpTableAdapter.Connection;
                }
                if (((_partyDataTableAdapter != null) 
                            && (_partyDataTableAdapter.Connection != null))) {
                    return _partyDataTableAdapter.Connection;
                }
                if (((_summarisedTraItmRptTableAdapter != null) 
                            && (_summarisedTraItmRptTableAdapter.Connection != null))) {
                    return _summarisedTraItmRptTableAdapter.Connection;
                }
                if (((_summariseSingleRptTableAdapter != null) 
                            && (_summariseSingleRptTableAdapter.Connection != null))) {
                    return _summariseSingleRptTableAdapter.Connection;
                }
                if (((_orderMgmtTableAdapter != null) 
                            && (_orderMgmtTableAdapter.Connection != null))) {
                    return _orderMgmtTableAdapter.Connection;
                }
                if (((_pandLAccountTableAdapter != null) 
                            && (_pandLAccountTableAdapter.Connection != null))) {
                    return _pandLAccountTableAdapter.Connection;
                }
                if (((_tradingAccountTableAdapter != null) 
                            && (_tradingAccountTableAdapter.Connection != null))) {
                    return _tradingAccountTableAdapter.Connection;
                }
                if (((_physicalInventoryRegisterTableAdapter != null) 
                            && (_physicalInventoryRegisterTableAdapter.Connection != null))) {
                    return _physicalInventoryRegisterTableAdapter.Connection;
                }
                if (((_balanceSheetAssetsTableAdapter != null) 
                            && (_balanceSheetAssetsTableAdapter.Connection != null))) {
                    return _balanceSheetAssetsTableAdapter.Connection;
                }
                if (((_balanceSheetLiabilitiesTableAdapter != null) 
                            && (_balanceSheetLiabilitiesTableAdapter.Connection != null))) {
                    return _balanceSheetLiabilitiesTableAdapter.Connection;
                }
                if (((_mOPSummaryTableAdapter != null) 
                            && (_mOPSummaryTableAdapter.Connection != null))) {
                    return _mOPSummaryTableAdapter.Connection;
                }
                if (((_mOPBankSummaryTableAdapter != null) 
                            && (_mOPBankSummaryTableAdapter.Connection != null))) {
                    return _mOPBankSummaryTableAdapter.Connection;
                }
                if (((_mOPCreditSummaryTableAdapter != null) 
                            && (_mOPCreditSummaryTableAdapter.Connection != null))) {
                    return _mOPCreditSummaryTableAdapter.Connection;
                }
                if (((_mOPEmployeeSummaryTableAdapter != null) 
                            && (_mOPEmployeeSummaryTableAdapter.Connection != null))) {
                    return _mOPEmployeeSummaryTableAdapter.Connection;
                }
                if (((_mOPUserSummaryTableAdapter != null) 
                            && (_mOPUserSummaryTableAdapter.Connection != null))) {
                    return _mOPUserSummaryTableAdapter.Connection;
                }
                if (((_zPOSReportTableAdapter != null) 
                            && (_zPOSReportTableAdapter.Connection != null))) {
                    return _zPOSReportTableAdapter.Connection;
                }
                if (((_alternativeItemsTableAdapter != null) 
                            && (_alternativeItemsTableAdapter.Connection != null))) {
                    return _alternativeItemsTableAdapter.Connection;
                }
                if (((_inquiryListTblTableAdapter != null) 
                            && (_inquiryListTblTableAdapter.Connection != null))) {
                    return _inquiryListTblTableAdapter.Connection;
                }
                if (((_inquiryStatusTblTableAdapter != null) 
                            && (_inquiryStatusTblTableAdapter.Connection != null))) {
                    return _inquiryStatusTblTableAdapter.Connection;
                }
                if (((_itemAddonsTableAdapter != null) 
                            && (_itemAddonsTableAdapter.Connection != null))) {
                    return _itemAddonsTableAdapter.Connection;
                }
                if (((_batchAutoGenTableAdapter != null) 
                            && (_batchAutoGenTableAdapter.Connection != null))) {
                    return _batchAutoGenTableAdapter.Connection;
                }
                if (((_kOTStatusTBLTableAdapter != null) 
                            && (_kOTStatusTBLTableAdapter.Connection != null))) {
                    return _kOTStatusTBLTableAdapter.Connection;
                }
                if (((_pRAttendanceTBLTableAdapter != null) 
                            && (_pRAttendanceTBLTableAdapter.Connection != null))) {
                    return _pRAttendanceTBLTableAdapter.Connection;
                }
                if (((_pREmployeeTBLTableAdapter != null) 
                            && (_pREmployeeTBLTableAdapter.Connection != null))) {
                    return _pREmployeeTBLTableAdapter.Connection;
                }
                if (((_stockOrderRequestTableAdapter != null) 
                            && (_stockOrderRequestTableAdapter.Connection != null))) {
                    return _stockOrderRequestTableAdapter.Connection;
                }
                if (((_daySummaryCategoryTableAdapter != null) 
                            && (_daySummaryCategoryTableAdapter.Connection != null))) {
                    return _daySummaryCategoryTableAdapter.Connection;
                }
                if (((_daySummaryItemTableAdapter != null) 
                            && (_daySummaryItemTableAdapter.Connection != null))) {
                    return _daySummaryItemTableAdapter.Connection;
                }
                if (((_chartOfAccountsTableAdapter != null) 
                            && (_chartOfAccountsTableAdapter.Connection != null))) {
                    return _chartOfAccountsTableAdapter.Connection;
                }
                if (((_shiftsTableAdapter != null) 
                            && (_shiftsTableAdapter.Connection != null))) {
                    return _shiftsTableAdapter.Connection;
                }
                if (((_orderTBLTableAdapter != null) 
                            && (_orderTBLTableAdapter.Connection != null))) {
                    return _orderTBLTableAdapter.Connection;
                }
                if (((_yearEndBalanceTBLTableAdapter != null) 
                            && (_yearEndBalanceTBLTableAdapter.Connection != null))) {
                    return _yearEndBalanceTBLTableAdapter.Connection;
                }
                if (((_financialYearTBLTableAdapter != null) 
                            && (_financialYearTBLTableAdapter.Connection != null))) {
                    return _financialYearTBLTableAdapter.Connection;
                }
                if (((_fTP_TblTableAdapter != null) 
                            && (_fTP_TblTableAdapter.Connection != null))) {
                    return _fTP_TblTableAdapter.Connection;
                }
                if (((_wIPStagesTableAdapter != null) 
                            && (_wIPStagesTableAdapter.Connection != null))) {
                    return _wIPStagesTableAdapter.Connection;
                }
                if (((_pandLVerticalTBLTableAdapter != null) 
                            && (_pandLVerticalTBLTableAdapter.Connection != null))) {
                    return _pandLVerticalTBLTableAdapter.Connection;
                }
                if (((_shiftTenderTblTableAdapter != null) 
                            && (_shiftTenderTblTableAdapter.Connection != null))) {
                    return _shiftTenderTblTableAdapter.Connection;
                }
                if (((_wIPCategoryHeadTableAdapter != null) 
                            && (_wIPCategoryHeadTableAdapter.Connection != null))) {
                    return _wIPCategoryHeadTableAdapter.Connection;
                }
                if (((_balanceSheetVerticalTBLTableAdapter != null) 
                            && (_balanceSheetVerticalTBLTableAdapter.Connection != null))) {
                    return _balanceSheetVerticalTBLTableAdapter.Connection;
                }
                if (((_aMCTBLTableAdapter != null) 
                            && (_aMCTBLTableAdapter.Connection != null))) {
                    return _aMCTBLTableAdapter.Connection;
                }
                if (((_paymentFileTBLTableAdapter != null) 
                            && (_paymentFileTBLTableAdapter.Connection != null))) {
                    return _paymentFileTBLTableAdapter.Connection;
                }
                return null;
            }
            set {
                _connection = value;
            }
        }
    }
}

#pragma warning restore 1591
