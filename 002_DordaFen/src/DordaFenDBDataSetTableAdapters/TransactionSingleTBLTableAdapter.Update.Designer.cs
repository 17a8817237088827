#pragma warning disable 1591

namespace DordaFen.DordaFenDBDataSetTableAdapters {
    /// <summary>
    ///Represents the connection and commands used to retrieve and save data.
    ///</summary>
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.ComponentModel.DataObjectAttribute(true)]
    [global::System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" +
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
    public partial class TransactionSingleTBLTableAdapter : global::System.ComponentModel.Component {
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
        [global::System.ComponentModel.DataObjectMethodAttribute(global::System.ComponentModel.DataObjectMethodType.Update, true)]
        public virtual int Update(
                    string MSVoucherName, 
                    string MSVoucherType, 
                    global::System.Nullable<int> MSInvNo, 
                    string MSParyt, 
                    string MSTaxNo, 
                    string MSReference, 
                    global::System.Nullable<global::System.DateTime> MSDate, 
                    global::System.Nullable<global::System.TimeSpan> MSTime, 
                    string MSPriceList, 
                    string MSEmployee, 
                    string MSUser, 
                    string MSBranch, 
                    global::System.Nullable<decimal> MSTotalQty, 
                    global::System.Nullable<decimal> MSSgstTotal, 
                    global::System.Nullable<decimal> MSCgstTotal, 
                    global::System.Nullable<decimal> MSIgstTotal, 
                    global::System.Nullable<decimal> MSCessTotal, 
                    global::System.Nullable<decimal> MSGrandTotal, 
                    global::System.Nullable<decimal> MSDiscountTotal, 
                    global::System.Nullable<decimal> MSTaxableAmtTotal, 
                    global::System.Nullable<decimal> MSTaxTotal, 
                    global::System.Nullable<decimal> MSNetTotal, 
                    global::System.Nullable<decimal> MSProfitTotal, 
                    string MSModeOfPayment, 
                    string MSMOPCashAccount, 
                    global::System.Nullable<decimal> MSMOPCashAmt, 
                    string MSMOPBankAccount, 
                    global::System.Nullable<decimal> MSMOPBankAmt, 
                    string MSMOPCreditAccount, 
                    global::System.Nullable<decimal> MSMOPCreditAmt, 
                    global::System.Nullable<decimal> MSExtraAccounts, 
                    string MSExtraAccDetails, 
                    string MSNarration, 
                    string MSImportingStatus, 
                    string MSAmtInwords, 
                    global::System.Nullable<decimal> MSCollectedAmt, 
                    global::System.Nullable<decimal> MSBalanceAmt, 
                    global::System.Nullable<decimal> MSExtraAccAmt, 
                    global::System.Nullable<decimal> MSNetMinExtraAcc, 
                    string MSDestinationBranch, 
                    string MSTransactionBranch, 
                    string MSProcessStatus, 
                    string MSStkLocation, 
                    string MSStkDestLocation, 
                    global::System.Nullable<decimal> MSRoud, 
                    string MSRoudSymbol, 
                    string MSProjectRef, 
                    string MSArea, 
                    global::System.Nullable<decimal> MSTotalCost, 
                    string MSTAXCatShortNo, 
                    string MSDateTime, 
                    string MSGSTBusinessType, 
                    string MSGSTTransactonType, 
                    string MSPartyState, 
                    string MSPartyStateCode, 
                    string MSConvCurrencyNM, 
                    global::System.Nullable<decimal> MSConvCurrencyRate, 
                    global::System.Nullable<decimal> MSConvDiscTotal, 
                    string MSConvInwords, 
                    global::System.Nullable<decimal> MSConvNetPriceTotal, 
                    global::System.Nullable<decimal> MSConvNetTotal, 
                    global::System.Nullable<decimal> MSConvPriceTotal, 
                    global::System.Nullable<decimal> MSConvTaxTotal, 
                    global::System.Nullable<global::System.DateTime> MDueDate, 
                    string MSRef1, 
                    string MSRef10, 
                    string MSRef2, 
                    string MSRef3, 
                    string MSRef4, 
                    string MSRef5, 
                    string MSRef6, 
                    string MSRef7, 
                    string MSRef8, 
                    string MSRef9, 
                    global::System.Nullable<decimal> MSNonTaxableValue, 
                    string MSPartyAddress, 
                    string MSPartyMob, 
                    string MSOrderType, 
                    string MSOrderRef, 
                    global::System.Nullable<decimal> MSProfitPer, 
                    string MSShift, 
                    global::System.Nullable<decimal> MSFreeAmt, 
                    global::System.Nullable<decimal> MSFreeQty, 
                    string MSOrderID, 
                    string MSTaxCalculationMode, 
                    global::System.Nullable<decimal> MSCustomsBillAmt, 
                    global::System.Nullable<decimal> MSCustomsCIFValue, 
                    string MSCustomsCurrency, 
                    global::System.Nullable<global::System.DateTime> MSCustomsDate, 
                    global::System.Nullable<decimal> MSCustomsDefinite, 
                    string MSCustomsDocNo, 
                    global::System.Nullable<decimal> MSCustomsDuty, 
                    global::System.Nullable<decimal> MSCustomsOtherCharges, 
                    global::System.Nullable<decimal> MSCustomsTaxable, 
                    global::System.Nullable<decimal> MSCustomsVAT, 
                    string MSCustomsMOP, 
                    global::System.Nullable<decimal> MSTotalAverageCost, 
                    global::System.Nullable<decimal> MSTotalLandingCost, 
                    global::System.Nullable<decimal> MSTotalLastCost, 
                    string MSWIPRef, 
                    string MSEmployeeMob, 
                    int Original_MSID, 
                    string Original_MSVoucherName, 
                    string Original_MSVoucherType, 
                    global::System.Nullable<int> Original_MSInvNo, 
                    string Original_MSParyt, 
                    string Original_MSTaxNo, 
                    global::System.Nullable<global::System.DateTime> Original_MSDate, 
                    global::System.Nullable<global::System.TimeSpan> Original_MSTime, 
                    string Original_MSPriceList, 
                    string Original_MSEmployee, 
                    string Original_MSUser, 
                    string Original_MSBranch, 
                    global::System.Nullable<decimal> Original_MSTotalQty, 
                    global::System.Nullable<decimal> Original_MSSgstTotal, 
                    global::System.Nullable<decimal> Original_MSCgstTotal, 
                    global::System.Nullable<decimal> Original_MSIgstTotal, 
                    global::System.Nullable<decimal> Original_MSCessTotal, 
                    global::System.Nullable<decimal> Original_MSGrandTotal, 
                    global::System.Nullable<decimal> Original_MSDiscountTotal, 
                    global::System.Nullable<decimal> Original_MSTaxableAmtTotal, 
                    global::System.Nullable<decimal> Original_MSTaxTotal, 
                    global::System.Nullable<decimal> Original_MSNetTotal, 
                    global::System.Nullable<decimal> Original_MSProfitTotal, 
                    string Original_MSModeOfPayment, 
                    string Original_MSMOPCashAccount, 
                    global::System.Nullable<decimal> Original_MSMOPCashAmt, 
                    string Original_MSMOPBankAccount, 
                    global::System.Nullable<decimal> Original_MSMOPBankAmt, 
                    string Original_MSMOPCreditAccount, 
                    global::System.Nullable<decimal> Original_MSMOPCreditAmt, 
                    global::System.Nullable<decimal> Original_MSExtraAccounts, 
                    string Original_MSImportingStatus, 
                    global::System.Nullable<decimal> Original_MSCollectedAmt, 
                    global::System.Nullable<decimal> Original_MSBalanceAmt, 
                    global::System.Nullable<decimal> Original_MSExtraAccAmt, 
                    global::System.Nullable<decimal> Original_MSNetMinExtraAcc, 
                    string Original_MSDestinationBranch, 
                    string Original_MSTransactionBranch, 
                    string Original_MSProcessStatus, 
                    string Original_MSStkLocation, 
                    string Original_MSStkDestLocation, 
                    global::System.Nullable<decimal> Original_MSRoud, 
                    string Original_MSRoudSymbol, 
                    string Original_MSProjectRef, 
                    string Original_MSArea, 
                    global::System.Nullable<decimal> Original_MSTotalCost, 
                    string Original_MSTAXCatShortNo, 
                    string Original_MSDateTime, 
                    string Original_MSGSTBusinessType, 
                    string Original_MSGSTTransactonType, 
                    string Original_MSPartyState, 
                    string Original_MSPartyStateCode, 
                    string Original_MSConvCurrencyNM, 
                    global::System.Nullable<decimal> Original_MSConvCurrencyRate, 
                    global::System.Nullable<decimal> Original_MSConvDiscTotal, 
                    global::System.Nullable<decimal> Original_MSConvNetPriceTotal, 
                    global::System.Nullable<decimal> Original_MSConvNetTotal, 
                    global::System.Nullable<decimal> Original_MSConvPriceTotal, 
                    global::System.Nullable<decimal> Original_MSConvTaxTotal, 
                    global::System.Nullable<global::System.DateTime> Original_MDueDate, 
                    string Original_MSRef10, 
                    string Original_MSRef3, 
                    string Original_MSRef4, 
                    string Original_MSRef5, 
                    string Original_MSRef6, 
                    string Original_MSRef7, 
                    string Original_MSRef8, 
                    string Original_MSRef9, 
                    global::System.Nullable<decimal> Original_MSNonTaxableValue, 
                    string Original_MSPartyMob, 
                    string Original_MSOrderType, 
                    string Original_MSOrderRef, 
                    global::System.Nullable<decimal> Original_MSProfitPer, 
                    string Original_MSShift, 
                    global::System.Nullable<decimal> Original_MSFreeAmt, 
                    global::System.Nullable<decimal> Original_MSFreeQty, 
                    string Original_MSOrderID, 
                    string Original_MSTaxCalculationMode, 
                    global::System.Nullable<decimal> Original_MSCustomsBillAmt, 
                    global::System.Nullable<decimal> Original_MSCustomsCIFValue, 
                    string Original_MSCustomsCurrency, 
                    global::System.Nullable<global::System.DateTime> Original_MSCustomsDate, 
                    global::System.Nullable<decimal> Original_MSCustomsDefinite, 
                    string Original_MSCustomsDocNo, 
                    global::System.Nullable<decimal> Original_MSCustomsDuty, 
                    global::System.Nullable<decimal> Original_MSCustomsOtherCharges, 
                    global::System.Nullable<decimal> Original_MSCustomsTaxable, 
                    global::System.Nullable<decimal> Original_MSCustomsVAT, 
                    string Original_MSCustomsMOP, 
                    global::System.Nullable<decimal> Original_MSTotalAverageCost, 
                    global::System.Nullable<decimal> Original_MSTotalLandingCost, 
                    global::System.Nullable<decimal> Original_MSTotalLastCost, 
                    string Original_MSWIPRef, 
                    string Original_MSEmployeeMob, 
                    int MSID) {
            if ((MSVoucherName == null)) {
                this.Adapter.UpdateCommand.Parameters[0].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[0].Value = ((object)(MSVoucherName));
            }
            if ((MSVoucherType == null)) {
                this.Adapter.UpdateCommand.Parameters[1].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[1].Value = ((object)(MSVoucherType));
            }
            if ((MSInvNo.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[2].Value = ((object)(MSInvNo.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[2].Value = global::System.DBNull.Value;
            }
            if ((MSParyt == null)) {
                this.Adapter.UpdateCommand.Parameters[3].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[3].Value = ((object)(MSParyt));
            }
            if ((MSTaxNo == null)) {
                this.Adapter.UpdateCommand.Parameters[4].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[4].Value = ((object)(MSTaxNo));
            }
            if ((MSReference == null)) {
                this.Adapter.UpdateCommand.Parameters[5].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[5].Value = ((object)(MSReference));
            }
            if ((MSDate.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[6].Value = ((object)(MSDate.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[6].Value = global::System.DBNull.Value;
            }
            if ((MSTime.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[7].Value = ((object)(MSTime.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[7].Value = global::System.DBNull.Value;
            }
            if ((MSPriceList == null)) {
                this.Adapter.UpdateCommand.Parameters[8].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[8].Value = ((object)(MSPriceList));
            }
            if ((MSEmployee == null)) {
                this.Adapter.UpdateCommand.Parameters[9].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[9].Value = ((object)(MSEmployee));
            }
            if ((MSUser == null)) {
                this.Adapter.UpdateCommand.Parameters[10].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[10].Value = ((object)(MSUser));
            }
            if ((MSBranch == null)) {
                this.Adapter.UpdateCommand.Parameters[11].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[11].Value = ((object)(MSBranch));
            }
            if ((MSTotalQty.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[12].Value = ((object)(MSTotalQty.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[12].Value = global::System.DBNull.Value;
            }
            if ((MSSgstTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[13].Value = ((object)(MSSgstTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[13].Value = global::System.DBNull.Value;
            }
            if ((MSCgstTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[14].Value = ((object)(MSCgstTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[14].Value = global::System.DBNull.Value;
            }
            if ((MSIgstTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[15].Value = ((object)(MSIgstTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[15].Value = global::System.DBNull.Value;
            }
            if ((MSCessTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[16].Value = ((object)(MSCessTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[16].Value = global::System.DBNull.Value;
            }
            if ((MSGrandTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[17].Value = ((object)(MSGrandTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[17].Value = global::System.DBNull.Value;
            }
            if ((MSDiscountTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[18].Value = ((object)(MSDiscountTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[18].Value = global::System.DBNull.Value;
            }
            if ((MSTaxableAmtTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[19].Value = ((object)(MSTaxableAmtTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[19].Value = global::System.DBNull.Value;
            }
            if ((MSTaxTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[20].Value = ((object)(MSTaxTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[20].Value = global::System.DBNull.Value;
            }
            if ((MSNetTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[21].Value = ((object)(MSNetTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[21].Value = global::System.DBNull.Value;
            }
            if ((MSProfitTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[22].Value = ((object)(MSProfitTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[22].Value = global::System.DBNull.Value;
            }
            if ((MSModeOfPayment == null)) {
                this.Adapter.UpdateCommand.Parameters[23].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[23].Value = ((object)(MSModeOfPayment));
            }
            if ((MSMOPCashAccount == null)) {
                this.Adapter.UpdateCommand.Parameters[24].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[24].Value = ((object)(MSMOPCashAccount));
            }
            if ((MSMOPCashAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[25].Value = ((object)(MSMOPCashAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[25].Value = global::System.DBNull.Value;
            }
            if ((MSMOPBankAccount == null)) {
                this.Adapter.UpdateCommand.Parameters[26].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[26].Value = ((object)(MSMOPBankAccount));
            }
            if ((MSMOPBankAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[27].Value = ((object)(MSMOPBankAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[27].Value = global::System.DBNull.Value;
            }
            if ((MSMOPCreditAccount == null)) {
                this.Adapter.UpdateCommand.Parameters[28].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[28].Value = ((object)(MSMOPCreditAccount));
            }
            if ((MSMOPCreditAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[29].Value = ((object)(MSMOPCreditAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[29].Value = global::System.DBNull.Value;
            }
            if ((MSExtraAccounts.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[30].Value = ((object)(MSExtraAccounts.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[30].Value = global::System.DBNull.Value;
            }
            if ((MSExtraAccDetails == null)) {
                this.Adapter.UpdateCommand.Parameters[31].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[31].Value = ((object)(MSExtraAccDetails));
            }
            if ((MSNarration == null)) {
                this.Adapter.UpdateCommand.Parameters[32].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[32].Value = ((object)(MSNarration));
            }
            if ((MSImportingStatus == null)) {
                this.Adapter.UpdateCommand.Parameters[33].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[33].Value = ((object)(MSImportingStatus));
            }
            if ((MSAmtInwords == null)) {
                this.Adapter.UpdateCommand.Parameters[34].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[34].Value = ((object)(MSAmtInwords));
            }
            if ((MSCollectedAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[35].Value = ((object)(MSCollectedAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[35].Value = global::System.DBNull.Value;
            }
            if ((MSBalanceAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[36].Value = ((object)(MSBalanceAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[36].Value = global::System.DBNull.Value;
            }
            if ((MSExtraAccAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[37].Value = ((object)(MSExtraAccAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[37].Value = global::System.DBNull.Value;
            }
            if ((MSNetMinExtraAcc.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[38].Value = ((object)(MSNetMinExtraAcc.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[38].Value = global::System.DBNull.Value;
            }
            if ((MSDestinationBranch == null)) {
                this.Adapter.UpdateCommand.Parameters[39].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[39].Value = ((object)(MSDestinationBranch));
            }
            if ((MSTransactionBranch == null)) {
                this.Adapter.UpdateCommand.Parameters[40].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[40].Value = ((object)(MSTransactionBranch));
            }
            if ((MSProcessStatus == null)) {
                this.Adapter.UpdateCommand.Parameters[41].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[41].Value = ((object)(MSProcessStatus));
            }
            if ((MSStkLocation == null)) {
                this.Adapter.UpdateCommand.Parameters[42].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[42].Value = ((object)(MSStkLocation));
            }
            if ((MSStkDestLocation == null)) {
                this.Adapter.UpdateCommand.Parameters[43].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[43].Value = ((object)(MSStkDestLocation));
            }
            if ((MSRoud.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[44].Value = ((object)(MSRoud.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[44].Value = global::System.DBNull.Value;
            }
            if ((MSRoudSymbol == null)) {
                this.Adapter.UpdateCommand.Parameters[45].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[45].Value = ((object)(MSRoudSymbol));
            }
            if ((MSProjectRef == null)) {
                this.Adapter.UpdateCommand.Parameters[46].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[46].Value = ((object)(MSProjectRef));
            }
            if ((MSArea == null)) {
                this.Adapter.UpdateCommand.Parameters[47].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[47].Value = ((object)(MSArea));
            }
            if ((MSTotalCost.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[48].Value = ((object)(MSTotalCost.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[48].Value = global::System.DBNull.Value;
            }
            if ((MSTAXCatShortNo == null)) {
                this.Adapter.UpdateCommand.Parameters[49].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[49].Value = ((object)(MSTAXCatShortNo));
            }
            if ((MSDateTime == null)) {
                this.Adapter.UpdateCommand.Parameters[50].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[50].Value = ((object)(MSDateTime));
            }
            if ((MSGSTBusinessType == null)) {
                this.Adapter.UpdateCommand.Parameters[51].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[51].Value = ((object)(MSGSTBusinessType));
            }
            if ((MSGSTTransactonType == null)) {
                this.Adapter.UpdateCommand.Parameters[52].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[52].Value = ((object)(MSGSTTransactonType));
            }
            if ((MSPartyState == null)) {
                this.Adapter.UpdateCommand.Parameters[53].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[53].Value = ((object)(MSPartyState));
            }
            if ((MSPartyStateCode == null)) {
                this.Adapter.UpdateCommand.Parameters[54].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[54].Value = ((object)(MSPartyStateCode));
            }
            if ((MSConvCurrencyNM == null)) {
                this.Adapter.UpdateCommand.Parameters[55].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[55].Value = ((object)(MSConvCurrencyNM));
            }
            if ((MSConvCurrencyRate.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[56].Value = ((object)(MSConvCurrencyRate.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[56].Value = global::System.DBNull.Value;
            }
            if ((MSConvDiscTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[57].Value = ((object)(MSConvDiscTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[57].Value = global::System.DBNull.Value;
            }
            if ((MSConvInwords == null)) {
                this.Adapter.UpdateCommand.Parameters[58].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[58].Value = ((object)(MSConvInwords));
            }
            if ((MSConvNetPriceTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[59].Value = ((object)(MSConvNetPriceTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[59].Value = global::System.DBNull.Value;
            }
            if ((MSConvNetTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[60].Value = ((object)(MSConvNetTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[60].Value = global::System.DBNull.Value;
            }
            if ((MSConvPriceTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[61].Value = ((object)(MSConvPriceTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[61].Value = global::System.DBNull.Value;
            }
            if ((MSConvTaxTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[62].Value = ((object)(MSConvTaxTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[62].Value = global::System.DBNull.Value;
            }
            if ((MDueDate.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[63].Value = ((object)(MDueDate.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[63].Value = global::System.DBNull.Value;
            }
            if ((MSRef1 == null)) {
                this.Adapter.UpdateCommand.Parameters[64].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[64].Value = ((object)(MSRef1));
            }
            if ((MSRef10 == null)) {
                this.Adapter.UpdateCommand.Parameters[65].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[65].Value = ((object)(MSRef10));
            }
            if ((MSRef2 == null)) {
                this.Adapter.UpdateCommand.Parameters[66].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[66].Value = ((object)(MSRef2));
            }
            if ((MSRef3 == null)) {
                this.Adapter.UpdateCommand.Parameters[67].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[67].Value = ((object)(MSRef3));
            }
            if ((MSRef4 == null)) {
                this.Adapter.UpdateCommand.Parameters[68].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[68].Value = ((object)(MSRef4));
            }
            if ((MSRef5 == null)) {
                this.Adapter.UpdateCommand.Parameters[69].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[69].Value = ((object)(MSRef5));
            }
            if ((MSRef6 == null)) {
                this.Adapter.UpdateCommand.Parameters[70].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[70].Value = ((object)(MSRef6));
            }
            if ((MSRef7 == null)) {
                this.Adapter.UpdateCommand.Parameters[71].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[71].Value = ((object)(MSRef7));
            }
            if ((MSRef8 == null)) {
                this.Adapter.UpdateCommand.Parameters[72].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[72].Value = ((object)(MSRef8));
            }
            if ((MSRef9 == null)) {
                this.Adapter.UpdateCommand.Parameters[73].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[73].Value = ((object)(MSRef9));
            }
            if ((MSNonTaxableValue.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[74].Value = ((object)(MSNonTaxableValue.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[74].Value = global::System.DBNull.Value;
            }
            if ((MSPartyAddress == null)) {
                this.Adapter.UpdateCommand.Parameters[75].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[75].Value = ((object)(MSPartyAddress));
            }
            if ((MSPartyMob == null)) {
                this.Adapter.UpdateCommand.Parameters[76].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[76].Value = ((object)(MSPartyMob));
            }
            if ((MSOrderType == null)) {
                this.Adapter.UpdateCommand.Parameters[77].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[77].Value = ((object)(MSOrderType));
            }
            if ((MSOrderRef == null)) {
                this.Adapter.UpdateCommand.Parameters[78].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[78].Value = ((object)(MSOrderRef));
            }
            if ((MSProfitPer.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[79].Value = ((object)(MSProfitPer.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[79].Value = global::System.DBNull.Value;
            }
            if ((MSShift == null)) {
                this.Adapter.UpdateCommand.Parameters[80].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[80].Value = ((object)(MSShift));
            }
            if ((MSFreeAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[81].Value = ((object)(MSFreeAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[81].Value = global::System.DBNull.Value;
            }
            if ((MSFreeQty.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[82].Value = ((object)(MSFreeQty.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[82].Value = global::System.DBNull.Value;
            }
            if ((MSOrderID == null)) {
                this.Adapter.UpdateCommand.Parameters[83].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[83].Value = ((object)(MSOrderID));
            }
            if ((MSTaxCalculationMode == null)) {
                this.Adapter.UpdateCommand.Parameters[84].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[84].Value = ((object)(MSTaxCalculationMode));
            }
            if ((MSCustomsBillAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[85].Value = ((object)(MSCustomsBillAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[85].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsCIFValue.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[86].Value = ((object)(MSCustomsCIFValue.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[86].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsCurrency == null)) {
                this.Adapter.UpdateCommand.Parameters[87].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[87].Value = ((object)(MSCustomsCurrency));
            }
            if ((MSCustomsDate.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[88].Value = ((object)(MSCustomsDate.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[88].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsDefinite.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[89].Value = ((object)(MSCustomsDefinite.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[89].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsDocNo == null)) {
                this.Adapter.UpdateCommand.Parameters[90].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[90].Value = ((object)(MSCustomsDocNo));
            }
            if ((MSCustomsDuty.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[91].Value = ((object)(MSCustomsDuty.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[91].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsOtherCharges.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[92].Value = ((object)(MSCustomsOtherCharges.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[92].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsTaxable.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[93].Value = ((object)(MSCustomsTaxable.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[93].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsVAT.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[94].Value = ((object)(MSCustomsVAT.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[94].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsMOP == null)) {
                this.Adapter.UpdateCommand.Parameters[95].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[95].Value = ((object)(MSCustomsMOP));
            }
            if ((MSTotalAverageCost.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[96].Value = ((object)(MSTotalAverageCost.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[96].Value = global::System.DBNull.Value;
            }
            if ((MSTotalLandingCost.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[97].Value = ((object)(MSTotalLandingCost.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[97].Value = global::System.DBNull.Value;
            }
            if ((MSTotalLastCost.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[98].Value = ((object)(MSTotalLastCost.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[98].Value = global::System.DBNull.Value;
            }
            if ((MSWIPRef == null)) {
                this.Adapter.UpdateCommand.Parameters[99].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[99].Value = ((object)(MSWIPRef));
            }
            if ((MSEmployeeMob == null)) {
                this.Adapter.UpdateCommand.Parameters[100].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[100].Value = ((object)(MSEmployeeMob));
            }
            this.Adapter.UpdateCommand.Parameters[101].Value = ((object)(Original_MSID));
            if ((Original_MSVoucherName == null)) {
                this.Adapter.UpdateCommand.Parameters[102].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[103].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[102].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[103].Value = ((object)(Original_MSVoucherName));
            }
            if ((Original_MSVoucherType == null)) {
                this.Adapter.UpdateCommand.Parameters[104].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[105].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[104].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[105].Value = ((object)(Original_MSVoucherType));
            }
            if ((Original_MSInvNo.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[106].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[107].Value = ((object)(Original_MSInvNo.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[106].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[107].Value = global::System.DBNull.Value;
            }
            if ((Original_MSParyt == null)) {
                this.Adapter.UpdateCommand.Parameters[108].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[109].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[108].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[109].Value = ((object)(Original_MSParyt));
            }
            if ((Original_MSTaxNo == null)) {
                this.Adapter.UpdateCommand.Parameters[110].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[111].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[110].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[111].Value = ((object)(Original_MSTaxNo));
            }
            if ((Original_MSDate.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[112].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[113].Value = ((object)(Original_MSDate.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[112].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[113].Value = global::System.DBNull.Value;
            }
            if ((Original_MSTime.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[114].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[115].Value = ((object)(Original_MSTime.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[114].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[115].Value = global::System.DBNull.Value;
            }
            if ((Original_MSPriceList == null)) {
                this.Adapter.UpdateCommand.Parameters[116].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[117].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[116].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[117].Value = ((object)(Original_MSPriceList));
            }
            if ((Original_MSEmployee == null)) {
                this.Adapter.UpdateCommand.Parameters[118].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[119].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[118].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[119].Value = ((object)(Original_MSEmployee));
            }
            if ((Original_MSUser == null)) {
                this.Adapter.UpdateCommand.Parameters[120].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[121].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[120].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[121].Value = ((object)(Original_MSUser));
            }
            if ((Original_MSBranch == null)) {
                this.Adapter.UpdateCommand.Parameters[122].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[123].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[122].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[123].Value = ((object)(Original_MSBranch));
            }
            if ((Original_MSTotalQty.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[124].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[125].Value = ((object)(Original_MSTotalQty.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[124].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[125].Value = global::System.DBNull.Value;
            }
            if ((Original_MSSgstTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[126].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[127].Value = ((object)(Original_MSSgstTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[126].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[127].Value = global::System.DBNull.Value;
            }
            if ((Original_MSCgstTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[128].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[129].Value = ((object)(Original_MSCgstTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[128].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[129].Value = global::System.DBNull.Value;
            }
            if ((Original_MSIgstTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[130].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[131].Value = ((object)(Original_MSIgstTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[130].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[131].Value = global::System.DBNull.Value;
            }
            if ((Original_MSCessTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[132].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[133].Value = ((object)(Original_MSCessTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[132].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[133].Value = global::System.DBNull.Value;
            }
            if ((Original_MSGrandTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[134].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[135].Value = ((object)(Original_MSGrandTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[134].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[135].Value = global::System.DBNull.Value;
            }
            if ((Original_MSDiscountTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[136].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[137].Value = ((object)(Original_MSDiscountTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[136].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[137].Value = global::System.DBNull.Value;
            }
            if ((Original_MSTaxableAmtTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[138].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[139].Value = ((object)(Original_MSTaxableAmtTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[138].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[139].Value = global::System.DBNull.Value;
            }
            if ((Original_MSTaxTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[140].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[141].Value = ((object)(Original_MSTaxTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[140].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[141].Value = global::System.DBNull.Value;
            }
            if ((Original_MSNetTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[142].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[143].Value = ((object)(Original_MSNetTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[142].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[143].Value = global::System.DBNull.Value;
            }
            if ((Original_MSProfitTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[144].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[145].Value = ((object)(Original_MSProfitTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[144].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[145].Value = global::System.DBNull.Value;
            }
            if ((Original_MSModeOfPayment == null)) {
                this.Adapter.UpdateCommand.Parameters[146].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[147].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[146].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[147].Value = ((object)(Original_MSModeOfPayment));
            }
            if ((Original_MSMOPCashAccount == null)) {
                this.Adapter.UpdateCommand.Parameters[148].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[149].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[148].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[149].Value = ((object)(Original_MSMOPCashAccount));
            }
            if ((Original_MSMOPCashAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[150].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[151].Value = ((object)(Original_MSMOPCashAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[150].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[151].Value = global::System.DBNull.Value;
            }
            if ((Original_MSMOPBankAccount == null)) {
                this.Adapter.UpdateCommand.Parameters[152].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[153].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[152].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[153].Value = ((object)(Original_MSMOPBankAccount));
            }
            if ((Original_MSMOPBankAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[154].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[155].Value = ((object)(Original_MSMOPBankAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[154].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[155].Value = global::System.DBNull.Value;
            }
            if ((Original_MSMOPCreditAccount == null)) {
                this.Adapter.UpdateCommand.Parameters[156].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[157].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[156].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[157].Value = ((object)(Original_MSMOPCreditAccount));
            }
            if ((Original_MSMOPCreditAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[158].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[159].Value = ((object)(Original_MSMOPCreditAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[158].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[159].Value = global::System.DBNull.Value;
            }
            if ((Original_MSExtraAccounts.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[160].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[161].Value = ((object)(Original_MSExtraAccounts.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[160].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[161].Value = global::System.DBNull.Value;
            }
            if ((Original_MSImportingStatus == null)) {
                this.Adapter.UpdateCommand.Parameters[162].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[163].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[162].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[163].Value = ((object)(Original_MSImportingStatus));
            }
            if ((Original_MSCollectedAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[164].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[165].Value = ((object)(Original_MSCollectedAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[164].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[165].Value = global::System.DBNull.Value;
            }
            if ((Original_MSBalanceAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[166].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[167].Value = ((object)(Original_MSBalanceAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[166].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[167].Value = global::System.DBNull.Value;
            }
            if ((Original_MSExtraAccAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[168].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[169].Value = ((object)(Original_MSExtraAccAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[168].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[169].Value = global::System.DBNull.Value;
            }
            if ((Original_MSNetMinExtraAcc.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[170].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[171].Value = ((object)(Original_MSNetMinExtraAcc.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[170].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[171].Value = global::System.DBNull.Value;
            }
            if ((Original_MSDestinationBranch == null)) {
                this.Adapter.UpdateCommand.Parameters[172].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[173].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[172].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[173].Value = ((object)(Original_MSDestinationBranch));
            }
            if ((Original_MSTransactionBranch == null)) {
                this.Adapter.UpdateCommand.Parameters[174].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[175].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[174].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[175].Value = ((object)(Original_MSTransactionBranch));
            }
            if ((Original_MSProcessStatus == null)) {
                this.Adapter.UpdateCommand.Parameters[176].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[177].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[176].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[177].Value = ((object)(Original_MSProcessStatus));
            }
            if ((Original_MSStkLocation == null)) {
                this.Adapter.UpdateCommand.Parameters[178].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[179].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[178].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[179].Value = ((object)(Original_MSStkLocation));
            }
            if ((Original_MSStkDestLocation == null)) {
                this.Adapter.UpdateCommand.Parameters[180].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[181].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[180].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[181].Value = ((object)(Original_MSStkDestLocation));
            }
            if ((Original_MSRoud.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[182].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[183].Value = ((object)(Original_MSRoud.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[182].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[183].Value = global::System.DBNull.Value;
            }
            if ((Original_MSRoudSymbol == null)) {
                this.Adapter.UpdateCommand.Parameters[184].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[185].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[184].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[185].Value = ((object)(Original_MSRoudSymbol));
            }
            if ((Original_MSProjectRef == null)) {
                this.Adapter.UpdateCommand.Parameters[186].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[187].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[186].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[187].Value = ((object)(Original_MSProjectRef));
            }
            if ((Original_MSArea == null)) {
                this.Adapter.UpdateCommand.Parameters[188].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[189].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[188].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[189].Value = ((object)(Original_MSArea));
            }
            if ((Original_MSTotalCost.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[190].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[191].Value = ((object)(Original_MSTotalCost.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[190].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[191].Value = global::System.DBNull.Value;
            }
            if ((Original_MSTAXCatShortNo == null)) {
                this.Adapter.UpdateCommand.Parameters[192].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[193].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[192].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[193].Value = ((object)(Original_MSTAXCatShortNo));
            }
            if ((Original_MSDateTime == null)) {
                this.Adapter.UpdateCommand.Parameters[194].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[195].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[194].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[195].Value = ((object)(Original_MSDateTime));
            }
            if ((Original_MSGSTBusinessType == null)) {
                this.Adapter.UpdateCommand.Parameters[196].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[197].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[196].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[197].Value = ((object)(Original_MSGSTBusinessType));
            }
            if ((Original_MSGSTTransactonType == null)) {
                this.Adapter.UpdateCommand.Parameters[198].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[199].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[198].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[199].Value = ((object)(Original_MSGSTTransactonType));
            }
            if ((Original_MSPartyState == null)) {
                this.Adapter.UpdateCommand.Parameters[200].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[201].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[200].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[201].Value = ((object)(Original_MSPartyState));
            }
            if ((Original_MSPartyStateCode == null)) {
                this.Adapter.UpdateCommand.Parameters[202].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[203].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[202].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[203].Value = ((object)(Original_MSPartyStateCode));
            }
            if ((Original_MSConvCurrencyNM == null)) {
                this.Adapter.UpdateCommand.Parameters[204].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[205].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[204].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[205].Value = ((object)(Original_MSConvCurrencyNM));
            }
            if ((Original_MSConvCurrencyRate.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[206].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[207].Value = ((object)(Original_MSConvCurrencyRate.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[206].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[207].Value = global::System.DBNull.Value;
            }
            if ((Original_MSConvDiscTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[208].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[209].Value = ((object)(Original_MSConvDiscTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[208].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[209].Value = global::System.DBNull.Value;
            }
            if ((Original_MSConvNetPriceTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[210].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[211].Value = ((object)(Original_MSConvNetPriceTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[210].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[211].Value = global::System.DBNull.Value;
            }
            if ((Original_MSConvNetTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[212].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[213].Value = ((object)(Original_MSConvNetTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[212].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[213].Value = global::System.DBNull.Value;
            }
            if ((Original_MSConvPriceTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[214].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[215].Value = ((object)(Original_MSConvPriceTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[214].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[215].Value = global::System.DBNull.Value;
            }
            if ((Original_MSConvTaxTotal.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[216].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[217].Value = ((object)(Original_MSConvTaxTotal.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[216].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[217].Value = global::System.DBNull.Value;
            }
            if ((Original_MDueDate.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[218].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[219].Value = ((object)(Original_MDueDate.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[218].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[219].Value = global::System.DBNull.Value;
            }
            if ((Original_MSRef10 == null)) {
                this.Adapter.UpdateCommand.Parameters[220].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[221].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[220].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[221].Value = ((object)(Original_MSRef10));
            }
            if ((Original_MSRef3 == null)) {
                this.Adapter.UpdateCommand.Parameters[222].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[223].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[222].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[223].Value = ((object)(Original_MSRef3));
            }
            if ((Original_MSRef4 == null)) {
                this.Adapter.UpdateCommand.Parameters[224].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[225].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[224].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[225].Value = ((object)(Original_MSRef4));
            }
            if ((Original_MSRef5 == null)) {
                this.Adapter.UpdateCommand.Parameters[226].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[227].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[226].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[227].Value = ((object)(Original_MSRef5));
            }
            if ((Original_MSRef6 == null)) {
                this.Adapter.UpdateCommand.Parameters[228].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[229].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[228].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[229].Value = ((object)(Original_MSRef6));
            }
            if ((Original_MSRef7 == null)) {
                this.Adapter.UpdateCommand.Parameters[230].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[231].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[230].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[231].Value = ((object)(Original_MSRef7));
            }
            if ((Original_MSRef8 == null)) {
                this.Adapter.UpdateCommand.Parameters[232].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[233].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[232].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[233].Value = ((object)(Original_MSRef8));
            }
            if ((Original_MSRef9 == null)) {
                this.Adapter.UpdateCommand.Parameters[234].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[235].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[234].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[235].Value = ((object)(Original_MSRef9));
            }
            if ((Original_MSNonTaxableValue.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[236].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[237].Value = ((object)(Original_MSNonTaxableValue.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[236].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[237].Value = global::System.DBNull.Value;
            }
            if ((Original_MSPartyMob == null)) {
                this.Adapter.UpdateCommand.Parameters[238].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[239].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[238].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[239].Value = ((object)(Original_MSPartyMob));
            }
            if ((Original_MSOrderType == null)) {
                this.Adapter.UpdateCommand.Parameters[240].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[241].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[240].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[241].Value = ((object)(Original_MSOrderType));
            }
            if ((Original_MSOrderRef == null)) {
                this.Adapter.UpdateCommand.Parameters[242].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[243].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[242].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[243].Value = ((object)(Original_MSOrderRef));
            }
            if ((Original_MSProfitPer.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[244].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[245].Value = ((object)(Original_MSProfitPer.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[244].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[245].Value = global::System.DBNull.Value;
            }
            if ((Original_MSShift == null)) {
                this.Adapter.UpdateCommand.Parameters[246].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[247].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[246].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[247].Value = ((object)(Original_MSShift));
            }
            if ((Original_MSFreeAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[248].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[249].Value = ((object)(Original_MSFreeAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[248].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[249].Value = global::System.DBNull.Value;
            }
            if ((Original_MSFreeQty.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[250].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[251].Value = ((object)(Original_MSFreeQty.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[250].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[251].Value = global::System.DBNull.Value;
            }
            if ((Original_MSOrderID == null)) {
                this.Adapter.UpdateCommand.Parameters[252].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[253].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[252].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[253].Value = ((object)(Original_MSOrderID));
            }
            if ((Original_MSTaxCalculationMode == null)) {
                this.Adapter.UpdateCommand.Parameters[254].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[255].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[254].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[255].Value = ((object)(Original_MSTaxCalculationMode));
            }
            if ((Original_MSCustomsBillAmt.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[256].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[257].Value = ((object)(Original_MSCustomsBillAmt.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[256].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[257].Value = global::System.DBNull.Value;
            }
            if ((Original_MSCustomsCIFValue.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[258].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[259].Value = ((object)(Original_MSCustomsCIFValue.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[258].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[259].Value = global::System.DBNull.Value;
            }
            if ((Original_MSCustomsCurrency == null)) {
                this.Adapter.UpdateCommand.Parameters[260].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[261].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[260].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[261].Value = ((object)(Original_MSCustomsCurrency));
            }
            if ((Original_MSCustomsDate.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[262].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[263].Value = ((object)(Original_MSCustomsDate.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[262].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[263].Value = global::System.DBNull.Value;
            }
            if ((Original_MSCustomsDefinite.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[264].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[265].Value = ((object)(Original_MSCustomsDefinite.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[264].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[265].Value = global::System.DBNull.Value;
            }
            if ((Original_MSCustomsDocNo == null)) {
                this.Adapter.UpdateCommand.Parameters[266].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[267].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[266].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[267].Value = ((object)(Original_MSCustomsDocNo));
            }
            if ((Original_MSCustomsDuty.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[268].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[269].Value = ((object)(Original_MSCustomsDuty.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[268].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[269].Value = global::System.DBNull.Value;
            }
            if ((Original_MSCustomsOtherCharges.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[270].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[271].Value = ((object)(Original_MSCustomsOtherCharges.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[270].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[271].Value = global::System.DBNull.Value;
            }
            if ((Original_MSCustomsTaxable.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[272].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[273].Value = ((object)(Original_MSCustomsTaxable.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[272].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[273].Value = global::System.DBNull.Value;
            }
            if ((Original_MSCustomsVAT.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[274].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[275].Value = ((object)(Original_MSCustomsVAT.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[274].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[275].Value = global::System.DBNull.Value;
            }
            if ((Original_MSCustomsMOP == null)) {
                this.Adapter.UpdateCommand.Parameters[276].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[277].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[276].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[277].Value = ((object)(Original_MSCustomsMOP));
            }
            if ((Original_MSTotalAverageCost.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[278].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[279].Value = ((object)(Original_MSTotalAverageCost.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[278].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[279].Value = global::System.DBNull.Value;
            }
            if ((Original_MSTotalLandingCost.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[280].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[281].Value = ((object)(Original_MSTotalLandingCost.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[280].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[281].Value = global::System.DBNull.Value;
            }
            if ((Original_MSTotalLastCost.HasValue == true)) {
                this.Adapter.UpdateCommand.Parameters[282].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[283].Value = ((object)(Original_MSTotalLastCost.Value));
            }
            else {
                this.Adapter.UpdateCommand.Parameters[282].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[283].Value = global::System.DBNull.Value;
            }
            if ((Original_MSWIPRef == null)) {
                this.Adapter.UpdateCommand.Parameters[284].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[285].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[284].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[285].Value = ((object)(Original_MSWIPRef));
            }
            if ((Original_MSEmployeeMob == null)) {
                this.Adapter.UpdateCommand.Parameters[286].Value = ((object)(1));
                this.Adapter.UpdateCommand.Parameters[287].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.UpdateCommand.Parameters[286].Value = ((object)(0));
                this.Adapter.UpdateCommand.Parameters[287].Value = ((object)(Original_MSEmployeeMob));
            }
            this.Adapter.UpdateCommand.Parameters[288].Value = ((object)(MSID));
            global::System.Data.ConnectionState previousConnectionState = this.Adapter.UpdateCommand.Connection.State;
            if (((this.Adapter.UpdateCommand.Connection.State & global::System.Data.ConnectionState.Open) 
                        != global::System.Data.ConnectionState.Open)) {
                this.Adapter.UpdateCommand.Connection.Open();
            }
            int returnValue;
            try {
                returnValue = this.Adapter.UpdateCommand.ExecuteNonQuery();
            }
            finally {
                if ((previousConnectionState == global::System.Data.ConnectionState.Closed)) {
                    this.Adapter.UpdateCommand.Connection.Close();
                }
            }
            return returnValue;
        }
    }
}

#pragma warning restore 1591
