#pragma warning disable 1591

namespace DordaFen.DordaFenDBDataSetTableAdapters {
    
    
    /// <summary>
    ///Represents the connection and commands used to retrieve and save data.
    ///</summary>
    public partial class TransactionSingleTBLTableAdapter : global::System.ComponentModel.Component {
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
        [global::System.ComponentModel.DataObjectMethodAttribute(global::System.ComponentModel.DataObjectMethodType.Insert, true)]
        public virtual int Insert(string MSVoucherName, string MSVoucherType, global::System.Nullable<int> MSInvNo, string MSParyt, string MSTaxNo, string MSReference, global::System.Nullable<System.DateTime> MSDate, global::System.Nullable<System.TimeSpan> MSTime, string MSPriceList, string MSEmployee, string MSUser, string MSBranch, global::System.Nullable<decimal> MSTotalQty, global::System.Nullable<decimal> MSSgstTotal, global::System.Nullable<decimal> MSCgstTotal, global::System.Nullable<decimal> MSIgstTotal, global::System.Nullable<decimal> MSCessTotal, global::System.Nullable<decimal> MSGrandTotal, global::System.Nullable<decimal> MSDiscountTotal, global::System.Nullable<decimal> MSTaxableAmtTotal, global::System.Nullable<decimal> MSTaxTotal, global::System.Nullable<decimal> MSNetTotal, global::System.Nullable<decimal> MSProfitTotal, string MSModeOfPayment, string MSMOPCashAccount, global::System.Nullable<decimal> MSMOPCashAmt, string MSMOPBankAccount, global::System.Nullable<decimal> MSMOPBankAmt, string MSMOPCreditAccount, global::System.Nullable<decimal> MSMOPCreditAmt, global::System.Nullable<decimal> MSExtraAccounts, string MSExtraAccDetails, string MSNarration, string MSImportingStatus, string MSAmtInwords, global::System.Nullable<decimal> MSCollectedAmt, global::System.Nullable<decimal> MSBalanceAmt, global::System.Nullable<decimal> MSExtraAccAmt, global::System.Nullable<decimal> MSNetMinExtraAcc, string MSDestinationBranch, string MSTransactionBranch, string MSProcessStatus, string MSStkLocation, string MSStkDestLocation, global::System.Nullable<decimal> MSRoud, string MSRoudSymbol, string MSProjectRef, string MSArea, global::System.Nullable<decimal> MSTotalCost, string MSTAXCatShortNo, string MSDateTime, string MSGSTBusinessType, string MSGSTTransactonType, string MSPartyState, string MSPartyStateCode, string MSConvCurrencyNM, global::System.Nullable<decimal> MSConvCurrencyRate, global::System.Nullable<decimal> MSConvDiscTotal, string MSConvInwords, global::System.Nullable<decimal> MSConvNetPriceTotal, global::System.Nullable<decimal> MSConvNetTotal, global::System.Nullable<decimal> MSConvPriceTotal, global::System.Nullable<decimal> MSConvTaxTotal, global::System.Nullable<System.DateTime> MDueDate, string MSRef1, string MSRef10, string MSRef2, string MSRef3, string MSRef4, string MSRef5, string MSRef6, string MSRef7, string MSRef8, string MSRef9, global::System.Nullable<decimal> MSNonTaxableValue, string MSPartyAddress, string MSPartyMob, string MSOrderType, string MSOrderRef, global::System.Nullable<decimal> MSProfitPer, string MSShift, global::System.Nullable<decimal> MSFreeAmt, global::System.Nullable<decimal> MSFreeQty, string MSOrderID, string MSTaxCalculationMode, global::System.Nullable<decimal> MSCustomsBillAmt, global::System.Nullable<decimal> MSCustomsCIFValue, string MSCustomsCurrency, global::System.Nullable<System.DateTime> MSCustomsDate, global::System.Nullable<decimal> MSCustomsDefinite, string MSCustomsDocNo, global::System.Nullable<decimal> MSCustomsDuty, global::System.Nullable<decimal> MSCustomsOtherCharges, global::System.Nullable<decimal> MSCustomsTaxable, global::System.Nullable<decimal> MSCustomsVAT, string MSCustomsMOP, global::System.Nullable<decimal> MSTotalAverageCost, global::System.Nullable<decimal> MSTotalLandingCost, global::System.Nullable<decimal> MSTotalLastCost, string MSWIPRef, string MSEmployeeMob) {
            if ((MSVoucherName == null)) {
                this.Adapter.InsertCommand.Parameters[0].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[0].Value = ((string)(MSVoucherName));
            }
            if ((MSVoucherType == null)) {
                this.Adapter.InsertCommand.Parameters[1].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[1].Value = ((string)(MSVoucherType));
            }
            if ((MSInvNo.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[2].Value = ((int)(MSInvNo.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[2].Value = global::System.DBNull.Value;
            }
            if ((MSParyt == null)) {
                this.Adapter.InsertCommand.Parameters[3].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[3].Value = ((string)(MSParyt));
            }
            if ((MSTaxNo == null)) {
                this.Adapter.InsertCommand.Parameters[4].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[4].Value = ((string)(MSTaxNo));
            }
            if ((MSReference == null)) {
                this.Adapter.InsertCommand.Parameters[5].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[5].Value = ((string)(MSReference));
            }
            if ((MSDate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[6].Value = ((System.DateTime)(MSDate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[6].Value = global::System.DBNull.Value;
            }
            if ((MSTime.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[7].Value = ((System.TimeSpan)(MSTime.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[7].Value = global::System.DBNull.Value;
            }
            if ((MSPriceList == null)) {
                this.Adapter.InsertCommand.Parameters[8].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[8].Value = ((string)(MSPriceList));
            }
            if ((MSEmployee == null)) {
                this.Adapter.InsertCommand.Parameters[9].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[9].Value = ((string)(MSEmployee));
            }
            if ((MSUser == null)) {
                this.Adapter.InsertCommand.Parameters[10].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[10].Value = ((string)(MSUser));
            }
            if ((MSBranch == null)) {
                this.Adapter.InsertCommand.Parameters[11].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[11].Value = ((string)(MSBranch));
            }
            if ((MSTotalQty.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[12].Value = ((decimal)(MSTotalQty.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[12].Value = global::System.DBNull.Value;
            }
            if ((MSSgstTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[13].Value = ((decimal)(MSSgstTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[13].Value = global::System.DBNull.Value;
            }
            if ((MSCgstTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[14].Value = ((decimal)(MSCgstTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[14].Value = global::System.DBNull.Value;
            }
            if ((MSIgstTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[15].Value = ((decimal)(MSIgstTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[15].Value = global::System.DBNull.Value;
            }
            if ((MSCessTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[16].Value = ((decimal)(MSCessTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[16].Value = global::System.DBNull.Value;
            }
            if ((MSGrandTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[17].Value = ((decimal)(MSGrandTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[17].Value = global::System.DBNull.Value;
            }
            if ((MSDiscountTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[18].Value = ((decimal)(MSDiscountTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[18].Value = global::System.DBNull.Value;
            }
            if ((MSTaxableAmtTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[19].Value = ((decimal)(MSTaxableAmtTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[19].Value = global::System.DBNull.Value;
            }
            if ((MSTaxTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[20].Value = ((decimal)(MSTaxTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[20].Value = global::System.DBNull.Value;
            }
            if ((MSNetTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[21].Value = ((decimal)(MSNetTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[21].Value = global::System.DBNull.Value;
            }
            if ((MSProfitTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[22].Value = ((decimal)(MSProfitTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[22].Value = global::System.DBNull.Value;
            }
            if ((MSModeOfPayment == null)) {
                this.Adapter.InsertCommand.Parameters[23].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[23].Value = ((string)(MSModeOfPayment));
            }
            if ((MSMOPCashAccount == null)) {
                this.Adapter.InsertCommand.Parameters[24].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[24].Value = ((string)(MSMOPCashAccount));
            }
            if ((MSMOPCashAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[25].Value = ((decimal)(MSMOPCashAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[25].Value = global::System.DBNull.Value;
            }
            if ((MSMOPBankAccount == null)) {
                this.Adapter.InsertCommand.Parameters[26].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[26].Value = ((string)(MSMOPBankAccount));
            }
            if ((MSMOPBankAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[27].Value = ((decimal)(MSMOPBankAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[27].Value = global::System.DBNull.Value;
            }
            if ((MSMOPCreditAccount == null)) {
                this.Adapter.InsertCommand.Parameters[28].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[28].Value = ((string)(MSMOPCreditAccount));
            }
            if ((MSMOPCreditAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[29].Value = ((decimal)(MSMOPCreditAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[29].Value = global::System.DBNull.Value;
            }
            if ((MSExtraAccounts.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[30].Value = ((decimal)(MSExtraAccounts.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[30].Value = global::System.DBNull.Value;
            }
            if ((MSExtraAccDetails == null)) {
                this.Adapter.InsertCommand.Parameters[31].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[31].Value = ((string)(MSExtraAccDetails));
            }
            if ((MSNarration == null)) {
                this.Adapter.InsertCommand.Parameters[32].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[32].Value = ((string)(MSNarration));
            }
            if ((MSImportingStatus == null)) {
                this.Adapter.InsertCommand.Parameters[33].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[33].Value = ((string)(MSImportingStatus));
            }
            if ((MSAmtInwords == null)) {
                this.Adapter.InsertCommand.Parameters[34].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[34].Value = ((string)(MSAmtInwords));
            }
            if ((MSCollectedAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[35].Value = ((decimal)(MSCollectedAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[35].Value = global::System.DBNull.Value;
            }
            if ((MSBalanceAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[36].Value = ((decimal)(MSBalanceAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[36].Value = global::System.DBNull.Value;
            }
            if ((MSExtraAccAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[37].Value = ((decimal)(MSExtraAccAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[37].Value = global::System.DBNull.Value;
            }
            if ((MSNetMinExtraAcc.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[38].Value = ((decimal)(MSNetMinExtraAcc.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[38].Value = global::System.DBNull.Value;
            }
            if ((MSDestinationBranch == null)) {
                this.Adapter.InsertCommand.Parameters[39].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[39].Value = ((string)(MSDestinationBranch));
            }
            if ((MSTransactionBranch == null)) {
                this.Adapter.InsertCommand.Parameters[40].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[40].Value = ((string)(MSTransactionBranch));
            }
            if ((MSProcessStatus == null)) {
                this.Adapter.InsertCommand.Parameters[41].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[41].Value = ((string)(MSProcessStatus));
            }
            if ((MSStkLocation == null)) {
                this.Adapter.InsertCommand.Parameters[42].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[42].Value = ((string)(MSStkLocation));
            }
            if ((MSStkDestLocation == null)) {
                this.Adapter.InsertCommand.Parameters[43].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[43].Value = ((string)(MSStkDestLocation));
            }
            if ((MSRoud.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[44].Value = ((decimal)(MSRoud.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[44].Value = global::System.DBNull.Value;
            }
            if ((MSRoudSymbol == null)) {
                this.Adapter.InsertCommand.Parameters[45].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[45].Value = ((string)(MSRoudSymbol));
            }
            if ((MSProjectRef == null)) {
                this.Adapter.InsertCommand.Parameters[46].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[46].Value = ((string)(MSProjectRef));
            }
            if ((MSArea == null)) {
                this.Adapter.InsertCommand.Parameters[47].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[47].Value = ((string)(MSArea));
            }
            if ((MSTotalCost.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[48].Value = ((decimal)(MSTotalCost.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[48].Value = global::System.DBNull.Value;
            }
            if ((MSTAXCatShortNo == null)) {
                this.Adapter.InsertCommand.Parameters[49].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[49].Value = ((string)(MSTAXCatShortNo));
            }
            if ((MSDateTime == null)) {
                this.Adapter.InsertCommand.Parameters[50].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[50].Value = ((string)(MSDateTime));
            }
            if ((MSGSTBusinessType == null)) {
                this.Adapter.InsertCommand.Parameters[51].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[51].Value = ((string)(MSGSTBusinessType));
            }
            if ((MSGSTTransactonType == null)) {
                this.Adapter.InsertCommand.Parameters[52].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[52].Value = ((string)(MSGSTTransactonType));
            }
            if ((MSPartyState == null)) {
                this.Adapter.InsertCommand.Parameters[53].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[53].Value = ((string)(MSPartyState));
            }
            if ((MSPartyStateCode == null)) {
                this.Adapter.InsertCommand.Parameters[54].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[54].Value = ((string)(MSPartyStateCode));
            }
            if ((MSConvCurrencyNM == null)) {
                this.Adapter.InsertCommand.Parameters[55].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[55].Value = ((string)(MSConvCurrencyNM));
            }
            if ((MSConvCurrencyRate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[56].Value = ((decimal)(MSConvCurrencyRate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[56].Value = global::System.DBNull.Value;
            }
            if ((MSConvDiscTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[57].Value = ((decimal)(MSConvDiscTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[57].Value = global::System.DBNull.Value;
            }
            if ((MSConvInwords == null)) {
                this.Adapter.InsertCommand.Parameters[58].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[58].Value = ((string)(MSConvInwords));
            }
            if ((MSConvNetPriceTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[59].Value = ((decimal)(MSConvNetPriceTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[59].Value = global::System.DBNull.Value;
            }
            if ((MSConvNetTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[60].Value = ((decimal)(MSConvNetTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[60].Value = global::System.DBNull.Value;
            }
            if ((MSConvPriceTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[61].Value = ((decimal)(MSConvPriceTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[61].Value = global::System.DBNull.Value;
            }
            if ((MSConvTaxTotal.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[62].Value = ((decimal)(MSConvTaxTotal.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[62].Value = global::System.DBNull.Value;
            }
            if ((MDueDate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[63].Value = ((System.DateTime)(MDueDate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[63].Value = global::System.DBNull.Value;
            }
            if ((MSRef1 == null)) {
                this.Adapter.InsertCommand.Parameters[64].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[64].Value = ((string)(MSRef1));
            }
            if ((MSRef10 == null)) {
                this.Adapter.InsertCommand.Parameters[65].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[65].Value = ((string)(MSRef10));
            }
            if ((MSRef2 == null)) {
                this.Adapter.InsertCommand.Parameters[66].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[66].Value = ((string)(MSRef2));
            }
            if ((MSRef3 == null)) {
                this.Adapter.InsertCommand.Parameters[67].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[67].Value = ((string)(MSRef3));
            }
            if ((MSRef4 == null)) {
                this.Adapter.InsertCommand.Parameters[68].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[68].Value = ((string)(MSRef4));
            }
            if ((MSRef5 == null)) {
                this.Adapter.InsertCommand.Parameters[69].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[69].Value = ((string)(MSRef5));
            }
            if ((MSRef6 == null)) {
                this.Adapter.InsertCommand.Parameters[70].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[70].Value = ((string)(MSRef6));
            }
            if ((MSRef7 == null)) {
                this.Adapter.InsertCommand.Parameters[71].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[71].Value = ((string)(MSRef7));
            }
            if ((MSRef8 == null)) {
                this.Adapter.InsertCommand.Parameters[72].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[72].Value = ((string)(MSRef8));
            }
            if ((MSRef9 == null)) {
                this.Adapter.InsertCommand.Parameters[73].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[73].Value = ((string)(MSRef9));
            }
            if ((MSNonTaxableValue.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[74].Value = ((decimal)(MSNonTaxableValue.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[74].Value = global::System.DBNull.Value;
            }
            if ((MSPartyAddress == null)) {
                this.Adapter.InsertCommand.Parameters[75].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[75].Value = ((string)(MSPartyAddress));
            }
            if ((MSPartyMob == null)) {
                this.Adapter.InsertCommand.Parameters[76].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[76].Value = ((string)(MSPartyMob));
            }
            if ((MSOrderType == null)) {
                this.Adapter.InsertCommand.Parameters[77].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[77].Value = ((string)(MSOrderType));
            }
            if ((MSOrderRef == null)) {
                this.Adapter.InsertCommand.Parameters[78].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[78].Value = ((string)(MSOrderRef));
            }
            if ((MSProfitPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[79].Value = ((decimal)(MSProfitPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[79].Value = global::System.DBNull.Value;
            }
            if ((MSShift == null)) {
                this.Adapter.InsertCommand.Parameters[80].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[80].Value = ((string)(MSShift));
            }
            if ((MSFreeAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[81].Value = ((decimal)(MSFreeAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[81].Value = global::System.DBNull.Value;
            }
            if ((MSFreeQty.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[82].Value = ((decimal)(MSFreeQty.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[82].Value = global::System.DBNull.Value;
            }
            if ((MSOrderID == null)) {
                this.Adapter.InsertCommand.Parameters[83].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[83].Value = ((string)(MSOrderID));
            }
            if ((MSTaxCalculationMode == null)) {
                this.Adapter.InsertCommand.Parameters[84].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[84].Value = ((string)(MSTaxCalculationMode));
            }
            if ((MSCustomsBillAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[85].Value = ((decimal)(MSCustomsBillAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[85].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsCIFValue.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[86].Value = ((decimal)(MSCustomsCIFValue.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[86].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsCurrency == null)) {
                this.Adapter.InsertCommand.Parameters[87].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[87].Value = ((string)(MSCustomsCurrency));
            }
            if ((MSCustomsDate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[88].Value = ((System.DateTime)(MSCustomsDate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[88].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsDefinite.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[89].Value = ((decimal)(MSCustomsDefinite.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[89].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsDocNo == null)) {
                this.Adapter.InsertCommand.Parameters[90].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[90].Value = ((string)(MSCustomsDocNo));
            }
            if ((MSCustomsDuty.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[91].Value = ((decimal)(MSCustomsDuty.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[91].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsOtherCharges.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[92].Value = ((decimal)(MSCustomsOtherCharges.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[92].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsTaxable.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[93].Value = ((decimal)(MSCustomsTaxable.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[93].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsVAT.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[94].Value = ((decimal)(MSCustomsVAT.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[94].Value = global::System.DBNull.Value;
            }
            if ((MSCustomsMOP == null)) {
                this.Adapter.InsertCommand.Parameters[95].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[95].Value = ((string)(MSCustomsMOP));
            }
            if ((MSTotalAverageCost.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[96].Value = ((decimal)(MSTotalAverageCost.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[96].Value = global::System.DBNull.Value;
            }
            if ((MSTotalLandingCost.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[97].Value = ((decimal)(MSTotalLandingCost.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[97].Value = global::System.DBNull.Value;
            }
            if ((MSTotalLastCost.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[98].Value = ((decimal)(MSTotalLastCost.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[98].Value = global::System.DBNull.Value;
            }
            if ((MSWIPRef == null)) {
                this.Adapter.InsertCommand.Parameters[99].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[99].Value = ((string)(MSWIPRef));
            }
            if ((MSEmployeeMob == null)) {
                this.Adapter.InsertCommand.Parameters[100].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[100].Value = ((string)(MSEmployeeMob));
            }
            global::System.Data.ConnectionState previousConnectionState = this.Adapter.InsertCommand.Connection.State;
            if (((this.Adapter.InsertCommand.Connection.State & global::System.Data.ConnectionState.Open) 
                        != global::System.Data.ConnectionState.Open)) {
                this.Adapter.InsertCommand.Connection.Open();
            }
            int returnValue;
            try {
                returnValue = this.Adapter.InsertCommand.ExecuteNonQuery();
            }
            finally {
                if ((previousConnectionState == global::System.Data.ConnectionState.Closed)) {
                    this.Adapter.InsertCommand.Connection.Close();
                }
            }
            return returnValue;
        }
    }
}

#pragma warning restore 1591
