Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactionSingleTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of TransactionSingleTBLRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMSID = New Global.System.Data.DataColumn("MSID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSID)
            Me.columnMSVoucherName = New Global.System.Data.DataColumn("MSVoucherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSVoucherName)
            Me.columnMSVoucherType = New Global.System.Data.DataColumn("MSVoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSVoucherType)
            Me.columnMSInvNo = New Global.System.Data.DataColumn("MSInvNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSInvNo)
            Me.columnMSParyt = New Global.System.Data.DataColumn("MSParyt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSParyt)
            Me.columnMSTaxNo = New Global.System.Data.DataColumn("MSTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTaxNo)
            Me.columnMSReference = New Global.System.Data.DataColumn("MSReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSReference)
            Me.columnMSDate = New Global.System.Data.DataColumn("MSDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSDate)
            Me.columnMSTime = New Global.System.Data.DataColumn("MSTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTime)
            Me.columnMSPriceList = New Global.System.Data.DataColumn("MSPriceList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSPriceList)
            Me.columnMSEmployee = New Global.System.Data.DataColumn("MSEmployee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSEmployee)
            Me.columnMSUser = New Global.System.Data.DataColumn("MSUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSUser)
            Me.columnMSBranch = New Global.System.Data.DataColumn("MSBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSBranch)
            Me.columnMSTotalQty = New Global.System.Data.DataColumn("MSTotalQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTotalQty)
            Me.columnMSSgstTotal = New Global.System.Data.DataColumn("MSSgstTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSSgstTotal)
            Me.columnMSCgstTotal = New Global.System.Data.DataColumn("MSCgstTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCgstTotal)
            Me.columnMSIgstTotal = New Global.System.Data.DataColumn("MSIgstTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSIgstTotal)
            Me.columnMSCessTotal = New Global.System.Data.DataColumn("MSCessTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCessTotal)
            Me.columnMSGrandTotal = New Global.System.Data.DataColumn("MSGrandTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSGrandTotal)
            Me.columnMSDiscountTotal = New Global.System.Data.DataColumn("MSDiscountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSDiscountTotal)
            Me.columnMSTaxableAmtTotal = New Global.System.Data.DataColumn("MSTaxableAmtTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTaxableAmtTotal)
            Me.columnMSTaxTotal = New Global.System.Data.DataColumn("MSTaxTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTaxTotal)
            Me.columnMSNetTotal = New Global.System.Data.DataColumn("MSNetTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSNetTotal)
            Me.columnMSProfitTotal = New Global.System.Data.DataColumn("MSProfitTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSProfitTotal)
            Me.columnMSModeOfPayment = New Global.System.Data.DataColumn("MSModeOfPayment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSModeOfPayment)
            Me.columnMSMOPCashAccount = New Global.System.Data.DataColumn("MSMOPCashAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPCashAccount)
            Me.columnMSMOPCashAmt = New Global.System.Data.DataColumn("MSMOPCashAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPCashAmt)
            Me.columnMSMOPBankAccount = New Global.System.Data.DataColumn("MSMOPBankAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPBankAccount)
            Me.columnMSMOPBankAmt = New Global.System.Data.DataColumn("MSMOPBankAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPBankAmt)
            Me.columnMSMOPCreditAccount = New Global.System.Data.DataColumn("MSMOPCreditAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPCreditAccount)
            Me.columnMSMOPCreditAmt = New Global.System.Data.DataColumn("MSMOPCreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPCreditAmt)
            Me.columnMSExtraAccounts = New Global.System.Data.DataColumn("MSExtraAccounts", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSExtraAccounts)
            Me.columnMSExtraAccDetails = New Global.System.Data.DataColumn("MSExtraAccDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSExtraAccDetails)
            Me.columnMSNarration = New Global.System.Data.DataColumn("MSNarration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSNarration)
            Me.columnMSImportingStatus = New Global.System.Data.DataColumn("MSImportingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSImportingStatus)
            Me.columnMSAmtInwords = New Global.System.Data.DataColumn("MSAmtInwords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSAmtInwords)
            Me.columnMSCollectedAmt = New Global.System.Data.DataColumn("MSCollectedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCollectedAmt)
            Me.columnMSBalanceAmt = New Global.System.Data.DataColumn("MSBalanceAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSBalanceAmt)
            Me.columnMSExtraAccAmt = New Global.System.Data.DataColumn("MSExtraAccAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSExtraAccAmt)
            Me.columnMSNetMinExtraAcc = New Global.System.Data.DataColumn("MSNetMinExtraAcc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSNetMinExtraAcc)
            Me.columnMSDestinationBranch = New Global.System.Data.DataColumn("MSDestinationBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSDestinationBranch)
            Me.columnMSTransactionBranch = New Global.System.Data.DataColumn("MSTransactionBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTransactionBranch)
            Me.columnMSProcessStatus = New Global.System.Data.DataColumn("MSProcessStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSProcessStatus)
            Me.columnMSStkLocation = New Global.System.Data.DataColumn("MSStkLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSStkLocation)
            Me.columnMSStkDestLocation = New Global.System.Data.DataColumn("MSStkDestLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSStkDestLocation)
            Me.columnMSRoud = New Global.System.Data.DataColumn("MSRoud", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRoud)
            Me.columnMSRoudSymbol = New Global.System.Data.DataColumn("MSRoudSymbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRoudSymbol)
            Me.columnMSProjectRef = New Global.System.Data.DataColumn("MSProjectRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSProjectRef)
            Me.columnMSArea = New Global.System.Data.DataColumn("MSArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSArea)
            Me.columnMSTotalCost = New Global.System.Data.DataColumn("MSTotalCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTotalCost)
            Me.columnMSTAXCatShortNo = New Global.System.Data.DataColumn("MSTAXCatShortNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTAXCatShortNo)
            Me.columnMSDateTime = New Global.System.Data.DataColumn("MSDateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSDateTime)
            Me.columnMSPartyState = New Global.System.Data.DataColumn("MSPartyState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSPartyState)
            Me.columnMSPartyStateCode = New Global.System.Data.DataColumn("MSPartyStateCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSPartyStateCode)
            Me.columnMSGSTTransactonType = New Global.System.Data.DataColumn("MSGSTTransactonType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSGSTTransactonType)
            Me.columnMSGSTBusinessType = New Global.System.Data.DataColumn("MSGSTBusinessType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSGSTBusinessType)
            Me.columnMSConvCurrencyNM = New Global.System.Data.DataColumn("MSConvCurrencyNM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSConvCurrencyNM)
            Me.columnMSConvCurrencyRate = New Global.System.Data.DataColumn("MSConvCurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSConvCurrencyRate)
            Me.columnMSConvPriceTotal = New Global.System.Data.DataColumn("MSConvPriceTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSConvPriceTotal)
            Me.columnMSConvDiscTotal = New Global.System.Data.DataColumn("MSConvDiscTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSConvDiscTotal)
            Me.columnMSConvNetPriceTotal = New Global.System.Data.DataColumn("MSConvNetPriceTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSConvNetPriceTotal)
            Me.columnMSConvTaxTotal = New Global.System.Data.DataColumn("MSConvTaxTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSConvTaxTotal)
            Me.columnMSConvNetTotal = New Global.System.Data.DataColumn("MSConvNetTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSConvNetTotal)
            Me.columnMSConvInwords = New Global.System.Data.DataColumn("MSConvInwords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSConvInwords)
            Me.columnMDueDate = New Global.System.Data.DataColumn("MDueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDueDate)
            Me.columnMSRef1 = New Global.System.Data.DataColumn("MSRef1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRef1)
            Me.columnMSRef2 = New Global.System.Data.DataColumn("MSRef2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRef2)
            Me.columnMSRef3 = New Global.System.Data.DataColumn("MSRef3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRef3)
            Me.columnMSRef4 = New Global.System.Data.DataColumn("MSRef4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRef4)
            Me.columnMSRef5 = New Global.System.Data.DataColumn("MSRef5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRef5)
            Me.columnMSRef6 = New Global.System.Data.DataColumn("MSRef6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRef6)
            Me.columnMSRef7 = New Global.System.Data.DataColumn("MSRef7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRef7)
            Me.columnMSRef8 = New Global.System.Data.DataColumn("MSRef8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRef8)
            Me.columnMSRef9 = New Global.System.Data.DataColumn("MSRef9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRef9)
            Me.columnMSRef10 = New Global.System.Data.DataColumn("MSRef10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRef10)
            Me.columnMSNonTaxableValue = New Global.System.Data.DataColumn("MSNonTaxableValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSNonTaxableValue)
            Me.columnMSPartyMob = New Global.System.Data.DataColumn("MSPartyMob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSPartyMob)
            Me.columnMSPartyAddress = New Global.System.Data.DataColumn("MSPartyAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSPartyAddress)
            Me.columnMSOrderType = New Global.System.Data.DataColumn("MSOrderType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSOrderType)
            Me.columnMSOrderRef = New Global.System.Data.DataColumn("MSOrderRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSOrderRef)
            Me.columnMSProfitPer = New Global.System.Data.DataColumn("MSProfitPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSProfitPer)
            Me.columnMSShift = New Global.System.Data.DataColumn("MSShift", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSShift)
            Me.columnMSFreeQty = New Global.System.Data.DataColumn("MSFreeQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSFreeQty)
            Me.columnMSFreeAmt = New Global.System.Data.DataColumn("MSFreeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSFreeAmt)
            Me.columnMSOrderID = New Global.System.Data.DataColumn("MSOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSOrderID)
            Me.columnMSTaxCalculationMode = New Global.System.Data.DataColumn("MSTaxCalculationMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTaxCalculationMode)
            Me.columnMSCustomsDate = New Global.System.Data.DataColumn("MSCustomsDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCustomsDate)
            Me.columnMSCustomsDocNo = New Global.System.Data.DataColumn("MSCustomsDocNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCustomsDocNo)
            Me.columnMSCustomsCurrency = New Global.System.Data.DataColumn("MSCustomsCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCustomsCurrency)
            Me.columnMSCustomsBillAmt = New Global.System.Data.DataColumn("MSCustomsBillAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCustomsBillAmt)
            Me.columnMSCustomsCIFValue = New Global.System.Data.DataColumn("MSCustomsCIFValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCustomsCIFValue)
            Me.columnMSCustomsDuty = New Global.System.Data.DataColumn("MSCustomsDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCustomsDuty)
            Me.columnMSCustomsTaxable = New Global.System.Data.DataColumn("MSCustomsTaxable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCustomsTaxable)
            Me.columnMSCustomsVAT = New Global.System.Data.DataColumn("MSCustomsVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCustomsVAT)
            Me.columnMSCustomsOtherCharges = New Global.System.Data.DataColumn("MSCustomsOtherCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCustomsOtherCharges)
            Me.columnMSCustomsDefinite = New Global.System.Data.DataColumn("MSCustomsDefinite", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCustomsDefinite)
            Me.columnMSCustomsMOP = New Global.System.Data.DataColumn("MSCustomsMOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCustomsMOP)
            Me.columnMSTotalLastCost = New Global.System.Data.DataColumn("MSTotalLastCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTotalLastCost)
            Me.columnMSTotalAverageCost = New Global.System.Data.DataColumn("MSTotalAverageCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTotalAverageCost)
            Me.columnMSTotalLandingCost = New Global.System.Data.DataColumn("MSTotalLandingCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTotalLandingCost)
            Me.columnMSWIPRef = New Global.System.Data.DataColumn("MSWIPRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSWIPRef)
            Me.columnMSEmployeeMob = New Global.System.Data.DataColumn("MSEmployeeMob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSEmployeeMob)
            Me.columnMSRefImageURL1 = New Global.System.Data.DataColumn("MSRefImageURL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRefImageURL1)
            Me.columnMSRefImage1 = New Global.System.Data.DataColumn("MSRefImage1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRefImage1)
            Me.columnMSRefImageURL2 = New Global.System.Data.DataColumn("MSRefImageURL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRefImageURL2)
            Me.columnMSRefImage2 = New Global.System.Data.DataColumn("MSRefImage2", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRefImage2)
            Me.columnMSRefImageURL3 = New Global.System.Data.DataColumn("MSRefImageURL3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRefImageURL3)
            Me.columnMSRefImage3 = New Global.System.Data.DataColumn("MSRefImage3", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRefImage3)
            Me.columnMSRefImageURL4 = New Global.System.Data.DataColumn("MSRefImageURL4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRefImageURL4)
            Me.columnMSRefImage4 = New Global.System.Data.DataColumn("MSRefImage4", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRefImage4)
            Me.columnMSRefImageURL5 = New Global.System.Data.DataColumn("MSRefImageURL5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRefImageURL5)
            Me.columnMSRefImage5 = New Global.System.Data.DataColumn("MSRefImage5", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRefImage5)
            Me.columnMSRefImageURL6 = New Global.System.Data.DataColumn("MSRefImageURL6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRefImageURL6)
            Me.columnMSRefImage6 = New Global.System.Data.DataColumn("MSRefImage6", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRefImage6)
            Me.columnIsOpenVoucher = New Global.System.Data.DataColumn("IsOpenVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOpenVoucher)
            Me.columnOpenVoucherPCName = New Global.System.Data.DataColumn("OpenVoucherPCName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenVoucherPCName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMSID}, true))
            Me.columnMSID.AutoIncrement = true
            Me.columnMSID.AutoIncrementSeed = -1
            Me.columnMSID.AutoIncrementStep = -1
            Me.columnMSID.AllowDBNull = false
            Me.columnMSID.ReadOnly = true
            Me.columnMSID.Unique = true
            Me.columnMSVoucherName.MaxLength = 50
            Me.columnMSVoucherType.MaxLength = 50
            Me.columnMSParyt.MaxLength = 250
            Me.columnMSTaxNo.MaxLength = 50
            Me.columnMSReference.MaxLength = 2147483647
            Me.columnMSPriceList.MaxLength = 50
            Me.columnMSEmployee.MaxLength = 50
            Me.columnMSUser.MaxLength = 50
            Me.columnMSBranch.MaxLength = 50
            Me.columnMSModeOfPayment.MaxLength = 50
            Me.columnMSMOPCashAccount.MaxLength = 250
            Me.columnMSMOPBankAccount.MaxLength = 250
            Me.columnMSMOPCreditAccount.MaxLength = 250
            Me.columnMSExtraAccDetails.MaxLength = 2147483647
            Me.columnMSNarration.MaxLength = 2147483647
            Me.columnMSImportingStatus.MaxLength = 50
            Me.columnMSAmtInwords.MaxLength = 2147483647
            Me.columnMSDestinationBranch.MaxLength = 50
            Me.columnMSTransactionBranch.MaxLength = 50
            Me.columnMSProcessStatus.MaxLength = 50
            Me.columnMSStkLocation.MaxLength = 150
            Me.columnMSStkDestLocation.MaxLength = 150
            Me.columnMSRoudSymbol.MaxLength = 50
            Me.columnMSProjectRef.MaxLength = 100
            Me.columnMSArea.MaxLength = 100
            Me.columnMSTAXCatShortNo.MaxLength = 100
            Me.columnMSDateTime.MaxLength = 100
            Me.columnMSPartyState.MaxLength = 100
            Me.columnMSPartyStateCode.MaxLength = 100
            Me.columnMSGSTTransactonType.MaxLength = 100
            Me.columnMSGSTBusinessType.MaxLength = 100
            Me.columnMSConvCurrencyNM.MaxLength = 100
            Me.columnMSConvInwords.MaxLength = 2147483647
            Me.columnMSRef1.MaxLength = 2147483647
            Me.columnMSRef2.MaxLength = 2147483647
            Me.columnMSRef3.MaxLength = 250
            Me.columnMSRef4.MaxLength = 250
            Me.columnMSRef5.MaxLength = 250
            Me.columnMSRef6.MaxLength = 250
            Me.columnMSRef7.MaxLength = 250
            Me.columnMSRef8.MaxLength = 250
            Me.columnMSRef9.MaxLength = 250
            Me.columnMSRef10.MaxLength = 250
            Me.columnMSPartyMob.MaxLength = 50
            Me.columnMSPartyAddress.MaxLength = 2147483647
            Me.columnMSOrderType.MaxLength = 50
            Me.columnMSOrderRef.MaxLength = 250
            Me.columnMSShift.MaxLength = 100
            Me.columnMSOrderID.MaxLength = 50
            Me.columnMSTaxCalculationMode.MaxLength = 100
            Me.columnMSCustomsDocNo.MaxLength = 100
            Me.columnMSCustomsCurrency.MaxLength = 100
            Me.columnMSCustomsMOP.MaxLength = 250
            Me.columnMSWIPRef.MaxLength = 100
            Me.columnMSEmployeeMob.MaxLength = 50
            Me.columnMSRefImageURL1.MaxLength = 250
            Me.columnMSRefImageURL2.MaxLength = 250
            Me.columnMSRefImageURL3.MaxLength = 250
            Me.columnMSRefImageURL4.MaxLength = 250
            Me.columnMSRefImageURL5.MaxLength = 250
            Me.columnMSRefImageURL6.MaxLength = 250
            Me.columnIsOpenVoucher.MaxLength = 100
            Me.columnOpenVoucherPCName.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewTransactionSingleTBLRow() As TransactionSingleTBLRow
            Return CType(Me.NewRow,TransactionSingleTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TransactionSingleTBLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TransactionSingleTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TransactionSingleTBLRowChanged(Me, New TransactionSingleTBLRowChangeEvent(CType(e.Row,TransactionSingleTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TransactionSingleTBLRowChanging(Me, New TransactionSingleTBLRowChangeEvent(CType(e.Row,TransactionSingleTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TransactionSingleTBLRowDeleted(Me, New TransactionSingleTBLRowChangeEvent(CType(e.Row,TransactionSingleTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TransactionSingleTBLRowDeleting(Me, New TransactionSingleTBLRowChangeEvent(CType(e.Row,TransactionSingleTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveTransactionSingleTBLRow(ByVal row As TransactionSingleTBLRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
