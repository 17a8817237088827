Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactionsTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of TransactionsTBLRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMID = New Global.System.Data.DataColumn("MID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMID)
            Me.columnMVoucherName = New Global.System.Data.DataColumn("MVoucherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMVoucherName)
            Me.columnMVoucherType = New Global.System.Data.DataColumn("MVoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMVoucherType)
            Me.columnMInvNo = New Global.System.Data.DataColumn("MInvNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMInvNo)
            Me.columnMParty = New Global.System.Data.DataColumn("MParty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMParty)
            Me.columnMTaxNo = New Global.System.Data.DataColumn("MTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxNo)
            Me.columnMReference = New Global.System.Data.DataColumn("MReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMReference)
            Me.columnMDate = New Global.System.Data.DataColumn("MDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDate)
            Me.columnMTime = New Global.System.Data.DataColumn("MTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTime)
            Me.columnMPriceList = New Global.System.Data.DataColumn("MPriceList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPriceList)
            Me.columnMEmployee = New Global.System.Data.DataColumn("MEmployee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEmployee)
            Me.columnMMop = New Global.System.Data.DataColumn("MMop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMMop)
            Me.columnMUser = New Global.System.Data.DataColumn("MUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUser)
            Me.columnMBranch = New Global.System.Data.DataColumn("MBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBranch)
            Me.columnMSlNo = New Global.System.Data.DataColumn("MSlNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSlNo)
            Me.columnMItemName = New Global.System.Data.DataColumn("MItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMItemName)
            Me.columnMItemNameOthLang = New Global.System.Data.DataColumn("MItemNameOthLang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMItemNameOthLang)
            Me.columnMItemCode = New Global.System.Data.DataColumn("MItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMItemCode)
            Me.columnMBarcode = New Global.System.Data.DataColumn("MBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBarcode)
            Me.columnMModeOfItem = New Global.System.Data.DataColumn("MModeOfItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMModeOfItem)
            Me.columnMUnit = New Global.System.Data.DataColumn("MUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUnit)
            Me.columnMCategory = New Global.System.Data.DataColumn("MCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCategory)
            Me.columnMManufacturer = New Global.System.Data.DataColumn("MManufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMManufacturer)
            Me.columnMRack = New Global.System.Data.DataColumn("MRack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRack)
            Me.columnMBatchCode = New Global.System.Data.DataColumn("MBatchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBatchCode)
            Me.columnMBatchPackingDt = New Global.System.Data.DataColumn("MBatchPackingDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBatchPackingDt)
            Me.columnMBatchExpiry = New Global.System.Data.DataColumn("MBatchExpiry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBatchExpiry)
            Me.columnMTaxClass = New Global.System.Data.DataColumn("MTaxClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxClass)
            Me.columnMTaxPer = New Global.System.Data.DataColumn("MTaxPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxPer)
            Me.columnMQty = New Global.System.Data.DataColumn("MQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMQty)
            Me.columnMQtyIN = New Global.System.Data.DataColumn("MQtyIN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMQtyIN)
            Me.columnMQtyOUT = New Global.System.Data.DataColumn("MQtyOUT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMQtyOUT)
            Me.columnMRate = New Global.System.Data.DataColumn("MRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRate)
            Me.columnMDiscountPercPerItem = New Global.System.Data.DataColumn("MDiscountPercPerItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDiscountPercPerItem)
            Me.columnMDiscAmtPerItem = New Global.System.Data.DataColumn("MDiscAmtPerItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDiscAmtPerItem)
            Me.columnMTaxableRatePerItem = New Global.System.Data.DataColumn("MTaxableRatePerItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxableRatePerItem)
            Me.columnMTaxRatePerItem = New Global.System.Data.DataColumn("MTaxRatePerItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxRatePerItem)
            Me.columnMTaxableRateWithTax = New Global.System.Data.DataColumn("MTaxableRateWithTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxableRateWithTax)
            Me.columnMSgstPer = New Global.System.Data.DataColumn("MSgstPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSgstPer)
            Me.columnMSgstAmtTotal = New Global.System.Data.DataColumn("MSgstAmtTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSgstAmtTotal)
            Me.columnMCgstPer = New Global.System.Data.DataColumn("MCgstPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCgstPer)
            Me.columnMCgstAmtTotal = New Global.System.Data.DataColumn("MCgstAmtTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCgstAmtTotal)
            Me.columnMIGstPer = New Global.System.Data.DataColumn("MIGstPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIGstPer)
            Me.columnMIgstAmtTotal = New Global.System.Data.DataColumn("MIgstAmtTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIgstAmtTotal)
            Me.columnMCessPer = New Global.System.Data.DataColumn("MCessPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCessPer)
            Me.columnMCessAmtTotal = New Global.System.Data.DataColumn("MCessAmtTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCessAmtTotal)
            Me.columnMGrandTotal = New Global.System.Data.DataColumn("MGrandTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMGrandTotal)
            Me.columnMDiscountTotal = New Global.System.Data.DataColumn("MDiscountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDiscountTotal)
            Me.columnMTaxableTotal = New Global.System.Data.DataColumn("MTaxableTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxableTotal)
            Me.columnMTaxTotal = New Global.System.Data.DataColumn("MTaxTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxTotal)
            Me.columnMNetTotal = New Global.System.Data.DataColumn("MNetTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNetTotal)
            Me.columnMCostRate = New Global.System.Data.DataColumn("MCostRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCostRate)
            Me.columnMSalesRate = New Global.System.Data.DataColumn("MSalesRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSalesRate)
            Me.columnMWholeSaleRate = New Global.System.Data.DataColumn("MWholeSaleRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMWholeSaleRate)
            Me.columnMMrpRate = New Global.System.Data.DataColumn("MMrpRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMMrpRate)
            Me.columnMProfitPerQty = New Global.System.Data.DataColumn("MProfitPerQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMProfitPerQty)
            Me.columnMProfitTotal = New Global.System.Data.DataColumn("MProfitTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMProfitTotal)
            Me.columnMLineDescription = New Global.System.Data.DataColumn("MLineDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMLineDescription)
            Me.columnMProcessingStatus = New Global.System.Data.DataColumn("MProcessingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMProcessingStatus)
            Me.columnMBatchStatus = New Global.System.Data.DataColumn("MBatchStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBatchStatus)
            Me.columnMUnitConvStatus = New Global.System.Data.DataColumn("MUnitConvStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUnitConvStatus)
            Me.columnMQtyCombalance = New Global.System.Data.DataColumn("MQtyCombalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMQtyCombalance)
            Me.columnMDestinationBranch = New Global.System.Data.DataColumn("MDestinationBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDestinationBranch)
            Me.columnMTransactionBranch = New Global.System.Data.DataColumn("MTransactionBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTransactionBranch)
            Me.columnMProcessStatus = New Global.System.Data.DataColumn("MProcessStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMProcessStatus)
            Me.columnMItemDescription = New Global.System.Data.DataColumn("MItemDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMItemDescription)
            Me.columnMImportingReference = New Global.System.Data.DataColumn("MImportingReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMImportingReference)
            Me.columnMPartyItemReference = New Global.System.Data.DataColumn("MPartyItemReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPartyItemReference)
            Me.columnMWarranty = New Global.System.Data.DataColumn("MWarranty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMWarranty)
            Me.columnMCountryOfOrigin = New Global.System.Data.DataColumn("MCountryOfOrigin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCountryOfOrigin)
            Me.columnMCustomize1 = New Global.System.Data.DataColumn("MCustomize1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCustomize1)
            Me.columnMCustomize2 = New Global.System.Data.DataColumn("MCustomize2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCustomize2)
            Me.columnMCustomize3 = New Global.System.Data.DataColumn("MCustomize3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCustomize3)
            Me.columnMImportVoucher = New Global.System.Data.DataColumn("MImportVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMImportVoucher)
            Me.columnMImportVoucherNo = New Global.System.Data.DataColumn("MImportVoucherNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMImportVoucherNo)
            Me.columnMImportVoucherReference = New Global.System.Data.DataColumn("MImportVoucherReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMImportVoucherReference)
            Me.columnMImportVoucherDate = New Global.System.Data.DataColumn("MImportVoucherDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMImportVoucherDate)
            Me.columnMStkLocation = New Global.System.Data.DataColumn("MStkLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMStkLocation)
            Me.columnMTransferVerify = New Global.System.Data.DataColumn("MTransferVerify", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTransferVerify)
            Me.columnMProjectRef = New Global.System.Data.DataColumn("MProjectRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMProjectRef)
            Me.columnMArea = New Global.System.Data.DataColumn("MArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMArea)
            Me.columnMTotalCost = New Global.System.Data.DataColumn("MTotalCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTotalCost)
            Me.columnMTAXCatShortNo = New Global.System.Data.DataColumn("MTAXCatShortNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTAXCatShortNo)
            Me.columnMRateExtraAddDivided = New Global.System.Data.DataColumn("MRateExtraAddDivided", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRateExtraAddDivided)
            Me.columnMTotalLandingCost = New Global.System.Data.DataColumn("MTotalLandingCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTotalLandingCost)
            Me.columnMLandingCostPerUnit = New Global.System.Data.DataColumn("MLandingCostPerUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMLandingCostPerUnit)
            Me.columnMPartyState = New Global.System.Data.DataColumn("MPartyState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPartyState)
            Me.columnMPartyStateCode = New Global.System.Data.DataColumn("MPartyStateCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPartyStateCode)
            Me.columnMGSTTransactonType = New Global.System.Data.DataColumn("MGSTTransactonType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMGSTTransactonType)
            Me.columnMGSTBusinessType = New Global.System.Data.DataColumn("MGSTBusinessType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMGSTBusinessType)
            Me.columnMConvCurrencyNM = New Global.System.Data.DataColumn("MConvCurrencyNM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMConvCurrencyNM)
            Me.columnMConvCurrencyRate = New Global.System.Data.DataColumn("MConvCurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMConvCurrencyRate)
            Me.columnMConvItemRate = New Global.System.Data.DataColumn("MConvItemRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMConvItemRate)
            Me.columnMConvPriceTotal = New Global.System.Data.DataColumn("MConvPriceTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMConvPriceTotal)
            Me.columnMConvDiscTotal = New Global.System.Data.DataColumn("MConvDiscTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMConvDiscTotal)
            Me.columnMConvNetPrice = New Global.System.Data.DataColumn("MConvNetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMConvNetPrice)
            Me.columnMConvTaxTotal = New Global.System.Data.DataColumn("MConvTaxTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMConvTaxTotal)
            Me.columnMConvNetTotal = New Global.System.Data.DataColumn("MConvNetTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMConvNetTotal)
            Me.columnMUpdRetaiPricePer = New Global.System.Data.DataColumn("MUpdRetaiPricePer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUpdRetaiPricePer)
            Me.columnMUpdRetaiPriceAmt = New Global.System.Data.DataColumn("MUpdRetaiPriceAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUpdRetaiPriceAmt)
            Me.columnMUpdWholesalePricePer = New Global.System.Data.DataColumn("MUpdWholesalePricePer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUpdWholesalePricePer)
            Me.columnMUpdWholesalePriceAmt = New Global.System.Data.DataColumn("MUpdWholesalePriceAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUpdWholesalePriceAmt)
            Me.columnMUpdMRPPer = New Global.System.Data.DataColumn("MUpdMRPPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUpdMRPPer)
            Me.columnMUpdMRPAmt = New Global.System.Data.DataColumn("MUpdMRPAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUpdMRPAmt)
            Me.columnMSection = New Global.System.Data.DataColumn("MSection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSection)
            Me.columnMServiceReminder = New Global.System.Data.DataColumn("MServiceReminder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMServiceReminder)
            Me.columnMServiceRemindDays = New Global.System.Data.DataColumn("MServiceRemindDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMServiceRemindDays)
            Me.columnMServiceDueDate = New Global.System.Data.DataColumn("MServiceDueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMServiceDueDate)
            Me.columnMDueTittle = New Global.System.Data.DataColumn("MDueTittle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDueTittle)
            Me.columnMNonTaxableValue = New Global.System.Data.DataColumn("MNonTaxableValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNonTaxableValue)
            Me.columnMOrderType = New Global.System.Data.DataColumn("MOrderType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOrderType)
            Me.columnMSOrderRef = New Global.System.Data.DataColumn("MSOrderRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSOrderRef)
            Me.columnMProfitPer = New Global.System.Data.DataColumn("MProfitPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMProfitPer)
            Me.columnMFreeQty = New Global.System.Data.DataColumn("MFreeQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMFreeQty)
            Me.columnMFreeAmt = New Global.System.Data.DataColumn("MFreeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMFreeAmt)
            Me.columnMFreePandL = New Global.System.Data.DataColumn("MFreePandL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMFreePandL)
            Me.columnMCountedQty = New Global.System.Data.DataColumn("MCountedQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCountedQty)
            Me.columnMNetCosting = New Global.System.Data.DataColumn("MNetCosting", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNetCosting)
            Me.columnMCoxtPlusTax = New Global.System.Data.DataColumn("MCoxtPlusTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCoxtPlusTax)
            Me.columnMOrderID = New Global.System.Data.DataColumn("MOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOrderID)
            Me.columnMPrint = New Global.System.Data.DataColumn("MPrint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPrint)
            Me.columnMUnitCostInclVAT = New Global.System.Data.DataColumn("MUnitCostInclVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUnitCostInclVAT)
            Me.columnMTotalCostInclVAT = New Global.System.Data.DataColumn("MTotalCostInclVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTotalCostInclVAT)
            Me.columnMUnitSalesinclVAT = New Global.System.Data.DataColumn("MUnitSalesinclVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUnitSalesinclVAT)
            Me.columnMTotalSalesinclVAT = New Global.System.Data.DataColumn("MTotalSalesinclVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTotalSalesinclVAT)
            Me.columnMUnitProfitAsInclVAT = New Global.System.Data.DataColumn("MUnitProfitAsInclVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUnitProfitAsInclVAT)
            Me.columnMTotalProfitAsInclVAT = New Global.System.Data.DataColumn("MTotalProfitAsInclVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTotalProfitAsInclVAT)
            Me.columnMKOTPass = New Global.System.Data.DataColumn("MKOTPass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMKOTPass)
            Me.columnMStockInHand = New Global.System.Data.DataColumn("MStockInHand", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMStockInHand)
            Me.columnMRebatePer = New Global.System.Data.DataColumn("MRebatePer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRebatePer)
            Me.columnMRebateAmt = New Global.System.Data.DataColumn("MRebateAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRebateAmt)
            Me.columnMRebateSupplier = New Global.System.Data.DataColumn("MRebateSupplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRebateSupplier)
            Me.columnMTotalAfterDisc = New Global.System.Data.DataColumn("MTotalAfterDisc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTotalAfterDisc)
            Me.columnMLastCost = New Global.System.Data.DataColumn("MLastCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMLastCost)
            Me.columnMLastCostTotal = New Global.System.Data.DataColumn("MLastCostTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMLastCostTotal)
            Me.columnMAverageCost = New Global.System.Data.DataColumn("MAverageCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAverageCost)
            Me.columnMAverageCostTotal = New Global.System.Data.DataColumn("MAverageCostTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAverageCostTotal)
            Me.columnMlandingCost = New Global.System.Data.DataColumn("MlandingCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMlandingCost)
            Me.columnMlandingCostTotal = New Global.System.Data.DataColumn("MlandingCostTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMlandingCostTotal)
            Me.columnMShift = New Global.System.Data.DataColumn("MShift", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMShift)
            Me.columnMImageURL = New Global.System.Data.DataColumn("MImageURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMImageURL)
            Me.columnMImage = New Global.System.Data.DataColumn("MImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMImage)
            Me.columnMUniqueLineIDVoucher = New Global.System.Data.DataColumn("MUniqueLineIDVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUniqueLineIDVoucher)
            Me.columnMUniqueLineIDTarget = New Global.System.Data.DataColumn("MUniqueLineIDTarget", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUniqueLineIDTarget)
            Me.columnMImportedQty = New Global.System.Data.DataColumn("MImportedQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMImportedQty)
            Me.columnMPendingQty = New Global.System.Data.DataColumn("MPendingQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPendingQty)
            Me.columnMUniqueLineIDTargetVcType = New Global.System.Data.DataColumn("MUniqueLineIDTargetVcType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUniqueLineIDTargetVcType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMID}, true))
            Me.columnMID.AutoIncrement = true
            Me.columnMID.AutoIncrementSeed = -1
            Me.columnMID.AutoIncrementStep = -1
            Me.columnMID.AllowDBNull = false
            Me.columnMID.ReadOnly = true
            Me.columnMID.Unique = true
            Me.columnMVoucherName.MaxLength = 50
            Me.columnMVoucherType.MaxLength = 50
            Me.columnMParty.MaxLength = 250
            Me.columnMTaxNo.MaxLength = 50
            Me.columnMReference.MaxLength = 2147483647
            Me.columnMPriceList.MaxLength = 50
            Me.columnMEmployee.MaxLength = 50
            Me.columnMMop.MaxLength = 50
            Me.columnMUser.MaxLength = 50
            Me.columnMBranch.MaxLength = 50
            Me.columnMItemName.MaxLength = 2147483647
            Me.columnMItemNameOthLang.MaxLength = 2147483647
            Me.columnMItemCode.MaxLength = 100
            Me.columnMBarcode.MaxLength = 100
            Me.columnMModeOfItem.MaxLength = 50
            Me.columnMUnit.MaxLength = 50
            Me.columnMCategory.MaxLength = 50
            Me.columnMManufacturer.MaxLength = 50
            Me.columnMRack.MaxLength = 50
            Me.columnMBatchCode.MaxLength = 50
            Me.columnMTaxClass.MaxLength = 50
            Me.columnMLineDescription.MaxLength = 2147483647
            Me.columnMProcessingStatus.MaxLength = 50
            Me.columnMBatchStatus.MaxLength = 50
            Me.columnMUnitConvStatus.MaxLength = 50
            Me.columnMDestinationBranch.MaxLength = 50
            Me.columnMTransactionBranch.MaxLength = 50
            Me.columnMProcessStatus.MaxLength = 50
            Me.columnMItemDescription.MaxLength = 2147483647
            Me.columnMImportingReference.MaxLength = 2147483647
            Me.columnMPartyItemReference.MaxLength = 100
            Me.columnMWarranty.MaxLength = 100
            Me.columnMCountryOfOrigin.MaxLength = 100
            Me.columnMCustomize1.MaxLength = 100
            Me.columnMCustomize2.MaxLength = 100
            Me.columnMCustomize3.MaxLength = 100
            Me.columnMImportVoucher.MaxLength = 100
            Me.columnMImportVoucherNo.MaxLength = 100
            Me.columnMImportVoucherReference.MaxLength = 2147483647
            Me.columnMStkLocation.MaxLength = 150
            Me.columnMTransferVerify.MaxLength = 250
            Me.columnMProjectRef.MaxLength = 100
            Me.columnMArea.MaxLength = 100
            Me.columnMTAXCatShortNo.MaxLength = 100
            Me.columnMPartyState.MaxLength = 100
            Me.columnMPartyStateCode.MaxLength = 100
            Me.columnMGSTTransactonType.MaxLength = 100
            Me.columnMGSTBusinessType.MaxLength = 100
            Me.columnMConvCurrencyNM.MaxLength = 100
            Me.columnMSection.MaxLength = 50
            Me.columnMServiceReminder.MaxLength = 50
            Me.columnMServiceRemindDays.MaxLength = 50
            Me.columnMDueTittle.MaxLength = 50
            Me.columnMOrderType.MaxLength = 50
            Me.columnMSOrderRef.MaxLength = 250
            Me.columnMOrderID.MaxLength = 50
            Me.columnMPrint.MaxLength = 50
            Me.columnMKOTPass.MaxLength = 50
            Me.columnMRebateSupplier.MaxLength = 250
            Me.columnMShift.MaxLength = 50
            Me.columnMImageURL.MaxLength = 250
            Me.columnMUniqueLineIDVoucher.MaxLength = 100
            Me.columnMUniqueLineIDTarget.MaxLength = 100
            Me.columnMUniqueLineIDTargetVcType.MaxLength = 100
        End Sub
        
    End Class
    
End Class
