Namespace Global.DordaFen.DordaFenDBDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _accountGroupHeadTableAdapter As AccountGroupHeadTableAdapter
        
        Private _accountUndersTblTableAdapter As AccountUndersTblTableAdapter
        
        Private _accTBtblTableAdapter As AccTBtblTableAdapter
        
        Private _areaPartyTBLTableAdapter As AreaPartyTBLTableAdapter
        
        Private _attachDocTblTableAdapter As AttachDocTblTableAdapter
        
        Private _batchHeadTableAdapter As BatchHeadTableAdapter
        
        Private _branchHeadTblTableAdapter As BranchHeadTblTableAdapter
        
        Private _budgetAssignTableAdapter As BudgetAssignTableAdapter
        
        Private _budgetMainTableAdapter As BudgetMainTableAdapter
        
        Private _bVSettleTableAdapter As BVSettleTableAdapter
        
        Private _categoryHeadTableAdapter As CategoryHeadTableAdapter
        
        Private _companyTBLTableAdapter As CompanyTBLTableAdapter
        
        Private _cusTAndCTableAdapter As CusTAndCTableAdapter
        
        Private _dBverTBLTableAdapter As DBverTBLTableAdapter
        
        Private _eRGTableAdapter As ERGTableAdapter
        
        Private _itemDescriptionTableAdapter As ItemDescriptionTableAdapter
        
        Private _itemGroupTblTableAdapter As ItemGroupTblTableAdapter
        
        Private _itemHeadTblTableAdapter As ItemHeadTblTableAdapter
        
        Private _ledgerHeadTblTableAdapter As LedgerHeadTblTableAdapter
        
        Private _ledgerMainTBLTableAdapter As LedgerMainTBLTableAdapter
        
        Private _ledgerVoucherTBLTableAdapter As LedgerVoucherTBLTableAdapter
        
        Private _manufacturerTblTableAdapter As ManufacturerTblTableAdapter
        
        Private _notesTBLTableAdapter As NotesTBLTableAdapter
        
        Private _payRollTableAdapter As PayRollTableAdapter
        
        Private _projectHeadTableAdapter As ProjectHeadTableAdapter
        
        Private _rackHeadTblTableAdapter As RackHeadTblTableAdapter
        
        Private _reminderTableAdapter As ReminderTableAdapter
        
        Private _reportTittleTableAdapter As ReportTittleTableAdapter
        
        Private _stockLocationHeadTableAdapter As StockLocationHeadTableAdapter
        
        Private _taxHeadTblTableAdapter As TaxHeadTblTableAdapter
        
        Private _transactionSingleTBLTableAdapter As TransactionSingleTBLTableAdapter
        
        Private _transactionsTBLTableAdapter As TransactionsTBLTableAdapter
        
        Private _transactioRpdWidthTableAdapter As TransactioRpdWidthTableAdapter
        
        Private _unitConvertionHeadTableAdapter As UnitConvertionHeadTableAdapter
        
        Private _unitTblTableAdapter As UnitTblTableAdapter
        
        Private _userAcc2TableAdapter As UserAcc2TableAdapter
        
        Private _usrPrmissTableAdapter As UsrPrmissTableAdapter
        
        Private _voucherSettingTBLTableAdapter As VoucherSettingTBLTableAdapter
        
        Private _dataEntryUpdTableAdapter As DataEntryUpdTableAdapter
        
        Private _sMSSettingsTBLTableAdapter As SMSSettingsTBLTableAdapter
        
        Private _sMSStoreTBLTableAdapter As SMSStoreTBLTableAdapter
        
        Private _taxCategoryHeadTableAdapter As TaxCategoryHeadTableAdapter
        
        Private _currencyHeadTableAdapter As CurrencyHeadTableAdapter
        
        Private _activityMonitor2TableAdapter As ActivityMonitor2TableAdapter
        
        Private _profitMarginTBLTableAdapter As ProfitMarginTBLTableAdapter
        
        Private _barcodeImageTblTableAdapter As BarcodeImageTblTableAdapter
        
        Private _countryListTBLTableAdapter As CountryListTBLTableAdapter
        
        Private _stateListTBLTableAdapter As StateListTBLTableAdapter
        
        Private _serialsTBLTableAdapter As SerialsTBLTableAdapter
        
        Private _itemHeadSettingsTableAdapter As ItemHeadSettingsTableAdapter
        
        Private _serialsLedTBLTableAdapter As SerialsLedTBLTableAdapter
        
        Private _projectItemHeadTableAdapter As ProjectItemHeadTableAdapter
        
        Private _taxSummaryTBLTableAdapter As TaxSummaryTBLTableAdapter
        
        Private _sMSTemplateTBLTableAdapter As SMSTemplateTBLTableAdapter
        
        Private _voucherNamesTBLTableAdapter As VoucherNamesTBLTableAdapter
        
        Private _sectionsTBLTableAdapter As SectionsTBLTableAdapter
        
        Private _projectLabelsTBLTableAdapter As ProjectLabelsTBLTableAdapter
        
        Private _counterClossingTableAdapter As CounterClossingTableAdapter
        
        Private _counterTrSummaryTableAdapter As CounterTrSummaryTableAdapter
        
        Private _counterUserLoginTableAdapter As CounterUserLoginTableAdapter
        
        Private _ledgerAllMainTableAdapter As LedgerAllMainTableAdapter
        
        Private _vCRefHeadTableAdapter As VCRefHeadTableAdapter
        
        Private _cLTraItmRptTableAdapter As CLTraItmRptTableAdapter
        
        Private _cLTraSingleRptTableAdapter As CLTraSingleRptTableAdapter
        
        Private _stkRptWidthRpTableAdapter As StkRptWidthRpTableAdapter
        
        Private _partyDataTableAdapter As PartyDataTableAdapter
        
        Private _summarisedTraItmRptTableAdapter As SummarisedTraItmRptTableAdapter
        
        Private _summariseSingleRptTableAdapter As SummariseSingleRptTableAdapter
        
        Private _orderMgmtTableAdapter As OrderMgmtTableAdapter
        
        Private _pandLAccountTableAdapter As PandLAccountTableAdapter
        
        Private _tradingAccountTableAdapter As TradingAccountTableAdapter
        
        Private _physicalInventoryRegisterTableAdapter As PhysicalInventoryRegisterTableAdapter
        
        Private _balanceSheetAssetsTableAdapter As BalanceSheetAssetsTableAdapter
        
        Private _balanceSheetLiabilitiesTableAdapter As BalanceSheetLiabilitiesTableAdapter
        
        Private _mOPSummaryTableAdapter As MOPSummaryTableAdapter
        
        Private _mOPBankSummaryTableAdapter As MOPBankSummaryTableAdapter
        
        Private _mOPCreditSummaryTableAdapter As MOPCreditSummaryTableAdapter
        
        Private _mOPEmployeeSummaryTableAdapter As MOPEmployeeSummaryTableAdapter
        
        Private _mOPUserSummaryTableAdapter As MOPUserSummaryTableAdapter
        
        Private _zPOSReportTableAdapter As ZPOSReportTableAdapter
        
        Private _alternativeItemsTableAdapter As AlternativeItemsTableAdapter
        
        Private _inquiryListTblTableAdapter As InquiryListTblTableAdapter
        
        Private _inquiryStatusTblTableAdapter As InquiryStatusTblTableAdapter
        
        Private _itemAddonsTableAdapter As ItemAddonsTableAdapter
        
        Private _batchAutoGenTableAdapter As BatchAutoGenTableAdapter
        
        Private _kOTStatusTBLTableAdapter As KOTStatusTBLTableAdapter
        
        Private _pRAttendanceTBLTableAdapter As PRAttendanceTBLTableAdapter
        
        Private _pREmployeeTBLTableAdapter As PREmployeeTBLTableAdapter
        
        Private _stockOrderRequestTableAdapter As StockOrderRequestTableAdapter
        
        Private _daySummaryCategoryTableAdapter As DaySummaryCategoryTableAdapter
        
        Private _daySummaryItemTableAdapter As DaySummaryItemTableAdapter
        
        Private _chartOfAccountsTableAdapter As ChartOfAccountsTableAdapter
        
        Private _shiftsTableAdapter As ShiftsTableAdapter
        
        Private _orderTBLTableAdapter As OrderTBLTableAdapter
        
        Private _yearEndBalanceTBLTableAdapter As YearEndBalanceTBLTableAdapter
        
        Private _financialYearTBLTableAdapter As FinancialYearTBLTableAdapter
        
        Private _fTP_TblTableAdapter As FTP_TblTableAdapter
        
        Private _wIPStagesTableAdapter As WIPStagesTableAdapter
        
        Private _pandLVerticalTBLTableAdapter As PandLVerticalTBLTableAdapter
        
        Private _shiftTenderTblTableAdapter As ShiftTenderTblTableAdapter
        
        Private _wIPCategoryHeadTableAdapter As WIPCategoryHeadTableAdapter
        
        Private _balanceSheetVerticalTBLTableAdapter As BalanceSheetVerticalTBLTableAdapter
        
        Private _aMCTBLTableAdapter As AMCTBLTableAdapter
        
        Private _paymentFileTBLTableAdapter As PaymentFileTBLTableAdapter
        
        Private _wIPNotesTableAdapter As WIPNotesTableAdapter
        
        Private _kOT_OrderSectionHeadTableAdapter As KOT_OrderSectionHeadTableAdapter
        
        Private _kOT_OrdersV2TableAdapter As KOT_OrdersV2TableAdapter
        
        Private _kOT_ItemsTableAdapter As KOT_ItemsTableAdapter
        
        Private _itemMasterEnableTableAdapter As ItemMasterEnableTableAdapter
        
        Private _e_Invoice_Header_V1TableAdapter As E_Invoice_Header_V1TableAdapter
        
        Private _e_Invoice_Items_V1TableAdapter As E_Invoice_Items_V1TableAdapter
        
        Private _e_Invoice_VATBreakdown_V1TableAdapter As E_Invoice_VATBreakdown_V1TableAdapter
        
        Private _e_Invoice_Attempt_V1TableAdapter As E_Invoice_Attempt_V1TableAdapter
        
        Private _e_Invoice_Device_V1TableAdapter As E_Invoice_Device_V1TableAdapter
        
        Private _e_Invoice_Document_V1TableAdapter As E_Invoice_Document_V1TableAdapter
        
        Private _userGroup_TBLTableAdapter As UserGroup_TBLTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._accountGroupHeadTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._accountUndersTblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._accTBtblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._areaPartyTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._attachDocTblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._batchHeadTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._branchHeadTblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._budgetAssignTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._budgetMainTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bVSettleTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._categoryHeadTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._companyTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cusTAndCTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dBverTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eRGTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._itemDescriptionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._itemGroupTblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._itemHeadTblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ledgerHeadTblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ledgerMainTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ledgerVoucherTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._manufacturerTblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._notesTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._payRollTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._projectHeadTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._rackHeadTblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._reminderTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._reportTittleTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stockLocationHeadTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._taxHeadTblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._transactionSingleTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._transactionsTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._transactioRpdWidthTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._unitConvertionHeadTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._unitTblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._userAcc2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._usrPrmissTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._voucherSettingTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dataEntryUpdTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sMSSettingsTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sMSStoreTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._taxCategoryHeadTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._currencyHeadTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._activityMonitor2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._profitMarginTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._barcodeImageTblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._countryListTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stateListTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._serialsTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._itemHeadSettingsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._serialsLedTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._projectItemHeadTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._taxSummaryTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sMSTemplateTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._voucherNamesTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sectionsTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._projectLabelsTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._counterClossingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._counterTrSummaryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._counterUserLoginTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ledgerAllMainTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vCRefHeadTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cLTraItmRptTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cLTraSingleRptTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stkRptWidthRpTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._partyDataTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._summarisedTraItmRptTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._summariseSingleRptTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._orderMgmtTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pandLAccountTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tradingAccountTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._physicalInventoryRegisterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._balanceSheetAssetsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._balanceSheetLiabilitiesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mOPSummaryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mOPBankSummaryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mOPCreditSummaryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mOPEmployeeSummaryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mOPUserSummaryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._zPOSReportTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._alternativeItemsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._inquiryListTblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._inquiryStatusTblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._itemAddonsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._batchAutoGenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kOTStatusTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pRAttendanceTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pREmployeeTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stockOrderRequestTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._daySummaryCategoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._daySummaryItemTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._chartOfAccountsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._shiftsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._orderTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._yearEndBalanceTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._financialYearTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fTP_TblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._wIPStagesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pandLVerticalTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._shiftTenderTblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._wIPCategoryHeadTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._balanceSheetVerticalTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._aMCTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._paymentFileTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._wIPNotesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kOT_OrderSectionHeadTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kOT_OrdersV2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kOT_ItemsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._itemMasterEnableTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._e_Invoice_Header_V1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._e_Invoice_Items_V1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._e_Invoice_VATBreakdown_V1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._e_Invoice_Attempt_V1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._e_Invoice_Device_V1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._e_Invoice_Document_V1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._userGroup_TBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
