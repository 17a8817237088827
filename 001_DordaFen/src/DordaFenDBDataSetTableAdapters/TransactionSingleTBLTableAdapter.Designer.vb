Option Strict Off
Option Explicit On

Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class TransactionSingleTBLTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(36) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "Branch = @MSBranch) AND (MSPartyMob = @MSPartyMob)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSPartyMob", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSPartyMob", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "Branch = @MSBranch) AND (MSUser = @MSUser) AND (MSShift = @MSShift) AND (MSDate >"& _ 
                "= @MSDate) AND (MSDate <= @MSDate2)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSUser", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSShift", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "MSShift", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "Branch = @MSBranch) AND (MSDate >= @MSDate) AND (MSDate <= @MSDate2)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "Branch = @MSBranch) AND (MSParyt = @MSParyt)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSParyt", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSParyt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "Branch = @MSBranch) AND (MSVoucherName = @MSVoucherName) AND (MSInvNo = @MSInvNo)"& _ 
                ""
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSInvNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MSInvNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "Branch = @MSBranch) AND (MSWIPRef = @MSWIPRef)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSWIPRef", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "MSWIPRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAcc"& _ 
                "ount, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SDate >= @MSDate) AND (MSDate <= @MSDate2)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "InvNo = @MSInvNo)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSInvNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MSInvNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SParyt = @MSParyt) AND (MSBranch = @MSBranch)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSParyt", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSParyt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "ProcessStatus = @MSProcessStatus) AND (MSBranch = @MSBranch) AND (MSVoucherType ="& _ 
                " @MSVoucherType)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSProcessStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSProcessStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAcc"& _ 
                "ount, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SBranch = @MSBranch) AND (MSVoucherName = @MSVoucherName) AND (MSRef1 LIKE '%' + "& _ 
                "@MSRef1 + '%')"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSRef1", Global.System.Data.SqlDbType.VarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "MSRef1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SBranch = @MSBranch) AND (MSVoucherName = @MSVoucherName) AND (MSRef10 LIKE '%' +"& _ 
                " @MSRef10 + '%')"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSRef10", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSRef10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SBranch = @MSBranch) AND (MSVoucherName = @MSVoucherName) AND (MSRef2 LIKE '%' + "& _ 
                "@MSRef2 + '%')"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSRef2", Global.System.Data.SqlDbType.VarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "MSRef2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SBranch = @MSBranch) AND (MSVoucherName = @MSVoucherName) AND (MSRef3 LIKE '%' + "& _ 
                "@MSRef3 + '%')"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSRef3", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSRef3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SBranch = @MSBranch) AND (MSVoucherName = @MSVoucherName) AND (MSRef4 LIKE '%' + "& _ 
                "@MSRef4 + '%')"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSRef4", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSRef4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SBranch = @MSBranch) AND (MSVoucherName = @MSVoucherName) AND (MSRef5 LIKE '%' + "& _ 
                "@MSRef5 + '%')"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSRef5", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSRef5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SBranch = @MSBranch) AND (MSVoucherName = @MSVoucherName) AND (MSRef6 LIKE '%' + "& _ 
                "@MSRef6 + '%')"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSRef6", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSRef6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SBranch = @MSBranch) AND (MSVoucherName = @MSVoucherName) AND (MSRef7 LIKE '%' + "& _ 
                "@MSRef7 + '%')"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSRef7", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSRef7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SBranch = @MSBranch) AND (MSVoucherName = @MSVoucherName) AND (MSRef8 LIKE '%' + "& _ 
                "@MSRef8 + '%')"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSRef8", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSRef8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SBranch = @MSBranch) AND (MSVoucherName = @MSVoucherName) AND (MSRef9 LIKE '%' + "& _ 
                "@MSRef9 + '%')"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSRef9", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSRef9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SReference LIKE '%' + @MSReference + '%')"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSReference", Global.System.Data.SqlDbType.VarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "MSReference", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SBranch = @MSBranch) AND (MSVoucherName = @MSVoucherName) AND (MSReference LIKE '"& _ 
                "%' + @MSReference + '%')"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSReference", Global.System.Data.SqlDbType.VarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "MSReference", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "Shift = @MSShift)"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSShift", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "MSShift", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference"& _ 
                ", MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTo"& _ 
                "tal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxa"& _ 
                "bleAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAc"& _ 
                "count, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCre"& _ 
                "ditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmt"& _ 
                "Inwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinat"& _ 
                "ionBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation"& _ 
                ", MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDat"& _ 
                "eTime, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MS"& _ 
                "ConvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPric"& _ 
                "eTotal, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef"& _ 
                "10, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableV"& _ 
                "alue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, "& _ 
                "MSFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustom"& _ 
                "sCIFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, M"& _ 
                "SCustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP"& _ 
                ", MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMo"& _ 
                "b, MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, "& _ 
                "MSRefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, M"& _ 
                "SRefImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (M"& _ 
                "SVoucherName = @MSVoucherName) AND (MSDate >= @MSDate) AND (MSDate <= @MSDate2)"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "VoucherName = @MSVoucherName) AND (MSBranch = @MSBranch) AND (MSDate >= @MSDate) "& _ 
                "AND (MSDate <= @MSDate2)"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "VoucherName = @MSVoucherName) AND (MSBranch = @MSBranch)"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "VoucherName = @MSVoucherName) AND (MSBranch = @MSBranch) AND (MSEmployee = @MSEmp"& _ 
                "loyee) AND (MSDate >= @MSDate) AND (MSDate <= @MSDate2)"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSEmployee", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSEmployee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(29).Connection = Me.Connection
            Me._commandCollection(29).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "VoucherName = @MSVoucherName) AND (MSBranch = @MSBranch) AND (MSModeOfPayment = @M"& _ 
                "SModeOfPayment) AND (MSDate >= @MSDate) AND (MSDate <= @MSDate2)"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSModeOfPayment", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSModeOfPayment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(30).Connection = Me.Connection
            Me._commandCollection(30).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "VoucherName = @MSVoucherName) AND (MSBranch = @MSBranch) AND (MSParyt = @MSParyt)"& _ 
                " AND (MSDate >= @MSDate) AND (MSDate <= @MSDate2)"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSParyt", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSParyt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(31).Connection = Me.Connection
            Me._commandCollection(31).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "VoucherType = @MSVoucherType) AND (MSBranch = @MSBranch) AND (MSParyt = @MSParyt)"& _ 
                ""
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSParyt", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSParyt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(32).Connection = Me.Connection
            Me._commandCollection(32).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "VoucherName = @MSVoucherName) AND (MSBranch = @MSBranch) AND (MSProcessStatus = @"& _ 
                "MSProcessStatus) AND (MSDate >= @MSDate) AND (MSDate <= @MSDate2)"
            Me._commandCollection(32).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSProcessStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSProcessStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(33).Connection = Me.Connection
            Me._commandCollection(33).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "VoucherName = @MSVoucherName) AND (MSBranch = @MSBranch) AND (MSUser = @MSUser) A"& _ 
                "ND (MSDate >= @MSDate) AND (MSDate <= @MSDate2)"
            Me._commandCollection(33).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSUser", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(34).Connection = Me.Connection
            Me._commandCollection(34).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "VoucherName = @MSVoucherName) AND (MSParyt = @MSParyt) AND (MSBranch = @MSBranch)"& _ 
                ""
            Me._commandCollection(34).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSParyt", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSParyt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(35) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(35).Connection = Me.Connection
            Me._commandCollection(35).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "VoucherType = @MSVoucherType) AND (MSParyt = @MSParyt) AND (MSBranch = @MSBranch)"& _ 
                " AND (MSProcessStatus = @MSProcessStatus)"
            Me._commandCollection(35).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(35).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(35).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSParyt", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSParyt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(35).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(35).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSProcessStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSProcessStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(36) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(36).Connection = Me.Connection
            Me._commandCollection(36).CommandText = "SELECT MSAmtInwords, MSArea, MSBalanceAmt, MSBranch, MSCessTotal, MSCgstTotal, MSC"& _ 
                "ollectedAmt, MSDate, MSDestinationBranch, MSDiscountTotal, MSEmployee, MSExtraAcc"& _ 
                "Amt, MSExtraAccDetails, MSExtraAccounts, MSGrandTotal, MSID, MSIgstTotal, MSImpor"& _ 
                "tingStatus, MSInvNo, MSMOPBankAccount, MSMOPBankAmt, MSMOPCashAccount, MSMOPCashA"& _ 
                "mt, MSMOPCreditAccount, MSMOPCreditAmt, MSModeOfPayment, MSNarration, MSNetMinExt"& _ 
                "raAcc, MSNetTotal, MSParyt, MSPriceList, MSProcessStatus, MSProfitTotal, MSProjec"& _ 
                "tRef, MSReference, MSRoud, MSRoudSymbol, MSSgstTotal, MSStkDestLocation, MSStkLoc"& _ 
                "ation, MSTaxNo, MSTaxTotal, MSTaxableAmtTotal, MSTime, MSTotalCost, MSTotalQty, M"& _ 
                "STransactionBranch, MSUser, MSVoucherName, MSVoucherType, MSTAXCatShortNo, MSDate"& _ 
                "Time, MSGSTBusinessType, MSGSTTransactonType, MSPartyState, MSPartyStateCode, MSC"& _ 
                "onvCurrencyNM, MSConvCurrencyRate, MSConvDiscTotal, MSConvInwords, MSConvNetPrice"& _ 
                "Total, MSConvNetTotal, MSConvPriceTotal, MSConvTaxTotal, MDueDate, MSRef1, MSRef1"& _ 
                "0, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSNonTaxableVa"& _ 
                "lue, MSPartyAddress, MSPartyMob, MSOrderType, MSOrderRef, MSProfitPer, MSShift, M"& _ 
                "SFreeAmt, MSFreeQty, MSOrderID, MSTaxCalculationMode, MSCustomsBillAmt, MSCustomsC"& _ 
                "IFValue, MSCustomsCurrency, MSCustomsDate, MSCustomsDefinite, MSCustomsDocNo, MSC"& _ 
                "ustomsDuty, MSCustomsOtherCharges, MSCustomsTaxable, MSCustomsVAT, MSCustomsMOP, "& _ 
                "MSTotalAverageCost, MSTotalLandingCost, MSTotalLastCost, MSWIPRef, MSEmployeeMob,"& _ 
                " MSRefImage1, MSRefImage2, MSRefImage3, MSRefImage4, MSRefImage5, MSRefImage6, MS"& _ 
                "RefImageURL1, MSRefImageURL2, MSRefImageURL3, MSRefImageURL4, MSRefImageURL5, MSR"& _ 
                "efImageURL6, IsOpenVoucher, OpenVoucherPCName FROM TransactionSingleTBL WHERE (MS"& _ 
                "VoucherType = @MSVoucherType) AND (MSParyt = @MSParyt) AND (MSBranch = @MSBranch)"& _ 
                " AND (MSProcessStatus <> @MSProcessStatus)"
            Me._commandCollection(36).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(36).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(36).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSParyt", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSParyt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(36).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(36).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSProcessStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSProcessStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
