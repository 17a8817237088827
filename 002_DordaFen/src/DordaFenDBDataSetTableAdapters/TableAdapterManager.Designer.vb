Option Strict Off
Option Explicit On

Namespace Global.DordaFen.DordaFenDBDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._accountGroupHeadTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._accountGroupHeadTableAdapter.Connection) Is Nothing)) Then
                    Return Me._accountGroupHeadTableAdapter.Connection
                End If
                If ((Not (Me._accountUndersTblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._accountUndersTblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._accountUndersTblTableAdapter.Connection
                End If
                If ((Not (Me._accTBtblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._accTBtblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._accTBtblTableAdapter.Connection
                End If
                If ((Not (Me._areaPartyTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._areaPartyTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._areaPartyTBLTableAdapter.Connection
                End If
                If ((Not (Me._attachDocTblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._attachDocTblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._attachDocTblTableAdapter.Connection
                End If
                If ((Not (Me._batchHeadTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._batchHeadTableAdapter.Connection) Is Nothing)) Then
                    Return Me._batchHeadTableAdapter.Connection
                End If
                If ((Not (Me._branchHeadTblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._branchHeadTblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._branchHeadTblTableAdapter.Connection
                End If
                If ((Not (Me._budgetAssignTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._budgetAssignTableAdapter.Connection) Is Nothing)) Then
                    Return Me._budgetAssignTableAdapter.Connection
                End If
                If ((Not (Me._budgetMainTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._budgetMainTableAdapter.Connection) Is Nothing)) Then
                    Return Me._budgetMainTableAdapter.Connection
                End If
                If ((Not (Me._bVSettleTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._bVSettleTableAdapter.Connection) Is Nothing)) Then
                    Return Me._bVSettleTableAdapter.Connection
                End If
                If ((Not (Me._categoryHeadTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._categoryHeadTableAdapter.Connection) Is Nothing)) Then
                    Return Me._categoryHeadTableAdapter.Connection
                End If
                If ((Not (Me._companyTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._companyTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._companyTBLTableAdapter.Connection
                End If
                If ((Not (Me._cusTAndCTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cusTAndCTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cusTAndCTableAdapter.Connection
                End If
                If ((Not (Me._dBverTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dBverTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dBverTBLTableAdapter.Connection
                End If
                If ((Not (Me._eRGTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eRGTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eRGTableAdapter.Connection
                End If
                If ((Not (Me._itemDescriptionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._itemDescriptionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._itemDescriptionTableAdapter.Connection
                End If
                If ((Not (Me._itemGroupTblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._itemGroupTblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._itemGroupTblTableAdapter.Connection
                End If
                If ((Not (Me._itemHeadTblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._itemHeadTblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._itemHeadTblTableAdapter.Connection
                End If
                If ((Not (Me._ledgerHeadTblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ledgerHeadTblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ledgerHeadTblTableAdapter.Connection
                End If
                If ((Not (Me._ledgerMainTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ledgerMainTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ledgerMainTBLTableAdapter.Connection
                End If
                If ((Not (Me._ledgerVoucherTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ledgerVoucherTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ledgerVoucherTBLTableAdapter.Connection
                End If
                If ((Not (Me._manufacturerTblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._manufacturerTblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._manufacturerTblTableAdapter.Connection
                End If
                If ((Not (Me._notesTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._notesTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._notesTBLTableAdapter.Connection
                End If
                If ((Not (Me._payRollTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._payRollTableAdapter.Connection) Is Nothing)) Then
                    Return Me._payRollTableAdapter.Connection
                End If
                If ((Not (Me._projectHeadTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._projectHeadTableAdapter.Connection) Is Nothing)) Then
                    Return Me._projectHeadTableAdapter.Connection
                End If
                If ((Not (Me._rackHeadTblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rackHeadTblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rackHeadTblTableAdapter.Connection
                End If
                If ((Not (Me._reminderTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._reminderTableAdapter.Connection) Is Nothing)) Then
                    Return Me._reminderTableAdapter.Connection
                End If
                If ((Not (Me._reportTittleTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._reportTittleTableAdapter.Connection) Is Nothing)) Then
                    Return Me._reportTittleTableAdapter.Connection
                End If
                If ((Not (Me._stockLocationHeadTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stockLocationHeadTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stockLocationHeadTableAdapter.Connection
                End If
                If ((Not (Me._taxHeadTblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._taxHeadTblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._taxHeadTblTableAdapter.Connection
                End If
                If ((Not (Me._transactionSingleTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._transactionSingleTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._transactionSingleTBLTableAdapter.Connection
                End If
                If ((Not (Me._transactionsTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._transactionsTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._transactionsTBLTableAdapter.Connection
                End If
                If ((Not (Me._transactioRpdWidthTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._transactioRpdWidthTableAdapter.Connection) Is Nothing)) Then
                    Return Me._transactioRpdWidthTableAdapter.Connection
                End If
                If ((Not (Me._unitConvertionHeadTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._unitConvertionHeadTableAdapter.Connection) Is Nothing)) Then
                    Return Me._unitConvertionHeadTableAdapter.Connection
                End If
                If ((Not (Me._unitTblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._unitTblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._unitTblTableAdapter.Connection
                End If
                If ((Not (Me._userAcc2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._userAcc2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._userAcc2TableAdapter.Connection
                End If
                If ((Not (Me._usrPrmissTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._usrPrmissTableAdapter.Connection) Is Nothing)) Then
                    Return Me._usrPrmissTableAdapter.Connection
                End If
                If ((Not (Me._voucherSettingTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._voucherSettingTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._voucherSettingTBLTableAdapter.Connection
                End If
                If ((Not (Me._dataEntryUpdTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dataEntryUpdTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dataEntryUpdTableAdapter.Connection
                End If
                If ((Not (Me._sMSSettingsTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sMSSettingsTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sMSSettingsTBLTableAdapter.Connection
                End If
                If ((Not (Me._sMSStoreTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sMSStoreTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sMSStoreTBLTableAdapter.Connection
                End If
                If ((Not (Me._taxCategoryHeadTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._taxCategoryHeadTableAdapter.Connection) Is Nothing)) Then
                    Return Me._taxCategoryHeadTableAdapter.Connection
                End If
                If ((Not (Me._currencyHeadTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._currencyHeadTableAdapter.Connection) Is Nothing)) Then
                    Return Me._currencyHeadTableAdapter.Connection
                End If
                If ((Not (Me._activityMonitor2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._activityMonitor2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._activityMonitor2TableAdapter.Connection
                End If
                If ((Not (Me._profitMarginTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._profitMarginTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._profitMarginTBLTableAdapter.Connection
                End If
                If ((Not (Me._barcodeImageTblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._barcodeImageTblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._barcodeImageTblTableAdapter.Connection
                End If
                If ((Not (Me._countryListTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._countryListTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._countryListTBLTableAdapter.Connection
                End If
                If ((Not (Me._stateListTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stateListTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stateListTBLTableAdapter.Connection
                End If
                If ((Not (Me._serialsTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._serialsTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._serialsTBLTableAdapter.Connection
                End If
                If ((Not (Me._itemHeadSettingsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._itemHeadSettingsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._itemHeadSettingsTableAdapter.Connection
                End If
                If ((Not (Me._serialsLedTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._serialsLedTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._serialsLedTBLTableAdapter.Connection
                End If
                If ((Not (Me._projectItemHeadTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._projectItemHeadTableAdapter.Connection) Is Nothing)) Then
                    Return Me._projectItemHeadTableAdapter.Connection
                End If
                If ((Not (Me._taxSummaryTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._taxSummaryTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._taxSummaryTBLTableAdapter.Connection
                End If
                If ((Not (Me._sMSTemplateTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sMSTemplateTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sMSTemplateTBLTableAdapter.Connection
                End If
                If ((Not (Me._voucherNamesTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._voucherNamesTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._voucherNamesTBLTableAdapter.Connection
                End If
                If ((Not (Me._sectionsTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sectionsTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sectionsTBLTableAdapter.Connection
                End If
                If ((Not (Me._projectLabelsTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._projectLabelsTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._projectLabelsTBLTableAdapter.Connection
                End If
                If ((Not (Me._counterClossingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._counterClossingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._counterClossingTableAdapter.Connection
                End If
                If ((Not (Me._counterTrSummaryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._counterTrSummaryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._counterTrSummaryTableAdapter.Connection
                End If
                If ((Not (Me._counterUserLoginTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._counterUserLoginTableAdapter.Connection) Is Nothing)) Then
                    Return Me._counterUserLoginTableAdapter.Connection
                End If
                If ((Not (Me._ledgerAllMainTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ledgerAllMainTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ledgerAllMainTableAdapter.Connection
                End If
                If ((Not (Me._vCRefHeadTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vCRefHeadTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vCRefHeadTableAdapter.Connection
                End If
                If ((Not (Me._cLTraItmRptTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cLTraItmRptTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cLTraItmRptTableAdapter.Connection
                End If
                If ((Not (Me._cLTraSingleRptTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cLTraSingleRptTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cLTraSingleRptTableAdapter.Connection
                End If
                If ((Not (Me._stkRptWidthRpTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stkRptWidthRpTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stkRptWidthRpTableAdapter.Connection
                End If
                If ((Not (Me._partyDataTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._partyDataTableAdapter.Connection) Is Nothing)) Then
                    Return Me._partyDataTableAdapter.Connection
                End If
                If ((Not (Me._summarisedTraItmRptTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._summarisedTraItmRptTableAdapter.Connection) Is Nothing)) Then
                    Return Me._summarisedTraItmRptTableAdapter.Connection
                End If
                If ((Not (Me._summariseSingleRptTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._summariseSingleRptTableAdapter.Connection) Is Nothing)) Then
                    Return Me._summariseSingleRptTableAdapter.Connection
                End If
                If ((Not (Me._orderMgmtTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._orderMgmtTableAdapter.Connection) Is Nothing)) Then
                    Return Me._orderMgmtTableAdapter.Connection
                End If
                If ((Not (Me._pandLAccountTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pandLAccountTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pandLAccountTableAdapter.Connection
                End If
                If ((Not (Me._tradingAccountTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tradingAccountTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tradingAccountTableAdapter.Connection
                End If
                If ((Not (Me._physicalInventoryRegisterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._physicalInventoryRegisterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._physicalInventoryRegisterTableAdapter.Connection
                End If
                If ((Not (Me._balanceSheetAssetsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._balanceSheetAssetsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._balanceSheetAssetsTableAdapter.Connection
                End If
                If ((Not (Me._balanceSheetLiabilitiesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._balanceSheetLiabilitiesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._balanceSheetLiabilitiesTableAdapter.Connection
                End If
                If ((Not (Me._mOPSummaryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mOPSummaryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mOPSummaryTableAdapter.Connection
                End If
                If ((Not (Me._mOPBankSummaryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mOPBankSummaryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mOPBankSummaryTableAdapter.Connection
                End If
                If ((Not (Me._mOPCreditSummaryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mOPCreditSummaryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mOPCreditSummaryTableAdapter.Connection
                End If
                If ((Not (Me._mOPEmployeeSummaryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mOPEmployeeSummaryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mOPEmployeeSummaryTableAdapter.Connection
                End If
                If ((Not (Me._mOPUserSummaryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mOPUserSummaryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mOPUserSummaryTableAdapter.Connection
                End If
                If ((Not (Me._zPOSReportTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._zPOSReportTableAdapter.Connection) Is Nothing)) Then
                    Return Me._zPOSReportTableAdapter.Connection
                End If
                If ((Not (Me._alternativeItemsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._alternativeItemsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._alternativeItemsTableAdapter.Connection
                End If
                If ((Not (Me._inquiryListTblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._inquiryListTblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._inquiryListTblTableAdapter.Connection
                End If
                If ((Not (Me._inquiryStatusTblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._inquiryStatusTblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._inquiryStatusTblTableAdapter.Connection
                End If
                If ((Not (Me._itemAddonsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._itemAddonsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._itemAddonsTableAdapter.Connection
                End If
                If ((Not (Me._batchAutoGenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._batchAutoGenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._batchAutoGenTableAdapter.Connection
                End If
                If ((Not (Me._kOTStatusTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kOTStatusTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kOTStatusTBLTableAdapter.Connection
                End If
                If ((Not (Me._pRAttendanceTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pRAttendanceTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pRAttendanceTBLTableAdapter.Connection
                End If
                If ((Not (Me._pREmployeeTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pREmployeeTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pREmployeeTBLTableAdapter.Connection
                End If
                If ((Not (Me._stockOrderRequestTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stockOrderRequestTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stockOrderRequestTableAdapter.Connection
                End If
                If ((Not (Me._daySummaryCategoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._daySummaryCategoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._daySummaryCategoryTableAdapter.Connection
                End If
                If ((Not (Me._daySummaryItemTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._daySummaryItemTableAdapter.Connection) Is Nothing)) Then
                    Return Me._daySummaryItemTableAdapter.Connection
                End If
                If ((Not (Me._chartOfAccountsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._chartOfAccountsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._chartOfAccountsTableAdapter.Connection
                End If
                If ((Not (Me._shiftsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._shiftsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._shiftsTableAdapter.Connection
                End If
                If ((Not (Me._orderTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._orderTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._orderTBLTableAdapter.Connection
                End If
                If ((Not (Me._yearEndBalanceTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._yearEndBalanceTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._yearEndBalanceTBLTableAdapter.Connection
                End If
                If ((Not (Me._financialYearTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._financialYearTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._financialYearTBLTableAdapter.Connection
                End If
                If ((Not (Me._fTP_TblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fTP_TblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fTP_TblTableAdapter.Connection
                End If
                If ((Not (Me._wIPStagesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._wIPStagesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._wIPStagesTableAdapter.Connection
                End If
                If ((Not (Me._pandLVerticalTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pandLVerticalTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pandLVerticalTBLTableAdapter.Connection
                End If
                If ((Not (Me._shiftTenderTblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._shiftTenderTblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._shiftTenderTblTableAdapter.Connection
                End If
                If ((Not (Me._wIPCategoryHeadTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._wIPCategoryHeadTableAdapter.Connection) Is Nothing)) Then
                    Return Me._wIPCategoryHeadTableAdapter.Connection
                End If
                If ((Not (Me._balanceSheetVerticalTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._balanceSheetVerticalTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._balanceSheetVerticalTBLTableAdapter.Connection
                End If
                If ((Not (Me._aMCTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aMCTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aMCTBLTableAdapter.Connection
                End If
                If ((Not (Me._paymentFileTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._paymentFileTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._paymentFileTBLTableAdapter.Connection
                End If
                If ((Not (Me._wIPNotesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._wIPNotesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._wIPNotesTableAdapter.Connection
                End If
                If ((Not (Me._kOT_OrderSectionHeadTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kOT_OrderSectionHeadTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kOT_OrderSectionHeadTableAdapter.Connection
                End If
                If ((Not (Me._kOT_OrdersV2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kOT_OrdersV2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._kOT_OrdersV2TableAdapter.Connection
                End If
                If ((Not (Me._kOT_ItemsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kOT_ItemsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kOT_ItemsTableAdapter.Connection
                End If
                If ((Not (Me._itemMasterEnableTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._itemMasterEnableTableAdapter.Connection) Is Nothing)) Then
                    Return Me._itemMasterEnableTableAdapter.Connection
                End If
                If ((Not (Me._e_Invoice_Header_V1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._e_Invoice_Header_V1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._e_Invoice_Header_V1TableAdapter.Connection
                End If
                If ((Not (Me._e_Invoice_Items_V1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._e_Invoice_Items_V1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._e_Invoice_Items_V1TableAdapter.Connection
                End If
                If ((Not (Me._e_Invoice_VATBreakdown_V1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._e_Invoice_VATBreakdown_V1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._e_Invoice_VATBreakdown_V1TableAdapter.Connection
                End If
                If ((Not (Me._e_Invoice_Attempt_V1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._e_Invoice_Attempt_V1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._e_Invoice_Attempt_V1TableAdapter.Connection
                End If
                If ((Not (Me._e_Invoice_Device_V1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._e_Invoice_Device_V1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._e_Invoice_Device_V1TableAdapter.Connection
                End If
                If ((Not (Me._e_Invoice_Document_V1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._e_Invoice_Document_V1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._e_Invoice_Document_V1TableAdapter.Connection
                End If
                If ((Not (Me._userGroup_TBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._userGroup_TBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._userGroup_TBLTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
    End Class
    
End Namespace
