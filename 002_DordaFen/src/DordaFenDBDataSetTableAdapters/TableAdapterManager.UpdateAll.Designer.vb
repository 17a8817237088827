Option Strict Off
Option Explicit On

Namespace Global.DordaFen.DordaFenDBDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As DordaFenDBDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._accountGroupHeadTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._accountGroupHeadTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._accountUndersTblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._accountUndersTblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._accTBtblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._accTBtblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._areaPartyTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._areaPartyTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._attachDocTblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._attachDocTblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._batchHeadTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._batchHeadTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._branchHeadTblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._branchHeadTblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._budgetAssignTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._budgetAssignTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._budgetMainTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._budgetMainTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._bVSettleTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._bVSettleTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._categoryHeadTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._categoryHeadTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._companyTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._companyTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._cusTAndCTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._cusTAndCTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._dBverTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._dBverTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._eRGTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._eRGTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._itemDescriptionTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._itemDescriptionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._itemGroupTblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._itemGroupTblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._itemHeadTblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._itemHeadTblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._ledgerHeadTblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._ledgerHeadTblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._ledgerMainTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._ledgerMainTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._ledgerVoucherTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._ledgerVoucherTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._manufacturerTblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._manufacturerTblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._notesTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._notesTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._payRollTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._payRollTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._projectHeadTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._projectHeadTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._rackHeadTblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._rackHeadTblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._reminderTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._reminderTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._reportTittleTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._reportTittleTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._stockLocationHeadTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._stockLocationHeadTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._taxHeadTblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._taxHeadTblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._transactionSingleTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._transactionSingleTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._transactionsTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._transactionsTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._transactioRpdWidthTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._transactioRpdWidthTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._unitConvertionHeadTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._unitConvertionHeadTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._unitTblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._unitTblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._userAcc2TableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._userAcc2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._usrPrmissTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._usrPrmissTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._voucherSettingTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._voucherSettingTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._dataEntryUpdTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._dataEntryUpdTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._sMSSettingsTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._sMSSettingsTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._sMSStoreTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._sMSStoreTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._taxCategoryHeadTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._taxCategoryHeadTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._currencyHeadTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._currencyHeadTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._activityMonitor2TableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._activityMonitor2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._profitMarginTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._profitMarginTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._barcodeImageTblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._barcodeImageTblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._countryListTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._countryListTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._stateListTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._stateListTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._serialsTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._serialsTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._itemHeadSettingsTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._itemHeadSettingsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._serialsLedTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._serialsLedTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._projectItemHeadTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._projectItemHeadTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._taxSummaryTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._taxSummaryTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._sMSTemplateTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._sMSTemplateTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._voucherNamesTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._voucherNamesTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._sectionsTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._sectionsTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._projectLabelsTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._projectLabelsTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._counterClossingTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._counterClossingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._counterTrSummaryTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._counterTrSummaryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._counterUserLoginTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._counterUserLoginTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._ledgerAllMainTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._ledgerAllMainTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._vCRefHeadTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._vCRefHeadTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._cLTraItmRptTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._cLTraItmRptTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._cLTraSingleRptTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._cLTraSingleRptTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._stkRptWidthRpTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._stkRptWidthRpTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._partyDataTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._partyDataTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._summarisedTraItmRptTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._summarisedTraItmRptTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._summariseSingleRptTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._summariseSingleRptTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._orderMgmtTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._orderMgmtTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._pandLAccountTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._pandLAccountTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._tradingAccountTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._tradingAccountTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._physicalInventoryRegisterTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._physicalInventoryRegisterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._balanceSheetAssetsTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._balanceSheetAssetsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._balanceSheetLiabilitiesTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._balanceSheetLiabilitiesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._mOPSummaryTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._mOPSummaryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._mOPBankSummaryTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._mOPBankSummaryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._mOPCreditSummaryTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._mOPCreditSummaryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._mOPEmployeeSummaryTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._mOPEmployeeSummaryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._mOPUserSummaryTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._mOPUserSummaryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._zPOSReportTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._zPOSReportTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._alternativeItemsTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._alternativeItemsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._inquiryListTblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._inquiryListTblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._inquiryStatusTblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._inquiryStatusTblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._itemAddonsTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._itemAddonsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._batchAutoGenTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._batchAutoGenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._kOTStatusTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._kOTStatusTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._pRAttendanceTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._pRAttendanceTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._pREmployeeTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._pREmployeeTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._stockOrderRequestTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._stockOrderRequestTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._daySummaryCategoryTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._daySummaryCategoryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._daySummaryItemTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._daySummaryItemTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._chartOfAccountsTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._chartOfAccountsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._shiftsTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._shiftsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._orderTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._orderTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._yearEndBalanceTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._yearEndBalanceTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._financialYearTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._financialYearTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._fTP_TblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._fTP_TblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._wIPStagesTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._wIPStagesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._pandLVerticalTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._pandLVerticalTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._shiftTenderTblTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._shiftTenderTblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._wIPCategoryHeadTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._wIPCategoryHeadTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._balanceSheetVerticalTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._balanceSheetVerticalTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._aMCTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._aMCTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._paymentFileTBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._paymentFileTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._wIPNotesTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._wIPNotesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._kOT_OrderSectionHeadTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._kOT_OrderSectionHeadTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._kOT_OrdersV2TableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._kOT_OrdersV2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._kOT_ItemsTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._kOT_ItemsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._itemMasterEnableTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._itemMasterEnableTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._e_Invoice_Header_V1TableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._e_Invoice_Header_V1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._e_Invoice_Items_V1TableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._e_Invoice_Items_V1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._e_Invoice_VATBreakdown_V1TableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._e_Invoice_VATBreakdown_V1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._e_Invoice_Attempt_V1TableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._e_Invoice_Attempt_V1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._e_Invoice_Device_V1TableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._e_Invoice_Device_V1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._e_Invoice_Document_V1TableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._e_Invoice_Document_V1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._userGroup_TBLTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(Me._userGroup_TBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                If (Not (Me._accountGroupHeadTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._accountGroupHeadTableAdapter, Me._accountGroupHeadTableAdapter.Connection)
                    Me._accountGroupHeadTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._accountGroupHeadTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._accountGroupHeadTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._accountGroupHeadTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._accountGroupHeadTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._accountUndersTblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._accountUndersTblTableAdapter, Me._accountUndersTblTableAdapter.Connection)
                    Me._accountUndersTblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._accountUndersTblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._accountUndersTblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._accountUndersTblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._accountUndersTblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._accTBtblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._accTBtblTableAdapter, Me._accTBtblTableAdapter.Connection)
                    Me._accTBtblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._accTBtblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._accTBtblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._accTBtblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._accTBtblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._areaPartyTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._areaPartyTBLTableAdapter, Me._areaPartyTBLTableAdapter.Connection)
                    Me._areaPartyTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._areaPartyTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._areaPartyTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._areaPartyTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._areaPartyTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._attachDocTblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._attachDocTblTableAdapter, Me._attachDocTblTableAdapter.Connection)
                    Me._attachDocTblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._attachDocTblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._attachDocTblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._attachDocTblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._attachDocTblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._batchHeadTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._batchHeadTableAdapter, Me._batchHeadTableAdapter.Connection)
                    Me._batchHeadTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._batchHeadTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._batchHeadTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._batchHeadTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._batchHeadTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._branchHeadTblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._branchHeadTblTableAdapter, Me._branchHeadTblTableAdapter.Connection)
                    Me._branchHeadTblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._branchHeadTblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._branchHeadTblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._branchHeadTblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._branchHeadTblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._budgetAssignTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._budgetAssignTableAdapter, Me._budgetAssignTableAdapter.Connection)
                    Me._budgetAssignTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._budgetAssignTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._budgetAssignTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._budgetAssignTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._budgetAssignTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._budgetMainTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._budgetMainTableAdapter, Me._budgetMainTableAdapter.Connection)
                    Me._budgetMainTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._budgetMainTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._budgetMainTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._budgetMainTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._budgetMainTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bVSettleTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bVSettleTableAdapter, Me._bVSettleTableAdapter.Connection)
                    Me._bVSettleTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._bVSettleTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._bVSettleTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bVSettleTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bVSettleTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._categoryHeadTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._categoryHeadTableAdapter, Me._categoryHeadTableAdapter.Connection)
                    Me._categoryHeadTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._categoryHeadTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._categoryHeadTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._categoryHeadTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._categoryHeadTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._companyTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._companyTBLTableAdapter, Me._companyTBLTableAdapter.Connection)
                    Me._companyTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._companyTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._companyTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._companyTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._companyTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cusTAndCTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cusTAndCTableAdapter, Me._cusTAndCTableAdapter.Connection)
                    Me._cusTAndCTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cusTAndCTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cusTAndCTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cusTAndCTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cusTAndCTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dBverTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dBverTBLTableAdapter, Me._dBverTBLTableAdapter.Connection)
                    Me._dBverTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dBverTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dBverTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dBverTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dBverTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eRGTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eRGTableAdapter, Me._eRGTableAdapter.Connection)
                    Me._eRGTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._eRGTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._eRGTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eRGTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eRGTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._itemDescriptionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._itemDescriptionTableAdapter, Me._itemDescriptionTableAdapter.Connection)
                    Me._itemDescriptionTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._itemDescriptionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._itemDescriptionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._itemDescriptionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._itemDescriptionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._itemGroupTblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._itemGroupTblTableAdapter, Me._itemGroupTblTableAdapter.Connection)
                    Me._itemGroupTblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._itemGroupTblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._itemGroupTblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._itemGroupTblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._itemGroupTblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._itemHeadTblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._itemHeadTblTableAdapter, Me._itemHeadTblTableAdapter.Connection)
                    Me._itemHeadTblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._itemHeadTblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._itemHeadTblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._itemHeadTblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._itemHeadTblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ledgerHeadTblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ledgerHeadTblTableAdapter, Me._ledgerHeadTblTableAdapter.Connection)
                    Me._ledgerHeadTblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._ledgerHeadTblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._ledgerHeadTblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ledgerHeadTblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ledgerHeadTblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ledgerMainTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ledgerMainTBLTableAdapter, Me._ledgerMainTBLTableAdapter.Connection)
                    Me._ledgerMainTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._ledgerMainTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._ledgerMainTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ledgerMainTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ledgerMainTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ledgerVoucherTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ledgerVoucherTBLTableAdapter, Me._ledgerVoucherTBLTableAdapter.Connection)
                    Me._ledgerVoucherTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._ledgerVoucherTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._ledgerVoucherTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ledgerVoucherTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ledgerVoucherTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._manufacturerTblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._manufacturerTblTableAdapter, Me._manufacturerTblTableAdapter.Connection)
                    Me._manufacturerTblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._manufacturerTblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._manufacturerTblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._manufacturerTblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._manufacturerTblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._notesTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._notesTBLTableAdapter, Me._notesTBLTableAdapter.Connection)
                    Me._notesTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._notesTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._notesTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._notesTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._notesTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._payRollTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._payRollTableAdapter, Me._payRollTableAdapter.Connection)
                    Me._payRollTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._payRollTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._payRollTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._payRollTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._payRollTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._projectHeadTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._projectHeadTableAdapter, Me._projectHeadTableAdapter.Connection)
                    Me._projectHeadTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._projectHeadTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._projectHeadTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._projectHeadTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._projectHeadTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._rackHeadTblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._rackHeadTblTableAdapter, Me._rackHeadTblTableAdapter.Connection)
                    Me._rackHeadTblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._rackHeadTblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._rackHeadTblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._rackHeadTblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._rackHeadTblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._reminderTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._reminderTableAdapter, Me._reminderTableAdapter.Connection)
                    Me._reminderTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._reminderTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._reminderTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._reminderTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._reminderTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._reportTittleTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._reportTittleTableAdapter, Me._reportTittleTableAdapter.Connection)
                    Me._reportTittleTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._reportTittleTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._reportTittleTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._reportTittleTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._reportTittleTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stockLocationHeadTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stockLocationHeadTableAdapter, Me._stockLocationHeadTableAdapter.Connection)
                    Me._stockLocationHeadTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stockLocationHeadTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stockLocationHeadTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stockLocationHeadTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stockLocationHeadTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taxHeadTblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taxHeadTblTableAdapter, Me._taxHeadTblTableAdapter.Connection)
                    Me._taxHeadTblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._taxHeadTblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._taxHeadTblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taxHeadTblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taxHeadTblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._transactionSingleTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._transactionSingleTBLTableAdapter, Me._transactionSingleTBLTableAdapter.Connection)
                    Me._transactionSingleTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._transactionSingleTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._transactionSingleTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._transactionSingleTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._transactionSingleTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._transactionsTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._transactionsTBLTableAdapter, Me._transactionsTBLTableAdapter.Connection)
                    Me._transactionsTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._transactionsTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._transactionsTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._transactionsTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._transactionsTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._transactioRpdWidthTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._transactioRpdWidthTableAdapter, Me._transactioRpdWidthTableAdapter.Connection)
                    Me._transactioRpdWidthTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._transactioRpdWidthTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._transactioRpdWidthTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._transactioRpdWidthTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._transactioRpdWidthTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._unitConvertionHeadTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._unitConvertionHeadTableAdapter, Me._unitConvertionHeadTableAdapter.Connection)
                    Me._unitConvertionHeadTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._unitConvertionHeadTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._unitConvertionHeadTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._unitConvertionHeadTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._unitConvertionHeadTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._unitTblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._unitTblTableAdapter, Me._unitTblTableAdapter.Connection)
                    Me._unitTblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._unitTblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._unitTblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._unitTblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._unitTblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._userAcc2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._userAcc2TableAdapter, Me._userAcc2TableAdapter.Connection)
                    Me._userAcc2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._userAcc2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._userAcc2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._userAcc2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._userAcc2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._usrPrmissTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._usrPrmissTableAdapter, Me._usrPrmissTableAdapter.Connection)
                    Me._usrPrmissTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._usrPrmissTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._usrPrmissTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._usrPrmissTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._usrPrmissTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._voucherSettingTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._voucherSettingTBLTableAdapter, Me._voucherSettingTBLTableAdapter.Connection)
                    Me._voucherSettingTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._voucherSettingTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._voucherSettingTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._voucherSettingTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._voucherSettingTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dataEntryUpdTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dataEntryUpdTableAdapter, Me._dataEntryUpdTableAdapter.Connection)
                    Me._dataEntryUpdTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dataEntryUpdTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dataEntryUpdTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dataEntryUpdTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dataEntryUpdTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sMSSettingsTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sMSSettingsTBLTableAdapter, Me._sMSSettingsTBLTableAdapter.Connection)
                    Me._sMSSettingsTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sMSSettingsTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sMSSettingsTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sMSSettingsTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sMSSettingsTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sMSStoreTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sMSStoreTBLTableAdapter, Me._sMSStoreTBLTableAdapter.Connection)
                    Me._sMSStoreTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sMSStoreTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sMSStoreTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sMSStoreTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sMSStoreTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taxCategoryHeadTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taxCategoryHeadTableAdapter, Me._taxCategoryHeadTableAdapter.Connection)
                    Me._taxCategoryHeadTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._taxCategoryHeadTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._taxCategoryHeadTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taxCategoryHeadTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taxCategoryHeadTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._currencyHeadTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._currencyHeadTableAdapter, Me._currencyHeadTableAdapter.Connection)
                    Me._currencyHeadTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._currencyHeadTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._currencyHeadTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._currencyHeadTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._currencyHeadTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._activityMonitor2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._activityMonitor2TableAdapter, Me._activityMonitor2TableAdapter.Connection)
                    Me._activityMonitor2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._activityMonitor2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._activityMonitor2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._activityMonitor2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._activityMonitor2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._profitMarginTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._profitMarginTBLTableAdapter, Me._profitMarginTBLTableAdapter.Connection)
                    Me._profitMarginTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._profitMarginTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._profitMarginTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._profitMarginTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._profitMarginTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._barcodeImageTblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._barcodeImageTblTableAdapter, Me._barcodeImageTblTableAdapter.Connection)
                    Me._barcodeImageTblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._barcodeImageTblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._barcodeImageTblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._barcodeImageTblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._barcodeImageTblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._countryListTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._countryListTBLTableAdapter, Me._countryListTBLTableAdapter.Connection)
                    Me._countryListTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._countryListTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._countryListTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._countryListTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._countryListTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stateListTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stateListTBLTableAdapter, Me._stateListTBLTableAdapter.Connection)
                    Me._stateListTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stateListTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stateListTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stateListTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stateListTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._serialsTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._serialsTBLTableAdapter, Me._serialsTBLTableAdapter.Connection)
                    Me._serialsTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._serialsTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._serialsTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._serialsTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._serialsTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._itemHeadSettingsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._itemHeadSettingsTableAdapter, Me._itemHeadSettingsTableAdapter.Connection)
                    Me._itemHeadSettingsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._itemHeadSettingsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._itemHeadSettingsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._itemHeadSettingsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._itemHeadSettingsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._serialsLedTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._serialsLedTBLTableAdapter, Me._serialsLedTBLTableAdapter.Connection)
                    Me._serialsLedTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._serialsLedTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._serialsLedTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._serialsLedTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._serialsLedTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._projectItemHeadTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._projectItemHeadTableAdapter, Me._projectItemHeadTableAdapter.Connection)
                    Me._projectItemHeadTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._projectItemHeadTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._projectItemHeadTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._projectItemHeadTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._projectItemHeadTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taxSummaryTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taxSummaryTBLTableAdapter, Me._taxSummaryTBLTableAdapter.Connection)
                    Me._taxSummaryTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._taxSummaryTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._taxSummaryTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taxSummaryTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taxSummaryTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sMSTemplateTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sMSTemplateTBLTableAdapter, Me._sMSTemplateTBLTableAdapter.Connection)
                    Me._sMSTemplateTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sMSTemplateTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sMSTemplateTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sMSTemplateTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sMSTemplateTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._voucherNamesTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._voucherNamesTBLTableAdapter, Me._voucherNamesTBLTableAdapter.Connection)
                    Me._voucherNamesTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._voucherNamesTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._voucherNamesTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._voucherNamesTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._voucherNamesTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sectionsTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sectionsTBLTableAdapter, Me._sectionsTBLTableAdapter.Connection)
                    Me._sectionsTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sectionsTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sectionsTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sectionsTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sectionsTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._projectLabelsTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._projectLabelsTBLTableAdapter, Me._projectLabelsTBLTableAdapter.Connection)
                    Me._projectLabelsTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._projectLabelsTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._projectLabelsTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._projectLabelsTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._projectLabelsTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._counterClossingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._counterClossingTableAdapter, Me._counterClossingTableAdapter.Connection)
                    Me._counterClossingTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._counterClossingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._counterClossingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._counterClossingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._counterClossingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._counterTrSummaryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._counterTrSummaryTableAdapter, Me._counterTrSummaryTableAdapter.Connection)
                    Me._counterTrSummaryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._counterTrSummaryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._counterTrSummaryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._counterTrSummaryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._counterTrSummaryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._counterUserLoginTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._counterUserLoginTableAdapter, Me._counterUserLoginTableAdapter.Connection)
                    Me._counterUserLoginTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._counterUserLoginTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._counterUserLoginTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._counterUserLoginTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._counterUserLoginTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ledgerAllMainTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ledgerAllMainTableAdapter, Me._ledgerAllMainTableAdapter.Connection)
                    Me._ledgerAllMainTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._ledgerAllMainTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._ledgerAllMainTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ledgerAllMainTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ledgerAllMainTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vCRefHeadTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vCRefHeadTableAdapter, Me._vCRefHeadTableAdapter.Connection)
                    Me._vCRefHeadTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vCRefHeadTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vCRefHeadTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vCRefHeadTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vCRefHeadTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cLTraItmRptTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cLTraItmRptTableAdapter, Me._cLTraItmRptTableAdapter.Connection)
                    Me._cLTraItmRptTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cLTraItmRptTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cLTraItmRptTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cLTraItmRptTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cLTraItmRptTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cLTraSingleRptTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cLTraSingleRptTableAdapter, Me._cLTraSingleRptTableAdapter.Connection)
                    Me._cLTraSingleRptTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cLTraSingleRptTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cLTraSingleRptTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cLTraSingleRptTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cLTraSingleRptTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stkRptWidthRpTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stkRptWidthRpTableAdapter, Me._stkRptWidthRpTableAdapter.Connection)
                    Me._stkRptWidthRpTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stkRptWidthRpTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stkRptWidthRpTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stkRptWidthRpTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stkRptWidthRpTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._partyDataTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._partyDataTableAdapter, Me._partyDataTableAdapter.Connection)
                    Me._partyDataTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._partyDataTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._partyDataTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._partyDataTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._partyDataTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._summarisedTraItmRptTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._summarisedTraItmRptTableAdapter, Me._summarisedTraItmRptTableAdapter.Connection)
                    Me._summarisedTraItmRptTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._summarisedTraItmRptTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._summarisedTraItmRptTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._summarisedTraItmRptTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._summarisedTraItmRptTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._summariseSingleRptTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._summariseSingleRptTableAdapter, Me._summariseSingleRptTableAdapter.Connection)
                    Me._summariseSingleRptTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._summariseSingleRptTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._summariseSingleRptTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._summariseSingleRptTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._summariseSingleRptTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._orderMgmtTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._orderMgmtTableAdapter, Me._orderMgmtTableAdapter.Connection)
                    Me._orderMgmtTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._orderMgmtTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._orderMgmtTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._orderMgmtTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._orderMgmtTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pandLAccountTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pandLAccountTableAdapter, Me._pandLAccountTableAdapter.Connection)
                    Me._pandLAccountTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._pandLAccountTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._pandLAccountTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pandLAccountTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pandLAccountTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tradingAccountTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tradingAccountTableAdapter, Me._tradingAccountTableAdapter.Connection)
                    Me._tradingAccountTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tradingAccountTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tradingAccountTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tradingAccountTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tradingAccountTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._physicalInventoryRegisterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._physicalInventoryRegisterTableAdapter, Me._physicalInventoryRegisterTableAdapter.Connection)
                    Me._physicalInventoryRegisterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._physicalInventoryRegisterTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._physicalInventoryRegisterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._physicalInventoryRegisterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._physicalInventoryRegisterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._balanceSheetAssetsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._balanceSheetAssetsTableAdapter, Me._balanceSheetAssetsTableAdapter.Connection)
                    Me._balanceSheetAssetsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._balanceSheetAssetsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._balanceSheetAssetsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._balanceSheetAssetsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._balanceSheetAssetsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._balanceSheetLiabilitiesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._balanceSheetLiabilitiesTableAdapter, Me._balanceSheetLiabilitiesTableAdapter.Connection)
                    Me._balanceSheetLiabilitiesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._balanceSheetLiabilitiesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._balanceSheetLiabilitiesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._balanceSheetLiabilitiesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._balanceSheetLiabilitiesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mOPSummaryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mOPSummaryTableAdapter, Me._mOPSummaryTableAdapter.Connection)
                    Me._mOPSummaryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._mOPSummaryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._mOPSummaryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mOPSummaryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mOPSummaryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mOPBankSummaryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mOPBankSummaryTableAdapter, Me._mOPBankSummaryTableAdapter.Connection)
                    Me._mOPBankSummaryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._mOPBankSummaryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._mOPBankSummaryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mOPBankSummaryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mOPBankSummaryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mOPCreditSummaryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mOPCreditSummaryTableAdapter, Me._mOPCreditSummaryTableAdapter.Connection)
                    Me._mOPCreditSummaryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._mOPCreditSummaryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._mOPCreditSummaryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mOPCreditSummaryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mOPCreditSummaryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mOPEmployeeSummaryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mOPEmployeeSummaryTableAdapter, Me._mOPEmployeeSummaryTableAdapter.Connection)
                    Me._mOPEmployeeSummaryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._mOPEmployeeSummaryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._mOPEmployeeSummaryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mOPEmployeeSummaryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mOPEmployeeSummaryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mOPUserSummaryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mOPUserSummaryTableAdapter, Me._mOPUserSummaryTableAdapter.Connection)
                    Me._mOPUserSummaryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._mOPUserSummaryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._mOPUserSummaryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mOPUserSummaryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mOPUserSummaryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._zPOSReportTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._zPOSReportTableAdapter, Me._zPOSReportTableAdapter.Connection)
                    Me._zPOSReportTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._zPOSReportTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._zPOSReportTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._zPOSReportTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._zPOSReportTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._alternativeItemsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._alternativeItemsTableAdapter, Me._alternativeItemsTableAdapter.Connection)
                    Me._alternativeItemsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._alternativeItemsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._alternativeItemsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._alternativeItemsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._alternativeItemsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._inquiryListTblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._inquiryListTblTableAdapter, Me._inquiryListTblTableAdapter.Connection)
                    Me._inquiryListTblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._inquiryListTblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._inquiryListTblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._inquiryListTblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._inquiryListTblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._inquiryStatusTblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._inquiryStatusTblTableAdapter, Me._inquiryStatusTblTableAdapter.Connection)
                    Me._inquiryStatusTblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._inquiryStatusTblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._inquiryStatusTblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._inquiryStatusTblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._inquiryStatusTblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._itemAddonsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._itemAddonsTableAdapter, Me._itemAddonsTableAdapter.Connection)
                    Me._itemAddonsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._itemAddonsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._itemAddonsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._itemAddonsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._itemAddonsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._batchAutoGenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._batchAutoGenTableAdapter, Me._batchAutoGenTableAdapter.Connection)
                    Me._batchAutoGenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._batchAutoGenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._batchAutoGenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._batchAutoGenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._batchAutoGenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kOTStatusTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kOTStatusTBLTableAdapter, Me._kOTStatusTBLTableAdapter.Connection)
                    Me._kOTStatusTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._kOTStatusTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._kOTStatusTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kOTStatusTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kOTStatusTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pRAttendanceTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pRAttendanceTBLTableAdapter, Me._pRAttendanceTBLTableAdapter.Connection)
                    Me._pRAttendanceTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._pRAttendanceTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._pRAttendanceTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pRAttendanceTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pRAttendanceTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pREmployeeTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pREmployeeTBLTableAdapter, Me._pREmployeeTBLTableAdapter.Connection)
                    Me._pREmployeeTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._pREmployeeTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._pREmployeeTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pREmployeeTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pREmployeeTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stockOrderRequestTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stockOrderRequestTableAdapter, Me._stockOrderRequestTableAdapter.Connection)
                    Me._stockOrderRequestTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stockOrderRequestTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stockOrderRequestTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stockOrderRequestTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stockOrderRequestTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._daySummaryCategoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._daySummaryCategoryTableAdapter, Me._daySummaryCategoryTableAdapter.Connection)
                    Me._daySummaryCategoryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._daySummaryCategoryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._daySummaryCategoryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._daySummaryCategoryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._daySummaryCategoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._daySummaryItemTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._daySummaryItemTableAdapter, Me._daySummaryItemTableAdapter.Connection)
                    Me._daySummaryItemTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._daySummaryItemTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._daySummaryItemTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._daySummaryItemTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._daySummaryItemTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._chartOfAccountsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._chartOfAccountsTableAdapter, Me._chartOfAccountsTableAdapter.Connection)
                    Me._chartOfAccountsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._chartOfAccountsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._chartOfAccountsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._chartOfAccountsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._chartOfAccountsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._shiftsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._shiftsTableAdapter, Me._shiftsTableAdapter.Connection)
                    Me._shiftsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._shiftsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._shiftsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._shiftsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._shiftsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._orderTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._orderTBLTableAdapter, Me._orderTBLTableAdapter.Connection)
                    Me._orderTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._orderTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._orderTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._orderTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._orderTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._yearEndBalanceTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._yearEndBalanceTBLTableAdapter, Me._yearEndBalanceTBLTableAdapter.Connection)
                    Me._yearEndBalanceTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._yearEndBalanceTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._yearEndBalanceTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._yearEndBalanceTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._yearEndBalanceTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._financialYearTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._financialYearTBLTableAdapter, Me._financialYearTBLTableAdapter.Connection)
                    Me._financialYearTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._financialYearTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._financialYearTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._financialYearTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._financialYearTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fTP_TblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fTP_TblTableAdapter, Me._fTP_TblTableAdapter.Connection)
                    Me._fTP_TblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._fTP_TblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._fTP_TblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fTP_TblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fTP_TblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._wIPStagesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._wIPStagesTableAdapter, Me._wIPStagesTableAdapter.Connection)
                    Me._wIPStagesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._wIPStagesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._wIPStagesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._wIPStagesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._wIPStagesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pandLVerticalTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pandLVerticalTBLTableAdapter, Me._pandLVerticalTBLTableAdapter.Connection)
                    Me._pandLVerticalTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._pandLVerticalTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._pandLVerticalTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pandLVerticalTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pandLVerticalTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._shiftTenderTblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._shiftTenderTblTableAdapter, Me._shiftTenderTblTableAdapter.Connection)
                    Me._shiftTenderTblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._shiftTenderTblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._shiftTenderTblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._shiftTenderTblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._shiftTenderTblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._wIPCategoryHeadTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._wIPCategoryHeadTableAdapter, Me._wIPCategoryHeadTableAdapter.Connection)
                    Me._wIPCategoryHeadTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._wIPCategoryHeadTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._wIPCategoryHeadTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._wIPCategoryHeadTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._wIPCategoryHeadTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._balanceSheetVerticalTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._balanceSheetVerticalTBLTableAdapter, Me._balanceSheetVerticalTBLTableAdapter.Connection)
                    Me._balanceSheetVerticalTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._balanceSheetVerticalTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._balanceSheetVerticalTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._balanceSheetVerticalTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._balanceSheetVerticalTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._aMCTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aMCTBLTableAdapter, Me._aMCTBLTableAdapter.Connection)
                    Me._aMCTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._aMCTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._aMCTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._aMCTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._aMCTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._paymentFileTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._paymentFileTBLTableAdapter, Me._paymentFileTBLTableAdapter.Connection)
                    Me._paymentFileTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._paymentFileTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._paymentFileTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._paymentFileTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._paymentFileTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._wIPNotesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._wIPNotesTableAdapter, Me._wIPNotesTableAdapter.Connection)
                    Me._wIPNotesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._wIPNotesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._wIPNotesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._wIPNotesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._wIPNotesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kOT_OrderSectionHeadTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kOT_OrderSectionHeadTableAdapter, Me._kOT_OrderSectionHeadTableAdapter.Connection)
                    Me._kOT_OrderSectionHeadTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._kOT_OrderSectionHeadTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._kOT_OrderSectionHeadTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kOT_OrderSectionHeadTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kOT_OrderSectionHeadTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kOT_OrdersV2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kOT_OrdersV2TableAdapter, Me._kOT_OrdersV2TableAdapter.Connection)
                    Me._kOT_OrdersV2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._kOT_OrdersV2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._kOT_OrdersV2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kOT_OrdersV2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kOT_OrdersV2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kOT_ItemsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kOT_ItemsTableAdapter, Me._kOT_ItemsTableAdapter.Connection)
                    Me._kOT_ItemsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._kOT_ItemsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._kOT_ItemsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kOT_ItemsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kOT_ItemsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._itemMasterEnableTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._itemMasterEnableTableAdapter, Me._itemMasterEnableTableAdapter.Connection)
                    Me._itemMasterEnableTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._itemMasterEnableTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._itemMasterEnableTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._itemMasterEnableTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._itemMasterEnableTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._e_Invoice_Header_V1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._e_Invoice_Header_V1TableAdapter, Me._e_Invoice_Header_V1TableAdapter.Connection)
                    Me._e_Invoice_Header_V1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._e_Invoice_Header_V1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._e_Invoice_Header_V1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._e_Invoice_Header_V1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._e_Invoice_Header_V1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._e_Invoice_Items_V1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._e_Invoice_Items_V1TableAdapter, Me._e_Invoice_Items_V1TableAdapter.Connection)
                    Me._e_Invoice_Items_V1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._e_Invoice_Items_V1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._e_Invoice_Items_V1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._e_Invoice_Items_V1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._e_Invoice_Items_V1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._e_Invoice_VATBreakdown_V1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._e_Invoice_VATBreakdown_V1TableAdapter, Me._e_Invoice_VATBreakdown_V1TableAdapter.Connection)
                    Me._e_Invoice_VATBreakdown_V1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._e_Invoice_VATBreakdown_V1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._e_Invoice_VATBreakdown_V1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._e_Invoice_VATBreakdown_V1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._e_Invoice_VATBreakdown_V1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._e_Invoice_Attempt_V1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._e_Invoice_Attempt_V1TableAdapter, Me._e_Invoice_Attempt_V1TableAdapter.Connection)
                    Me._e_Invoice_Attempt_V1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._e_Invoice_Attempt_V1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._e_Invoice_Attempt_V1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._e_Invoice_Attempt_V1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._e_Invoice_Attempt_V1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._e_Invoice_Device_V1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._e_Invoice_Device_V1TableAdapter, Me._e_Invoice_Device_V1TableAdapter.Connection)
                    Me._e_Invoice_Device_V1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._e_Invoice_Device_V1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._e_Invoice_Device_V1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._e_Invoice_Device_V1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._e_Invoice_Device_V1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._e_Invoice_Document_V1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._e_Invoice_Document_V1TableAdapter, Me._e_Invoice_Document_V1TableAdapter.Connection)
                    Me._e_Invoice_Document_V1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._e_Invoice_Document_V1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._e_Invoice_Document_V1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._e_Invoice_Document_V1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._e_Invoice_Document_V1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._userGroup_TBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._userGroup_TBLTableAdapter, Me._userGroup_TBLTableAdapter.Connection)
                    Me._userGroup_TBLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._userGroup_TBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._userGroup_TBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._userGroup_TBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._userGroup_TBLTableAdapter.Adapter)
                    End If
                End If
                '---- Perform updates -----------
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '---- Commit updates -----------
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count)  _
                                - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count)  _
                                - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count)  _
                                    - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._accountGroupHeadTableAdapter) Is Nothing) Then
                    Me._accountGroupHeadTableAdapter.Connection = CType(revertConnections(Me._accountGroupHeadTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._accountGroupHeadTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._accountUndersTblTableAdapter) Is Nothing) Then
                    Me._accountUndersTblTableAdapter.Connection = CType(revertConnections(Me._accountUndersTblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._accountUndersTblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._accTBtblTableAdapter) Is Nothing) Then
                    Me._accTBtblTableAdapter.Connection = CType(revertConnections(Me._accTBtblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._accTBtblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._areaPartyTBLTableAdapter) Is Nothing) Then
                    Me._areaPartyTBLTableAdapter.Connection = CType(revertConnections(Me._areaPartyTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._areaPartyTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._attachDocTblTableAdapter) Is Nothing) Then
                    Me._attachDocTblTableAdapter.Connection = CType(revertConnections(Me._attachDocTblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._attachDocTblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._batchHeadTableAdapter) Is Nothing) Then
                    Me._batchHeadTableAdapter.Connection = CType(revertConnections(Me._batchHeadTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._batchHeadTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._branchHeadTblTableAdapter) Is Nothing) Then
                    Me._branchHeadTblTableAdapter.Connection = CType(revertConnections(Me._branchHeadTblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._branchHeadTblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._budgetAssignTableAdapter) Is Nothing) Then
                    Me._budgetAssignTableAdapter.Connection = CType(revertConnections(Me._budgetAssignTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._budgetAssignTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._budgetMainTableAdapter) Is Nothing) Then
                    Me._budgetMainTableAdapter.Connection = CType(revertConnections(Me._budgetMainTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._budgetMainTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bVSettleTableAdapter) Is Nothing) Then
                    Me._bVSettleTableAdapter.Connection = CType(revertConnections(Me._bVSettleTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._bVSettleTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._categoryHeadTableAdapter) Is Nothing) Then
                    Me._categoryHeadTableAdapter.Connection = CType(revertConnections(Me._categoryHeadTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._categoryHeadTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._companyTBLTableAdapter) Is Nothing) Then
                    Me._companyTBLTableAdapter.Connection = CType(revertConnections(Me._companyTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._companyTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cusTAndCTableAdapter) Is Nothing) Then
                    Me._cusTAndCTableAdapter.Connection = CType(revertConnections(Me._cusTAndCTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cusTAndCTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dBverTBLTableAdapter) Is Nothing) Then
                    Me._dBverTBLTableAdapter.Connection = CType(revertConnections(Me._dBverTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dBverTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eRGTableAdapter) Is Nothing) Then
                    Me._eRGTableAdapter.Connection = CType(revertConnections(Me._eRGTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._eRGTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._itemDescriptionTableAdapter) Is Nothing) Then
                    Me._itemDescriptionTableAdapter.Connection = CType(revertConnections(Me._itemDescriptionTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._itemDescriptionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._itemGroupTblTableAdapter) Is Nothing) Then
                    Me._itemGroupTblTableAdapter.Connection = CType(revertConnections(Me._itemGroupTblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._itemGroupTblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._itemHeadTblTableAdapter) Is Nothing) Then
                    Me._itemHeadTblTableAdapter.Connection = CType(revertConnections(Me._itemHeadTblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._itemHeadTblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ledgerHeadTblTableAdapter) Is Nothing) Then
                    Me._ledgerHeadTblTableAdapter.Connection = CType(revertConnections(Me._ledgerHeadTblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._ledgerHeadTblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ledgerMainTBLTableAdapter) Is Nothing) Then
                    Me._ledgerMainTBLTableAdapter.Connection = CType(revertConnections(Me._ledgerMainTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._ledgerMainTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ledgerVoucherTBLTableAdapter) Is Nothing) Then
                    Me._ledgerVoucherTBLTableAdapter.Connection = CType(revertConnections(Me._ledgerVoucherTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._ledgerVoucherTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._manufacturerTblTableAdapter) Is Nothing) Then
                    Me._manufacturerTblTableAdapter.Connection = CType(revertConnections(Me._manufacturerTblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._manufacturerTblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._notesTBLTableAdapter) Is Nothing) Then
                    Me._notesTBLTableAdapter.Connection = CType(revertConnections(Me._notesTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._notesTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._payRollTableAdapter) Is Nothing) Then
                    Me._payRollTableAdapter.Connection = CType(revertConnections(Me._payRollTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._payRollTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._projectHeadTableAdapter) Is Nothing) Then
                    Me._projectHeadTableAdapter.Connection = CType(revertConnections(Me._projectHeadTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._projectHeadTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._rackHeadTblTableAdapter) Is Nothing) Then
                    Me._rackHeadTblTableAdapter.Connection = CType(revertConnections(Me._rackHeadTblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._rackHeadTblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._reminderTableAdapter) Is Nothing) Then
                    Me._reminderTableAdapter.Connection = CType(revertConnections(Me._reminderTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._reminderTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._reportTittleTableAdapter) Is Nothing) Then
                    Me._reportTittleTableAdapter.Connection = CType(revertConnections(Me._reportTittleTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._reportTittleTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stockLocationHeadTableAdapter) Is Nothing) Then
                    Me._stockLocationHeadTableAdapter.Connection = CType(revertConnections(Me._stockLocationHeadTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stockLocationHeadTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._taxHeadTblTableAdapter) Is Nothing) Then
                    Me._taxHeadTblTableAdapter.Connection = CType(revertConnections(Me._taxHeadTblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._taxHeadTblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._transactionSingleTBLTableAdapter) Is Nothing) Then
                    Me._transactionSingleTBLTableAdapter.Connection = CType(revertConnections(Me._transactionSingleTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._transactionSingleTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._transactionsTBLTableAdapter) Is Nothing) Then
                    Me._transactionsTBLTableAdapter.Connection = CType(revertConnections(Me._transactionsTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._transactionsTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._transactioRpdWidthTableAdapter) Is Nothing) Then
                    Me._transactioRpdWidthTableAdapter.Connection = CType(revertConnections(Me._transactioRpdWidthTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._transactioRpdWidthTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._unitConvertionHeadTableAdapter) Is Nothing) Then
                    Me._unitConvertionHeadTableAdapter.Connection = CType(revertConnections(Me._unitConvertionHeadTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._unitConvertionHeadTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._unitTblTableAdapter) Is Nothing) Then
                    Me._unitTblTableAdapter.Connection = CType(revertConnections(Me._unitTblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._unitTblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._userAcc2TableAdapter) Is Nothing) Then
                    Me._userAcc2TableAdapter.Connection = CType(revertConnections(Me._userAcc2TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._userAcc2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._usrPrmissTableAdapter) Is Nothing) Then
                    Me._usrPrmissTableAdapter.Connection = CType(revertConnections(Me._usrPrmissTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._usrPrmissTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._voucherSettingTBLTableAdapter) Is Nothing) Then
                    Me._voucherSettingTBLTableAdapter.Connection = CType(revertConnections(Me._voucherSettingTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._voucherSettingTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dataEntryUpdTableAdapter) Is Nothing) Then
                    Me._dataEntryUpdTableAdapter.Connection = CType(revertConnections(Me._dataEntryUpdTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dataEntryUpdTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sMSSettingsTBLTableAdapter) Is Nothing) Then
                    Me._sMSSettingsTBLTableAdapter.Connection = CType(revertConnections(Me._sMSSettingsTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sMSSettingsTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sMSStoreTBLTableAdapter) Is Nothing) Then
                    Me._sMSStoreTBLTableAdapter.Connection = CType(revertConnections(Me._sMSStoreTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sMSStoreTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._taxCategoryHeadTableAdapter) Is Nothing) Then
                    Me._taxCategoryHeadTableAdapter.Connection = CType(revertConnections(Me._taxCategoryHeadTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._taxCategoryHeadTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._currencyHeadTableAdapter) Is Nothing) Then
                    Me._currencyHeadTableAdapter.Connection = CType(revertConnections(Me._currencyHeadTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._currencyHeadTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._activityMonitor2TableAdapter) Is Nothing) Then
                    Me._activityMonitor2TableAdapter.Connection = CType(revertConnections(Me._activityMonitor2TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._activityMonitor2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._profitMarginTBLTableAdapter) Is Nothing) Then
                    Me._profitMarginTBLTableAdapter.Connection = CType(revertConnections(Me._profitMarginTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._profitMarginTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._barcodeImageTblTableAdapter) Is Nothing) Then
                    Me._barcodeImageTblTableAdapter.Connection = CType(revertConnections(Me._barcodeImageTblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._barcodeImageTblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._countryListTBLTableAdapter) Is Nothing) Then
                    Me._countryListTBLTableAdapter.Connection = CType(revertConnections(Me._countryListTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._countryListTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stateListTBLTableAdapter) Is Nothing) Then
                    Me._stateListTBLTableAdapter.Connection = CType(revertConnections(Me._stateListTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stateListTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._serialsTBLTableAdapter) Is Nothing) Then
                    Me._serialsTBLTableAdapter.Connection = CType(revertConnections(Me._serialsTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._serialsTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._itemHeadSettingsTableAdapter) Is Nothing) Then
                    Me._itemHeadSettingsTableAdapter.Connection = CType(revertConnections(Me._itemHeadSettingsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._itemHeadSettingsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._serialsLedTBLTableAdapter) Is Nothing) Then
                    Me._serialsLedTBLTableAdapter.Connection = CType(revertConnections(Me._serialsLedTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._serialsLedTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._projectItemHeadTableAdapter) Is Nothing) Then
                    Me._projectItemHeadTableAdapter.Connection = CType(revertConnections(Me._projectItemHeadTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._projectItemHeadTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._taxSummaryTBLTableAdapter) Is Nothing) Then
                    Me._taxSummaryTBLTableAdapter.Connection = CType(revertConnections(Me._taxSummaryTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._taxSummaryTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sMSTemplateTBLTableAdapter) Is Nothing) Then
                    Me._sMSTemplateTBLTableAdapter.Connection = CType(revertConnections(Me._sMSTemplateTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sMSTemplateTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._voucherNamesTBLTableAdapter) Is Nothing) Then
                    Me._voucherNamesTBLTableAdapter.Connection = CType(revertConnections(Me._voucherNamesTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._voucherNamesTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sectionsTBLTableAdapter) Is Nothing) Then
                    Me._sectionsTBLTableAdapter.Connection = CType(revertConnections(Me._sectionsTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sectionsTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._projectLabelsTBLTableAdapter) Is Nothing) Then
                    Me._projectLabelsTBLTableAdapter.Connection = CType(revertConnections(Me._projectLabelsTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._projectLabelsTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._counterClossingTableAdapter) Is Nothing) Then
                    Me._counterClossingTableAdapter.Connection = CType(revertConnections(Me._counterClossingTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._counterClossingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._counterTrSummaryTableAdapter) Is Nothing) Then
                    Me._counterTrSummaryTableAdapter.Connection = CType(revertConnections(Me._counterTrSummaryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._counterTrSummaryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._counterUserLoginTableAdapter) Is Nothing) Then
                    Me._counterUserLoginTableAdapter.Connection = CType(revertConnections(Me._counterUserLoginTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._counterUserLoginTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ledgerAllMainTableAdapter) Is Nothing) Then
                    Me._ledgerAllMainTableAdapter.Connection = CType(revertConnections(Me._ledgerAllMainTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._ledgerAllMainTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vCRefHeadTableAdapter) Is Nothing) Then
                    Me._vCRefHeadTableAdapter.Connection = CType(revertConnections(Me._vCRefHeadTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vCRefHeadTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cLTraItmRptTableAdapter) Is Nothing) Then
                    Me._cLTraItmRptTableAdapter.Connection = CType(revertConnections(Me._cLTraItmRptTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cLTraItmRptTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cLTraSingleRptTableAdapter) Is Nothing) Then
                    Me._cLTraSingleRptTableAdapter.Connection = CType(revertConnections(Me._cLTraSingleRptTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cLTraSingleRptTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stkRptWidthRpTableAdapter) Is Nothing) Then
                    Me._stkRptWidthRpTableAdapter.Connection = CType(revertConnections(Me._stkRptWidthRpTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stkRptWidthRpTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._partyDataTableAdapter) Is Nothing) Then
                    Me._partyDataTableAdapter.Connection = CType(revertConnections(Me._partyDataTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._partyDataTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._summarisedTraItmRptTableAdapter) Is Nothing) Then
                    Me._summarisedTraItmRptTableAdapter.Connection = CType(revertConnections(Me._summarisedTraItmRptTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._summarisedTraItmRptTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._summariseSingleRptTableAdapter) Is Nothing) Then
                    Me._summariseSingleRptTableAdapter.Connection = CType(revertConnections(Me._summariseSingleRptTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._summariseSingleRptTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._orderMgmtTableAdapter) Is Nothing) Then
                    Me._orderMgmtTableAdapter.Connection = CType(revertConnections(Me._orderMgmtTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._orderMgmtTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pandLAccountTableAdapter) Is Nothing) Then
                    Me._pandLAccountTableAdapter.Connection = CType(revertConnections(Me._pandLAccountTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._pandLAccountTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tradingAccountTableAdapter) Is Nothing) Then
                    Me._tradingAccountTableAdapter.Connection = CType(revertConnections(Me._tradingAccountTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tradingAccountTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._physicalInventoryRegisterTableAdapter) Is Nothing) Then
                    Me._physicalInventoryRegisterTableAdapter.Connection = CType(revertConnections(Me._physicalInventoryRegisterTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._physicalInventoryRegisterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._balanceSheetAssetsTableAdapter) Is Nothing) Then
                    Me._balanceSheetAssetsTableAdapter.Connection = CType(revertConnections(Me._balanceSheetAssetsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._balanceSheetAssetsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._balanceSheetLiabilitiesTableAdapter) Is Nothing) Then
                    Me._balanceSheetLiabilitiesTableAdapter.Connection = CType(revertConnections(Me._balanceSheetLiabilitiesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._balanceSheetLiabilitiesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mOPSummaryTableAdapter) Is Nothing) Then
                    Me._mOPSummaryTableAdapter.Connection = CType(revertConnections(Me._mOPSummaryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._mOPSummaryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mOPBankSummaryTableAdapter) Is Nothing) Then
                    Me._mOPBankSummaryTableAdapter.Connection = CType(revertConnections(Me._mOPBankSummaryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._mOPBankSummaryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mOPCreditSummaryTableAdapter) Is Nothing) Then
                    Me._mOPCreditSummaryTableAdapter.Connection = CType(revertConnections(Me._mOPCreditSummaryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._mOPCreditSummaryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mOPEmployeeSummaryTableAdapter) Is Nothing) Then
                    Me._mOPEmployeeSummaryTableAdapter.Connection = CType(revertConnections(Me._mOPEmployeeSummaryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._mOPEmployeeSummaryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mOPUserSummaryTableAdapter) Is Nothing) Then
                    Me._mOPUserSummaryTableAdapter.Connection = CType(revertConnections(Me._mOPUserSummaryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._mOPUserSummaryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._zPOSReportTableAdapter) Is Nothing) Then
                    Me._zPOSReportTableAdapter.Connection = CType(revertConnections(Me._zPOSReportTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._zPOSReportTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._alternativeItemsTableAdapter) Is Nothing) Then
                    Me._alternativeItemsTableAdapter.Connection = CType(revertConnections(Me._alternativeItemsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._alternativeItemsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._inquiryListTblTableAdapter) Is Nothing) Then
                    Me._inquiryListTblTableAdapter.Connection = CType(revertConnections(Me._inquiryListTblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._inquiryListTblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._inquiryStatusTblTableAdapter) Is Nothing) Then
                    Me._inquiryStatusTblTableAdapter.Connection = CType(revertConnections(Me._inquiryStatusTblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._inquiryStatusTblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._itemAddonsTableAdapter) Is Nothing) Then
                    Me._itemAddonsTableAdapter.Connection = CType(revertConnections(Me._itemAddonsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._itemAddonsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._batchAutoGenTableAdapter) Is Nothing) Then
                    Me._batchAutoGenTableAdapter.Connection = CType(revertConnections(Me._batchAutoGenTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._batchAutoGenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kOTStatusTBLTableAdapter) Is Nothing) Then
                    Me._kOTStatusTBLTableAdapter.Connection = CType(revertConnections(Me._kOTStatusTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._kOTStatusTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pRAttendanceTBLTableAdapter) Is Nothing) Then
                    Me._pRAttendanceTBLTableAdapter.Connection = CType(revertConnections(Me._pRAttendanceTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._pRAttendanceTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pREmployeeTBLTableAdapter) Is Nothing) Then
                    Me._pREmployeeTBLTableAdapter.Connection = CType(revertConnections(Me._pREmployeeTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._pREmployeeTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stockOrderRequestTableAdapter) Is Nothing) Then
                    Me._stockOrderRequestTableAdapter.Connection = CType(revertConnections(Me._stockOrderRequestTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stockOrderRequestTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._daySummaryCategoryTableAdapter) Is Nothing) Then
                    Me._daySummaryCategoryTableAdapter.Connection = CType(revertConnections(Me._daySummaryCategoryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._daySummaryCategoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._daySummaryItemTableAdapter) Is Nothing) Then
                    Me._daySummaryItemTableAdapter.Connection = CType(revertConnections(Me._daySummaryItemTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._daySummaryItemTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._chartOfAccountsTableAdapter) Is Nothing) Then
                    Me._chartOfAccountsTableAdapter.Connection = CType(revertConnections(Me._chartOfAccountsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._chartOfAccountsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._shiftsTableAdapter) Is Nothing) Then
                    Me._shiftsTableAdapter.Connection = CType(revertConnections(Me._shiftsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._shiftsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._orderTBLTableAdapter) Is Nothing) Then
                    Me._orderTBLTableAdapter.Connection = CType(revertConnections(Me._orderTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._orderTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._yearEndBalanceTBLTableAdapter) Is Nothing) Then
                    Me._yearEndBalanceTBLTableAdapter.Connection = CType(revertConnections(Me._yearEndBalanceTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._yearEndBalanceTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._financialYearTBLTableAdapter) Is Nothing) Then
                    Me._financialYearTBLTableAdapter.Connection = CType(revertConnections(Me._financialYearTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._financialYearTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fTP_TblTableAdapter) Is Nothing) Then
                    Me._fTP_TblTableAdapter.Connection = CType(revertConnections(Me._fTP_TblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._fTP_TblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._wIPStagesTableAdapter) Is Nothing) Then
                    Me._wIPStagesTableAdapter.Connection = CType(revertConnections(Me._wIPStagesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._wIPStagesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pandLVerticalTBLTableAdapter) Is Nothing) Then
                    Me._pandLVerticalTBLTableAdapter.Connection = CType(revertConnections(Me._pandLVerticalTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._pandLVerticalTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._shiftTenderTblTableAdapter) Is Nothing) Then
                    Me._shiftTenderTblTableAdapter.Connection = CType(revertConnections(Me._shiftTenderTblTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._shiftTenderTblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._wIPCategoryHeadTableAdapter) Is Nothing) Then
                    Me._wIPCategoryHeadTableAdapter.Connection = CType(revertConnections(Me._wIPCategoryHeadTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._wIPCategoryHeadTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._balanceSheetVerticalTBLTableAdapter) Is Nothing) Then
                    Me._balanceSheetVerticalTBLTableAdapter.Connection = CType(revertConnections(Me._balanceSheetVerticalTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._balanceSheetVerticalTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._aMCTBLTableAdapter) Is Nothing) Then
                    Me._aMCTBLTableAdapter.Connection = CType(revertConnections(Me._aMCTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._aMCTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._paymentFileTBLTableAdapter) Is Nothing) Then
                    Me._paymentFileTBLTableAdapter.Connection = CType(revertConnections(Me._paymentFileTBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._paymentFileTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._wIPNotesTableAdapter) Is Nothing) Then
                    Me._wIPNotesTableAdapter.Connection = CType(revertConnections(Me._wIPNotesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._wIPNotesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kOT_OrderSectionHeadTableAdapter) Is Nothing) Then
                    Me._kOT_OrderSectionHeadTableAdapter.Connection = CType(revertConnections(Me._kOT_OrderSectionHeadTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._kOT_OrderSectionHeadTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kOT_OrdersV2TableAdapter) Is Nothing) Then
                    Me._kOT_OrdersV2TableAdapter.Connection = CType(revertConnections(Me._kOT_OrdersV2TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._kOT_OrdersV2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kOT_ItemsTableAdapter) Is Nothing) Then
                    Me._kOT_ItemsTableAdapter.Connection = CType(revertConnections(Me._kOT_ItemsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._kOT_ItemsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._itemMasterEnableTableAdapter) Is Nothing) Then
                    Me._itemMasterEnableTableAdapter.Connection = CType(revertConnections(Me._itemMasterEnableTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._itemMasterEnableTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._e_Invoice_Header_V1TableAdapter) Is Nothing) Then
                    Me._e_Invoice_Header_V1TableAdapter.Connection = CType(revertConnections(Me._e_Invoice_Header_V1TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._e_Invoice_Header_V1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._e_Invoice_Items_V1TableAdapter) Is Nothing) Then
                    Me._e_Invoice_Items_V1TableAdapter.Connection = CType(revertConnections(Me._e_Invoice_Items_V1TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._e_Invoice_Items_V1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._e_Invoice_VATBreakdown_V1TableAdapter) Is Nothing) Then
                    Me._e_Invoice_VATBreakdown_V1TableAdapter.Connection = CType(revertConnections(Me._e_Invoice_VATBreakdown_V1TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._e_Invoice_VATBreakdown_V1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._e_Invoice_Attempt_V1TableAdapter) Is Nothing) Then
                    Me._e_Invoice_Attempt_V1TableAdapter.Connection = CType(revertConnections(Me._e_Invoice_Attempt_V1TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._e_Invoice_Attempt_V1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._e_Invoice_Device_V1TableAdapter) Is Nothing) Then
                    Me._e_Invoice_Device_V1TableAdapter.Connection = CType(revertConnections(Me._e_Invoice_Device_V1TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._e_Invoice_Device_V1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._e_Invoice_Document_V1TableAdapter) Is Nothing) Then
                    Me._e_Invoice_Document_V1TableAdapter.Connection = CType(revertConnections(Me._e_Invoice_Document_V1TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._e_Invoice_Document_V1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._userGroup_TBLTableAdapter) Is Nothing) Then
                    Me._userGroup_TBLTableAdapter.Connection = CType(revertConnections(Me._userGroup_TBLTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._userGroup_TBLTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count)  _
                                - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
    End Class
End Namespace
