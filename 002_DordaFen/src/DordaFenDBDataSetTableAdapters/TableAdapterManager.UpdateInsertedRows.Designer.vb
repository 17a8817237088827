Option Strict Off
Option Explicit On

Namespace Global.DordaFen.DordaFenDBDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As DordaFenDBDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._e_Invoice_Device_V1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.E_Invoice_Device_V1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._e_Invoice_Device_V1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._e_Invoice_Header_V1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.E_Invoice_Header_V1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._e_Invoice_Header_V1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._e_Invoice_Document_V1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.E_Invoice_Document_V1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._e_Invoice_Document_V1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._inquiryStatusTblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.InquiryStatusTbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._inquiryStatusTblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._inquiryListTblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.InquiryListTbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._inquiryListTblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._alternativeItemsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.AlternativeItems.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._alternativeItemsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._zPOSReportTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ZPOSReport.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._zPOSReportTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._mOPUserSummaryTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.MOPUserSummary.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._mOPUserSummaryTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._mOPEmployeeSummaryTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.MOPEmployeeSummary.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._mOPEmployeeSummaryTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._mOPCreditSummaryTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.MOPCreditSummary.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._mOPCreditSummaryTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._mOPBankSummaryTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.MOPBankSummary.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._mOPBankSummaryTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._mOPSummaryTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.MOPSummary.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._mOPSummaryTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._balanceSheetLiabilitiesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.BalanceSheetLiabilities.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._balanceSheetLiabilitiesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._balanceSheetAssetsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.BalanceSheetAssets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._balanceSheetAssetsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._physicalInventoryRegisterTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.PhysicalInventoryRegister.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._physicalInventoryRegisterTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._tradingAccountTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.TradingAccount.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._tradingAccountTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._pandLAccountTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.PandLAccount.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._pandLAccountTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._orderMgmtTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.OrderMgmt.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._orderMgmtTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._summariseSingleRptTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.SummariseSingleRpt.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._summariseSingleRptTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._summarisedTraItmRptTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.SummarisedTraItmRpt.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._summarisedTraItmRptTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._partyDataTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.PartyData.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._partyDataTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._stkRptWidthRpTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.StkRptWidthRp.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._stkRptWidthRpTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cLTraSingleRptTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.CLTraSingleRpt.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cLTraSingleRptTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cLTraItmRptTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.CLTraItmRpt.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cLTraItmRptTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._vCRefHeadTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.VCRefHead.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._vCRefHeadTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._ledgerAllMainTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.LedgerAllMain.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._ledgerAllMainTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._counterUserLoginTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.CounterUserLogin.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._counterUserLoginTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._itemAddonsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ItemAddons.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._itemAddonsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._batchAutoGenTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.BatchAutoGen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._batchAutoGenTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._pRAttendanceTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.PRAttendanceTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._pRAttendanceTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._counterTrSummaryTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.CounterTrSummary.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._counterTrSummaryTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._e_Invoice_Attempt_V1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.E_Invoice_Attempt_V1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._e_Invoice_Attempt_V1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._e_Invoice_VATBreakdown_V1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.E_Invoice_VATBreakdown_V1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._e_Invoice_VATBreakdown_V1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._e_Invoice_Items_V1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.E_Invoice_Items_V1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._e_Invoice_Items_V1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._itemMasterEnableTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ItemMasterEnable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._itemMasterEnableTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._kOT_ItemsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.KOT_Items.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._kOT_ItemsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._kOT_OrdersV2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.KOT_OrdersV2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._kOT_OrdersV2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._kOT_OrderSectionHeadTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.KOT_OrderSectionHead.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._kOT_OrderSectionHeadTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._wIPNotesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.WIPNotes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._wIPNotesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._paymentFileTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.PaymentFileTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._paymentFileTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._aMCTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.AMCTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._aMCTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._balanceSheetVerticalTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.BalanceSheetVerticalTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._balanceSheetVerticalTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._wIPCategoryHeadTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.WIPCategoryHead.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._wIPCategoryHeadTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._shiftTenderTblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ShiftTenderTbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._shiftTenderTblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._pandLVerticalTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.PandLVerticalTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._pandLVerticalTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._wIPStagesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.WIPStages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._wIPStagesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._fTP_TblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.FTP_Tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._fTP_TblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._financialYearTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.FinancialYearTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._financialYearTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._yearEndBalanceTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.YearEndBalanceTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._yearEndBalanceTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._orderTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.OrderTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._orderTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._shiftsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Shifts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._shiftsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._chartOfAccountsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ChartOfAccounts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._chartOfAccountsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._daySummaryItemTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.DaySummaryItem.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._daySummaryItemTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._daySummaryCategoryTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.DaySummaryCategory.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._daySummaryCategoryTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._stockOrderRequestTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.StockOrderRequest.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._stockOrderRequestTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._pREmployeeTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.PREmployeeTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._pREmployeeTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._kOTStatusTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.KOTStatusTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._kOTStatusTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._accountGroupHeadTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.AccountGroupHead.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._accountGroupHeadTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._counterClossingTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.CounterClossing.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._counterClossingTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sectionsTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.SectionsTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sectionsTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._rackHeadTblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.RackHeadTbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._rackHeadTblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._projectHeadTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ProjectHead.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._projectHeadTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._payRollTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.PayRoll.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._payRollTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._notesTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.NotesTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._notesTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._manufacturerTblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ManufacturerTbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._manufacturerTblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._ledgerVoucherTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.LedgerVoucherTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._ledgerVoucherTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._ledgerMainTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.LedgerMainTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._ledgerMainTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._ledgerHeadTblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.LedgerHeadTbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._ledgerHeadTblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._itemHeadTblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ItemHeadTbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._itemHeadTblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._itemGroupTblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ItemGroupTbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._itemGroupTblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._itemDescriptionTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ItemDescription.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._itemDescriptionTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._eRGTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ERG.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._eRGTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._dBverTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.DBverTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._dBverTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cusTAndCTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.CusTAndC.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cusTAndCTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._companyTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.CompanyTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._companyTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._categoryHeadTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.CategoryHead.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._categoryHeadTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._bVSettleTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.BVSettle.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._bVSettleTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._budgetMainTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.BudgetMain.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._budgetMainTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._budgetAssignTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.BudgetAssign.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._budgetAssignTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._branchHeadTblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.BranchHeadTbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._branchHeadTblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._batchHeadTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.BatchHead.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._batchHeadTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._attachDocTblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.AttachDocTbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._attachDocTblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._areaPartyTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.AreaPartyTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._areaPartyTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._accTBtblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.AccTBtbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._accTBtblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._accountUndersTblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.AccountUndersTbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._accountUndersTblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._reminderTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Reminder.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._reminderTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._projectLabelsTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ProjectLabelsTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._projectLabelsTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._reportTittleTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ReportTittle.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._reportTittleTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._taxHeadTblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.TaxHeadTbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._taxHeadTblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._voucherNamesTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.VoucherNamesTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._voucherNamesTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sMSTemplateTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.SMSTemplateTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sMSTemplateTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._taxSummaryTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.TaxSummaryTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._taxSummaryTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._projectItemHeadTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ProjectItemHead.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._projectItemHeadTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._serialsLedTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.SerialsLedTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._serialsLedTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._itemHeadSettingsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ItemHeadSettings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._itemHeadSettingsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._serialsTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.SerialsTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._serialsTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._stateListTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.StateListTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._stateListTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._countryListTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.CountryListTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._countryListTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._barcodeImageTblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.BarcodeImageTbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._barcodeImageTblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._profitMarginTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ProfitMarginTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._profitMarginTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._activityMonitor2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.ActivityMonitor2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._activityMonitor2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._currencyHeadTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.CurrencyHead.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._currencyHeadTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._taxCategoryHeadTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.TaxCategoryHead.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._taxCategoryHeadTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sMSStoreTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.SMSStoreTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sMSStoreTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sMSSettingsTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.SMSSettingsTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sMSSettingsTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._dataEntryUpdTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.DataEntryUpd.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._dataEntryUpdTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._voucherSettingTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.VoucherSettingTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._voucherSettingTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._usrPrmissTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.UsrPrmiss.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._usrPrmissTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._userAcc2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.UserAcc2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._userAcc2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._unitTblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.UnitTbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._unitTblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._unitConvertionHeadTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.UnitConvertionHead.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._unitConvertionHeadTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._transactioRpdWidthTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.TransactioRpdWidth.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._transactioRpdWidthTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._transactionsTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.TransactionsTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._transactionsTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._transactionSingleTBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.TransactionSingleTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._transactionSingleTBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._stockLocationHeadTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.StockLocationHead.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._stockLocationHeadTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._userGroup_TBLTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.UserGroup_TBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._userGroup_TBLTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            Return result
        End Function
    End Class
    
End Namespace
