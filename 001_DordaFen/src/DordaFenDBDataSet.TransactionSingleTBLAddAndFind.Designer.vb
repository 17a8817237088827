Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactionSingleTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of TransactionSingleTBLRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddTransactionSingleTBLRow(ByVal row As TransactionSingleTBLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddTransactionSingleTBLRow( _
                    ByVal MSVoucherName As String,  _
                    ByVal MSVoucherType As String,  _
                    ByVal MSInvNo As Integer,  _
                    ByVal MSParyt As String,  _
                    ByVal MSTaxNo As String,  _
                    ByVal MSReference As String,  _
                    ByVal MSDate As Date,  _
                    ByVal MSTime As System.TimeSpan,  _
                    ByVal MSPriceList As String,  _
                    ByVal MSEmployee As String,  _
                    ByVal MSUser As String,  _
                    ByVal MSBranch As String,  _
                    ByVal MSTotalQty As Decimal,  _
                    ByVal MSSgstTotal As Decimal,  _
                    ByVal MSCgstTotal As Decimal,  _
                    ByVal MSIgstTotal As Decimal,  _
                    ByVal MSCessTotal As Decimal,  _
                    ByVal MSGrandTotal As Decimal,  _
                    ByVal MSDiscountTotal As Decimal,  _
                    ByVal MSTaxableAmtTotal As Decimal,  _
                    ByVal MSTaxTotal As Decimal,  _
                    ByVal MSNetTotal As Decimal,  _
                    ByVal MSProfitTotal As Decimal,  _
                    ByVal MSModeOfPayment As String,  _
                    ByVal MSMOPCashAccount As String,  _
                    ByVal MSMOPCashAmt As Decimal,  _
                    ByVal MSMOPBankAccount As String,  _
                    ByVal MSMOPBankAmt As Decimal,  _
                    ByVal MSMOPCreditAccount As String,  _
                    ByVal MSMOPCreditAmt As Decimal,  _
                    ByVal MSExtraAccounts As Decimal,  _
                    ByVal MSExtraAccDetails As String,  _
                    ByVal MSNarration As String,  _
                    ByVal MSImportingStatus As String,  _
                    ByVal MSAmtInwords As String,  _
                    ByVal MSCollectedAmt As Decimal,  _
                    ByVal MSBalanceAmt As Decimal,  _
                    ByVal MSExtraAccAmt As Decimal,  _
                    ByVal MSNetMinExtraAcc As Decimal,  _
                    ByVal MSDestinationBranch As String,  _
                    ByVal MSTransactionBranch As String,  _
                    ByVal MSProcessStatus As String,  _
                    ByVal MSStkLocation As String,  _
                    ByVal MSStkDestLocation As String,  _
                    ByVal MSRoud As Decimal,  _
                    ByVal MSRoudSymbol As String,  _
                    ByVal MSProjectRef As String,  _
                    ByVal MSArea As String,  _
                    ByVal MSTotalCost As Decimal,  _
                    ByVal MSTAXCatShortNo As String,  _
                    ByVal MSDateTime As String,  _
                    ByVal MSPartyState As String,  _
                    ByVal MSPartyStateCode As String,  _
                    ByVal MSGSTTransactonType As String,  _
                    ByVal MSGSTBusinessType As String,  _
                    ByVal MSConvCurrencyNM As String,  _
                    ByVal MSConvCurrencyRate As Decimal,  _
                    ByVal MSConvPriceTotal As Decimal,  _
                    ByVal MSConvDiscTotal As Decimal,  _
                    ByVal MSConvNetPriceTotal As Decimal,  _
                    ByVal MSConvTaxTotal As Decimal,  _
                    ByVal MSConvNetTotal As Decimal,  _
                    ByVal MSConvInwords As String,  _
                    ByVal MDueDate As Date,  _
                    ByVal MSRef1 As String,  _
                    ByVal MSRef2 As String,  _
                    ByVal MSRef3 As String,  _
                    ByVal MSRef4 As String,  _
                    ByVal MSRef5 As String,  _
                    ByVal MSRef6 As String,  _
                    ByVal MSRef7 As String,  _
                    ByVal MSRef8 As String,  _
                    ByVal MSRef9 As String,  _
                    ByVal MSRef10 As String,  _
                    ByVal MSNonTaxableValue As Decimal,  _
                    ByVal MSPartyMob As String,  _
                    ByVal MSPartyAddress As String,  _
                    ByVal MSOrderType As String,  _
                    ByVal MSOrderRef As String,  _
                    ByVal MSProfitPer As Decimal,  _
                    ByVal MSShift As String,  _
                    ByVal MSFreeQty As Decimal,  _
                    ByVal MSFreeAmt As Decimal,  _
                    ByVal MSOrderID As String,  _
                    ByVal MSTaxCalculationMode As String,  _
                    ByVal MSCustomsDate As Date,  _
                    ByVal MSCustomsDocNo As String,  _
                    ByVal MSCustomsCurrency As String,  _
                    ByVal MSCustomsBillAmt As Decimal,  _
                    ByVal MSCustomsCIFValue As Decimal,  _
                    ByVal MSCustomsDuty As Decimal,  _
                    ByVal MSCustomsTaxable As Decimal,  _
                    ByVal MSCustomsVAT As Decimal,  _
                    ByVal MSCustomsOtherCharges As Decimal,  _
                    ByVal MSCustomsDefinite As Decimal,  _
                    ByVal MSCustomsMOP As String,  _
                    ByVal MSTotalLastCost As Decimal,  _
                    ByVal MSTotalAverageCost As Decimal,  _
                    ByVal MSTotalLandingCost As Decimal,  _
                    ByVal MSWIPRef As String,  _
                    ByVal MSEmployeeMob As String,  _
                    ByVal MSRefImageURL1 As String,  _
                    ByVal MSRefImage1() As Byte,  _
                    ByVal MSRefImageURL2 As String,  _
                    ByVal MSRefImage2() As Byte,  _
                    ByVal MSRefImageURL3 As String,  _
                    ByVal MSRefImage3() As Byte,  _
                    ByVal MSRefImageURL4 As String,  _
                    ByVal MSRefImage4() As Byte,  _
                    ByVal MSRefImageURL5 As String,  _
                    ByVal MSRefImage5() As Byte,  _
                    ByVal MSRefImageURL6 As String,  _
                    ByVal MSRefImage6() As Byte,  _
                    ByVal IsOpenVoucher As String,  _
                    ByVal OpenVoucherPCName As String) As TransactionSingleTBLRow
            Dim rowTransactionSingleTBLRow As TransactionSingleTBLRow = CType(Me.NewRow,TransactionSingleTBLRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference, MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTotal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxableAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAccount, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCreditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmtInwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinationBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation, MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost, MSTAXCatShortNo, MSDateTime, MSPartyState, MSPartyStateCode, MSGSTTransactonType, MSGSTBusinessType, MSConvCurrencyNM, MSConvCurrencyRate, MSConvPriceTotal, MSConvDiscTotal, MSConvNetPriceTotal, MSConvTaxTotal, MSConvNetTotal, MSConvInwords, MDueDate, MSRef1, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSRef10, MSNonTaxableValue, MSPartyMob, MSPartyAddress, MSOrderType, MSOrderRef, MSProfitPer, MSShift, MSFreeQty, MSFreeAmt, MSOrderID, MSTaxCalculationMode, MSCustomsDate, MSCustomsDocNo, MSCustomsCurrency, MSCustomsBillAmt, MSCustomsCIFValue, MSCustomsDuty, MSCustomsTaxable, MSCustomsVAT, MSCustomsOtherCharges, MSCustomsDefinite, MSCustomsMOP, MSTotalLastCost, MSTotalAverageCost, MSTotalLandingCost, MSWIPRef, MSEmployeeMob, MSRefImageURL1, MSRefImage1, MSRefImageURL2, MSRefImage2, MSRefImageURL3, MSRefImage3, MSRefImageURL4, MSRefImage4, MSRefImageURL5, MSRefImage5, MSRefImageURL6, MSRefImage6, IsOpenVoucher, OpenVoucherPCName}
            rowTransactionSingleTBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTransactionSingleTBLRow)
            Return rowTransactionSingleTBLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByMSID(ByVal MSID As Integer) As TransactionSingleTBLRow
            Return CType(Me.Rows.Find(New Object() {MSID}),TransactionSingleTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TransactionSingleTBLDataTable = CType(MyBase.Clone,TransactionSingleTBLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TransactionSingleTBLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMSID = MyBase.Columns("MSID")
            Me.columnMSVoucherName = MyBase.Columns("MSVoucherName")
            Me.columnMSVoucherType = MyBase.Columns("MSVoucherType")
            Me.columnMSInvNo = MyBase.Columns("MSInvNo")
            Me.columnMSParyt = MyBase.Columns("MSParyt")
            Me.columnMSTaxNo = MyBase.Columns("MSTaxNo")
            Me.columnMSReference = MyBase.Columns("MSReference")
            Me.columnMSDate = MyBase.Columns("MSDate")
            Me.columnMSTime = MyBase.Columns("MSTime")
            Me.columnMSPriceList = MyBase.Columns("MSPriceList")
            Me.columnMSEmployee = MyBase.Columns("MSEmployee")
            Me.columnMSUser = MyBase.Columns("MSUser")
            Me.columnMSBranch = MyBase.Columns("MSBranch")
            Me.columnMSTotalQty = MyBase.Columns("MSTotalQty")
            Me.columnMSSgstTotal = MyBase.Columns("MSSgstTotal")
            Me.columnMSCgstTotal = MyBase.Columns("MSCgstTotal")
            Me.columnMSIgstTotal = MyBase.Columns("MSIgstTotal")
            Me.columnMSCessTotal = MyBase.Columns("MSCessTotal")
            Me.columnMSGrandTotal = MyBase.Columns("MSGrandTotal")
            Me.columnMSDiscountTotal = MyBase.Columns("MSDiscountTotal")
            Me.columnMSTaxableAmtTotal = MyBase.Columns("MSTaxableAmtTotal")
            Me.columnMSTaxTotal = MyBase.Columns("MSTaxTotal")
            Me.columnMSNetTotal = MyBase.Columns("MSNetTotal")
            Me.columnMSProfitTotal = MyBase.Columns("MSProfitTotal")
            Me.columnMSModeOfPayment = MyBase.Columns("MSModeOfPayment")
            Me.columnMSMOPCashAccount = MyBase.Columns("MSMOPCashAccount")
            Me.columnMSMOPCashAmt = MyBase.Columns("MSMOPCashAmt")
            Me.columnMSMOPBankAccount = MyBase.Columns("MSMOPBankAccount")
            Me.columnMSMOPBankAmt = MyBase.Columns("MSMOPBankAmt")
            Me.columnMSMOPCreditAccount = MyBase.Columns("MSMOPCreditAccount")
            Me.columnMSMOPCreditAmt = MyBase.Columns("MSMOPCreditAmt")
            Me.columnMSExtraAccounts = MyBase.Columns("MSExtraAccounts")
            Me.columnMSExtraAccDetails = MyBase.Columns("MSExtraAccDetails")
            Me.columnMSNarration = MyBase.Columns("MSNarration")
            Me.columnMSImportingStatus = MyBase.Columns("MSImportingStatus")
            Me.columnMSAmtInwords = MyBase.Columns("MSAmtInwords")
            Me.columnMSCollectedAmt = MyBase.Columns("MSCollectedAmt")
            Me.columnMSBalanceAmt = MyBase.Columns("MSBalanceAmt")
            Me.columnMSExtraAccAmt = MyBase.Columns("MSExtraAccAmt")
            Me.columnMSNetMinExtraAcc = MyBase.Columns("MSNetMinExtraAcc")
            Me.columnMSDestinationBranch = MyBase.Columns("MSDestinationBranch")
            Me.columnMSTransactionBranch = MyBase.Columns("MSTransactionBranch")
            Me.columnMSProcessStatus = MyBase.Columns("MSProcessStatus")
            Me.columnMSStkLocation = MyBase.Columns("MSStkLocation")
            Me.columnMSStkDestLocation = MyBase.Columns("MSStkDestLocation")
            Me.columnMSRoud = MyBase.Columns("MSRoud")
            Me.columnMSRoudSymbol = MyBase.Columns("MSRoudSymbol")
            Me.columnMSProjectRef = MyBase.Columns("MSProjectRef")
            Me.columnMSArea = MyBase.Columns("MSArea")
            Me.columnMSTotalCost = MyBase.Columns("MSTotalCost")
            Me.columnMSTAXCatShortNo = MyBase.Columns("MSTAXCatShortNo")
            Me.columnMSDateTime = MyBase.Columns("MSDateTime")
            Me.columnMSPartyState = MyBase.Columns("MSPartyState")
            Me.columnMSPartyStateCode = MyBase.Columns("MSPartyStateCode")
            Me.columnMSGSTTransactonType = MyBase.Columns("MSGSTTransactonType")
            Me.columnMSGSTBusinessType = MyBase.Columns("MSGSTBusinessType")
            Me.columnMSConvCurrencyNM = MyBase.Columns("MSConvCurrencyNM")
            Me.columnMSConvCurrencyRate = MyBase.Columns("MSConvCurrencyRate")
            Me.columnMSConvPriceTotal = MyBase.Columns("MSConvPriceTotal")
            Me.columnMSConvDiscTotal = MyBase.Columns("MSConvDiscTotal")
            Me.columnMSConvNetPriceTotal = MyBase.Columns("MSConvNetPriceTotal")
            Me.columnMSConvTaxTotal = MyBase.Columns("MSConvTaxTotal")
            Me.columnMSConvNetTotal = MyBase.Columns("MSConvNetTotal")
            Me.columnMSConvInwords = MyBase.Columns("MSConvInwords")
            Me.columnMDueDate = MyBase.Columns("MDueDate")
            Me.columnMSRef1 = MyBase.Columns("MSRef1")
            Me.columnMSRef2 = MyBase.Columns("MSRef2")
            Me.columnMSRef3 = MyBase.Columns("MSRef3")
            Me.columnMSRef4 = MyBase.Columns("MSRef4")
            Me.columnMSRef5 = MyBase.Columns("MSRef5")
            Me.columnMSRef6 = MyBase.Columns("MSRef6")
            Me.columnMSRef7 = MyBase.Columns("MSRef7")
            Me.columnMSRef8 = MyBase.Columns("MSRef8")
            Me.columnMSRef9 = MyBase.Columns("MSRef9")
            Me.columnMSRef10 = MyBase.Columns("MSRef10")
            Me.columnMSNonTaxableValue = MyBase.Columns("MSNonTaxableValue")
            Me.columnMSPartyMob = MyBase.Columns("MSPartyMob")
            Me.columnMSPartyAddress = MyBase.Columns("MSPartyAddress")
            Me.columnMSOrderType = MyBase.Columns("MSOrderType")
            Me.columnMSOrderRef = MyBase.Columns("MSOrderRef")
            Me.columnMSProfitPer = MyBase.Columns("MSProfitPer")
            Me.columnMSShift = MyBase.Columns("MSShift")
            Me.columnMSFreeQty = MyBase.Columns("MSFreeQty")
            Me.columnMSFreeAmt = MyBase.Columns("MSFreeAmt")
            Me.columnMSOrderID = MyBase.Columns("MSOrderID")
            Me.columnMSTaxCalculationMode = MyBase.Columns("MSTaxCalculationMode")
            Me.columnMSCustomsDate = MyBase.Columns("MSCustomsDate")
            Me.columnMSCustomsDocNo = MyBase.Columns("MSCustomsDocNo")
            Me.columnMSCustomsCurrency = MyBase.Columns("MSCustomsCurrency")
            Me.columnMSCustomsBillAmt = MyBase.Columns("MSCustomsBillAmt")
            Me.columnMSCustomsCIFValue = MyBase.Columns("MSCustomsCIFValue")
            Me.columnMSCustomsDuty = MyBase.Columns("MSCustomsDuty")
            Me.columnMSCustomsTaxable = MyBase.Columns("MSCustomsTaxable")
            Me.columnMSCustomsVAT = MyBase.Columns("MSCustomsVAT")
            Me.columnMSCustomsOtherCharges = MyBase.Columns("MSCustomsOtherCharges")
            Me.columnMSCustomsDefinite = MyBase.Columns("MSCustomsDefinite")
            Me.columnMSCustomsMOP = MyBase.Columns("MSCustomsMOP")
            Me.columnMSTotalLastCost = MyBase.Columns("MSTotalLastCost")
            Me.columnMSTotalAverageCost = MyBase.Columns("MSTotalAverageCost")
            Me.columnMSTotalLandingCost = MyBase.Columns("MSTotalLandingCost")
            Me.columnMSWIPRef = MyBase.Columns("MSWIPRef")
            Me.columnMSEmployeeMob = MyBase.Columns("MSEmployeeMob")
            Me.columnMSRefImageURL1 = MyBase.Columns("MSRefImageURL1")
            Me.columnMSRefImage1 = MyBase.Columns("MSRefImage1")
            Me.columnMSRefImageURL2 = MyBase.Columns("MSRefImageURL2")
            Me.columnMSRefImage2 = MyBase.Columns("MSRefImage2")
            Me.columnMSRefImageURL3 = MyBase.Columns("MSRefImageURL3")
            Me.columnMSRefImage3 = MyBase.Columns("MSRefImage3")
            Me.columnMSRefImageURL4 = MyBase.Columns("MSRefImageURL4")
            Me.columnMSRefImage4 = MyBase.Columns("MSRefImage4")
            Me.columnMSRefImageURL5 = MyBase.Columns("MSRefImageURL5")
            Me.columnMSRefImage5 = MyBase.Columns("MSRefImage5")
            Me.columnMSRefImageURL6 = MyBase.Columns("MSRefImageURL6")
            Me.columnMSRefImage6 = MyBase.Columns("MSRefImage6")
            Me.columnIsOpenVoucher = MyBase.Columns("IsOpenVoucher")
            Me.columnOpenVoucherPCName = MyBase.Columns("OpenVoucherPCName")
        End Sub
        
    End Class
    
End Class
