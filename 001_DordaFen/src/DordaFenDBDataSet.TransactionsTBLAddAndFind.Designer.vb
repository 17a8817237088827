Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactionsTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of TransactionsTBLRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddTransactionsTBLRow(ByVal row As TransactionsTBLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddTransactionsTBLRow( _
                    ByVal MVoucherName As String,  _
                    ByVal MVoucherType As String,  _
                    ByVal MInvNo As Integer,  _
                    ByVal MParty As String,  _
                    ByVal MTaxNo As String,  _
                    ByVal MReference As String,  _
                    ByVal MDate As Date,  _
                    ByVal MTime As Global.System.TimeSpan,  _
                    ByVal MPriceList As String,  _
                    ByVal MEmployee As String,  _
                    ByVal MMop As String,  _
                    ByVal MUser As String,  _
                    ByVal MBranch As String,  _
                    ByVal MSlNo As Integer,  _
                    ByVal MItemName As String,  _
                    ByVal MItemNameOthLang As String,  _
                    ByVal MItemCode As String,  _
                    ByVal MBarcode As String,  _
                    ByVal MModeOfItem As String,  _
                    ByVal MUnit As String,  _
                    ByVal MCategory As String,  _
                    ByVal MManufacturer As String,  _
                    ByVal MRack As String,  _
                    ByVal MBatchCode As String,  _
                    ByVal MBatchPackingDt As Date,  _
                    ByVal MBatchExpiry As Date,  _
                    ByVal MTaxClass As String,  _
                    ByVal MTaxPer As Decimal,  _
                    ByVal MQty As Decimal,  _
                    ByVal MQtyIN As Decimal,  _
                    ByVal MQtyOUT As Decimal,  _
                    ByVal MRate As Decimal,  _
                    ByVal MDiscountPercPerItem As Decimal,  _
                    ByVal MDiscAmtPerItem As Decimal,  _
                    ByVal MTaxableRatePerItem As Decimal,  _
                    ByVal MTaxRatePerItem As Decimal,  _
                    ByVal MTaxableRateWithTax As Decimal,  _
                    ByVal MSgstPer As Decimal,  _
                    ByVal MSgstAmtTotal As Decimal,  _
                    ByVal MCgstPer As Decimal,  _
                    ByVal MCgstAmtTotal As Decimal,  _
                    ByVal MIGstPer As Decimal,  _
                    ByVal MIgstAmtTotal As Decimal,  _
                    ByVal MCessPer As Decimal,  _
                    ByVal MCessAmtTotal As Decimal,  _
                    ByVal MGrandTotal As Decimal,  _
                    ByVal MDiscountTotal As Decimal,  _
                    ByVal MTaxableTotal As Decimal,  _
                    ByVal MTaxTotal As Decimal,  _
                    ByVal MNetTotal As Decimal,  _
                    ByVal MCostRate As Decimal,  _
                    ByVal MSalesRate As Decimal,  _
                    ByVal MWholeSaleRate As Decimal,  _
                    ByVal MMrpRate As Decimal,  _
                    ByVal MProfitPerQty As Decimal,  _
                    ByVal MProfitTotal As Decimal,  _
                    ByVal MLineDescription As String,  _
                    ByVal MProcessingStatus As String,  _
                    ByVal MBatchStatus As String,  _
                    ByVal MUnitConvStatus As String,  _
                    ByVal MQtyCombalance As Decimal,  _
                    ByVal MDestinationBranch As String,  _
                    ByVal MTransactionBranch As String,  _
                    ByVal MProcessStatus As String,  _
                    ByVal MItemDescription As String,  _
                    ByVal MImportingReference As String,  _
                    ByVal MPartyItemReference As String,  _
                    ByVal MWarranty As String,  _
                    ByVal MCountryOfOrigin As String,  _
                    ByVal MCustomize1 As String,  _
                    ByVal MCustomize2 As String,  _
                    ByVal MCustomize3 As String,  _
                    ByVal MImportVoucher As String,  _
                    ByVal MImportVoucherNo As String,  _
                    ByVal MImportVoucherReference As String,  _
                    ByVal MImportVoucherDate As Date,  _
                    ByVal MStkLocation As String,  _
                    ByVal MTransferVerify As String,  _
                    ByVal MProjectRef As String,  _
                    ByVal MArea As String,  _
                    ByVal MTotalCost As Decimal,  _
                    ByVal MTAXCatShortNo As String,  _
                    ByVal MRateExtraAddDivided As Decimal,  _
                    ByVal MTotalLandingCost As Decimal,  _
                    ByVal MLandingCostPerUnit As Decimal,  _
                    ByVal MPartyState As String,  _
                    ByVal MPartyStateCode As String,  _
                    ByVal MGSTTransactonType As String,  _
                    ByVal MGSTBusinessType As String,  _
                    ByVal MConvCurrencyNM As String,  _
                    ByVal MConvCurrencyRate As Decimal,  _
                    ByVal MConvItemRate As Decimal,  _
                    ByVal MConvPriceTotal As Decimal,  _
                    ByVal MConvDiscTotal As Decimal,  _
                    ByVal MConvNetPrice As Decimal,  _
                    ByVal MConvTaxTotal As Decimal,  _
                    ByVal MConvNetTotal As Decimal,  _
                    ByVal MUpdRetaiPricePer As Decimal,  _
                    ByVal MUpdRetaiPriceAmt As Decimal,  _
                    ByVal MUpdWholesalePricePer As Decimal,  _
                    ByVal MUpdWholesalePriceAmt As Decimal,  _
                    ByVal MUpdMRPPer As Decimal,  _
                    ByVal MUpdMRPAmt As Decimal,  _
                    ByVal MSection As String,  _
                    ByVal MServiceReminder As String,  _
                    ByVal MServiceRemindDays As String,  _
                    ByVal MServiceDueDate As Date,  _
                    ByVal MDueTittle As String,  _
                    ByVal MNonTaxableValue As Decimal,  _
                    ByVal MOrderType As String,  _
                    ByVal MSOrderRef As String,  _
                    ByVal MProfitPer As Decimal,  _
                    ByVal MFreeQty As Decimal,  _
                    ByVal MFreeAmt As Decimal,  _
                    ByVal MFreePandL As Decimal,  _
                    ByVal MCountedQty As Decimal,  _
                    ByVal MNetCosting As Decimal,  _
                    ByVal MCoxtPlusTax As Decimal,  _
                    ByVal MOrderID As String,  _
                    ByVal MPrint As String,  _
                    ByVal MUnitCostInclVAT As Decimal,  _
                    ByVal MTotalCostInclVAT As Decimal,  _
                    ByVal MUnitSalesinclVAT As Decimal,  _
                    ByVal MTotalSalesinclVAT As Decimal,  _
                    ByVal MUnitProfitAsInclVAT As Decimal,  _
                    ByVal MTotalProfitAsInclVAT As Decimal,  _
                    ByVal MKOTPass As String,  _
                    ByVal MStockInHand As Decimal,  _
                    ByVal MRebatePer As Decimal,  _
                    ByVal MRebateAmt As Decimal,  _
                    ByVal MRebateSupplier As String,  _
                    ByVal MTotalAfterDisc As Decimal,  _
                    ByVal MLastCost As Decimal,  _
                    ByVal MLastCostTotal As Decimal,  _
                    ByVal MAverageCost As Decimal,  _
                    ByVal MAverageCostTotal As Decimal,  _
                    ByVal MlandingCost As Decimal,  _
                    ByVal MlandingCostTotal As Decimal,  _
                    ByVal MShift As String,  _
                    ByVal MImageURL As String,  _
                    ByVal MImage() As Byte,  _
                    ByVal MUniqueLineIDVoucher As String,  _
                    ByVal MUniqueLineIDTarget As String,  _
                    ByVal MImportedQty As Decimal,  _
                    ByVal MPendingQty As Decimal,  _
                    ByVal MUniqueLineIDTargetVcType As String) As TransactionsTBLRow
            Dim rowTransactionsTBLRow As TransactionsTBLRow = CType(Me.NewRow,TransactionsTBLRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate, MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNameOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRack, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN, MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTaxRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTotal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTotal, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBatchStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranch, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, MWarranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVoucher, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MRateExtraAddDivided, MTotalLandingCost, MLandingCostPerUnit, MPartyState, MPartyStateCode, MGSTTransactonType, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvItemRate, MConvPriceTotal, MConvDiscTotal, MConvNetPrice, MConvTaxTotal, MConvNetTotal, MUpdRetaiPricePer, MUpdRetaiPriceAmt, MUpdWholesalePricePer, MUpdWholesalePriceAmt, MUpdMRPPer, MUpdMRPAmt, MSection, MServiceReminder, MServiceRemindDays, MServiceDueDate, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPer, MFreeQty, MFreeAmt, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrderID, MPrint, MUnitCostInclVAT, MTotalCostInclVAT, MUnitSalesinclVAT, MTotalSalesinclVAT, MUnitProfitAsInclVAT, MTotalProfitAsInclVAT, MKOTPass, MStockInHand, MRebatePer, MRebateAmt, MRebateSupplier, MTotalAfterDisc, MLastCost, MLastCostTotal, MAverageCost, MAverageCostTotal, MlandingCost, MlandingCostTotal, MShift, MImageURL, MImage, MUniqueLineIDVoucher, MUniqueLineIDTarget, MImportedQty, MPendingQty, MUniqueLineIDTargetVcType}
            rowTransactionsTBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTransactionsTBLRow)
            Return rowTransactionsTBLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByMID(ByVal MID As Integer) As TransactionsTBLRow
            Return CType(Me.Rows.Find(New Object() {MID}),TransactionsTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TransactionsTBLDataTable = CType(MyBase.Clone,TransactionsTBLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TransactionsTBLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMID = MyBase.Columns("MID")
            Me.columnMVoucherName = MyBase.Columns("MVoucherName")
            Me.columnMVoucherType = MyBase.Columns("MVoucherType")
            Me.columnMInvNo = MyBase.Columns("MInvNo")
            Me.columnMParty = MyBase.Columns("MParty")
            Me.columnMTaxNo = MyBase.Columns("MTaxNo")
            Me.columnMReference = MyBase.Columns("MReference")
            Me.columnMDate = MyBase.Columns("MDate")
            Me.columnMTime = MyBase.Columns("MTime")
            Me.columnMPriceList = MyBase.Columns("MPriceList")
            Me.columnMEmployee = MyBase.Columns("MEmployee")
            Me.columnMMop = MyBase.Columns("MMop")
            Me.columnMUser = MyBase.Columns("MUser")
            Me.columnMBranch = MyBase.Columns("MBranch")
            Me.columnMSlNo = MyBase.Columns("MSlNo")
            Me.columnMItemName = MyBase.Columns("MItemName")
            Me.columnMItemNameOthLang = MyBase.Columns("MItemNameOthLang")
            Me.columnMItemCode = MyBase.Columns("MItemCode")
            Me.columnMBarcode = MyBase.Columns("MBarcode")
            Me.columnMModeOfItem = MyBase.Columns("MModeOfItem")
            Me.columnMUnit = MyBase.Columns("MUnit")
            Me.columnMCategory = MyBase.Columns("MCategory")
            Me.columnMManufacturer = MyBase.Columns("MManufacturer")
            Me.columnMRack = MyBase.Columns("MRack")
            Me.columnMBatchCode = MyBase.Columns("MBatchCode")
            Me.columnMBatchPackingDt = MyBase.Columns("MBatchPackingDt")
            Me.columnMBatchExpiry = MyBase.Columns("MBatchExpiry")
            Me.columnMTaxClass = MyBase.Columns("MTaxClass")
            Me.columnMTaxPer = MyBase.Columns("MTaxPer")
            Me.columnMQty = MyBase.Columns("MQty")
            Me.columnMQtyIN = MyBase.Columns("MQtyIN")
            Me.columnMQtyOUT = MyBase.Columns("MQtyOUT")
            Me.columnMRate = MyBase.Columns("MRate")
            Me.columnMDiscountPercPerItem = MyBase.Columns("MDiscountPercPerItem")
            Me.columnMDiscAmtPerItem = MyBase.Columns("MDiscAmtPerItem")
            Me.columnMTaxableRatePerItem = MyBase.Columns("MTaxableRatePerItem")
            Me.columnMTaxRatePerItem = MyBase.Columns("MTaxRatePerItem")
            Me.columnMTaxableRateWithTax = MyBase.Columns("MTaxableRateWithTax")
            Me.columnMSgstPer = MyBase.Columns("MSgstPer")
            Me.columnMSgstAmtTotal = MyBase.Columns("MSgstAmtTotal")
            Me.columnMCgstPer = MyBase.Columns("MCgstPer")
            Me.columnMCgstAmtTotal = MyBase.Columns("MCgstAmtTotal")
            Me.columnMIGstPer = MyBase.Columns("MIGstPer")
            Me.columnMIgstAmtTotal = MyBase.Columns("MIgstAmtTotal")
            Me.columnMCessPer = MyBase.Columns("MCessPer")
            Me.columnMCessAmtTotal = MyBase.Columns("MCessAmtTotal")
            Me.columnMGrandTotal = MyBase.Columns("MGrandTotal")
            Me.columnMDiscountTotal = MyBase.Columns("MDiscountTotal")
            Me.columnMTaxableTotal = MyBase.Columns("MTaxableTotal")
            Me.columnMTaxTotal = MyBase.Columns("MTaxTotal")
            Me.columnMNetTotal = MyBase.Columns("MNetTotal")
            Me.columnMCostRate = MyBase.Columns("MCostRate")
            Me.columnMSalesRate = MyBase.Columns("MSalesRate")
            Me.columnMWholeSaleRate = MyBase.Columns("MWholeSaleRate")
            Me.columnMMrpRate = MyBase.Columns("MMrpRate")
            Me.columnMProfitPerQty = MyBase.Columns("MProfitPerQty")
            Me.columnMProfitTotal = MyBase.Columns("MProfitTotal")
            Me.columnMLineDescription = MyBase.Columns("MLineDescription")
            Me.columnMProcessingStatus = MyBase.Columns("MProcessingStatus")
            Me.columnMBatchStatus = MyBase.Columns("MBatchStatus")
            Me.columnMUnitConvStatus = MyBase.Columns("MUnitConvStatus")
            Me.columnMQtyCombalance = MyBase.Columns("MQtyCombalance")
            Me.columnMDestinationBranch = MyBase.Columns("MDestinationBranch")
            Me.columnMTransactionBranch = MyBase.Columns("MTransactionBranch")
            Me.columnMProcessStatus = MyBase.Columns("MProcessStatus")
            Me.columnMItemDescription = MyBase.Columns("MItemDescription")
            Me.columnMImportingReference = MyBase.Columns("MImportingReference")
            Me.columnMPartyItemReference = MyBase.Columns("MPartyItemReference")
            Me.columnMWarranty = MyBase.Columns("MWarranty")
            Me.columnMCountryOfOrigin = MyBase.Columns("MCountryOfOrigin")
            Me.columnMCustomize1 = MyBase.Columns("MCustomize1")
            Me.columnMCustomize2 = MyBase.Columns("MCustomize2")
            Me.columnMCustomize3 = MyBase.Columns("MCustomize3")
            Me.columnMImportVoucher = MyBase.Columns("MImportVoucher")
            Me.columnMImportVoucherNo = MyBase.Columns("MImportVoucherNo")
            Me.columnMImportVoucherReference = MyBase.Columns("MImportVoucherReference")
            Me.columnMImportVoucherDate = MyBase.Columns("MImportVoucherDate")
            Me.columnMStkLocation = MyBase.Columns("MStkLocation")
            Me.columnMTransferVerify = MyBase.Columns("MTransferVerify")
            Me.columnMProjectRef = MyBase.Columns("MProjectRef")
            Me.columnMArea = MyBase.Columns("MArea")
            Me.columnMTotalCost = MyBase.Columns("MTotalCost")
            Me.columnMTAXCatShortNo = MyBase.Columns("MTAXCatShortNo")
            Me.columnMRateExtraAddDivided = MyBase.Columns("MRateExtraAddDivided")
            Me.columnMTotalLandingCost = MyBase.Columns("MTotalLandingCost")
            Me.columnMLandingCostPerUnit = MyBase.Columns("MLandingCostPerUnit")
            Me.columnMPartyState = MyBase.Columns("MPartyState")
            Me.columnMPartyStateCode = MyBase.Columns("MPartyStateCode")
            Me.columnMGSTTransactonType = MyBase.Columns("MGSTTransactonType")
            Me.columnMGSTBusinessType = MyBase.Columns("MGSTBusinessType")
            Me.columnMConvCurrencyNM = MyBase.Columns("MConvCurrencyNM")
            Me.columnMConvCurrencyRate = MyBase.Columns("MConvCurrencyRate")
            Me.columnMConvItemRate = MyBase.Columns("MConvItemRate")
            Me.columnMConvPriceTotal = MyBase.Columns("MConvPriceTotal")
            Me.columnMConvDiscTotal = MyBase.Columns("MConvDiscTotal")
            Me.columnMConvNetPrice = MyBase.Columns("MConvNetPrice")
            Me.columnMConvTaxTotal = MyBase.Columns("MConvTaxTotal")
            Me.columnMConvNetTotal = MyBase.Columns("MConvNetTotal")
            Me.columnMUpdRetaiPricePer = MyBase.Columns("MUpdRetaiPricePer")
            Me.columnMUpdRetaiPriceAmt = MyBase.Columns("MUpdRetaiPriceAmt")
            Me.columnMUpdWholesalePricePer = MyBase.Columns("MUpdWholesalePricePer")
            Me.columnMUpdWholesalePriceAmt = MyBase.Columns("MUpdWholesalePriceAmt")
            Me.columnMUpdMRPPer = MyBase.Columns("MUpdMRPPer")
            Me.columnMUpdMRPAmt = MyBase.Columns("MUpdMRPAmt")
            Me.columnMSection = MyBase.Columns("MSection")
            Me.columnMServiceReminder = MyBase.Columns("MServiceReminder")
            Me.columnMServiceRemindDays = MyBase.Columns("MServiceRemindDays")
            Me.columnMServiceDueDate = MyBase.Columns("MServiceDueDate")
            Me.columnMDueTittle = MyBase.Columns("MDueTittle")
            Me.columnMNonTaxableValue = MyBase.Columns("MNonTaxableValue")
            Me.columnMOrderType = MyBase.Columns("MOrderType")
            Me.columnMSOrderRef = MyBase.Columns("MSOrderRef")
            Me.columnMProfitPer = MyBase.Columns("MProfitPer")
            Me.columnMFreeQty = MyBase.Columns("MFreeQty")
            Me.columnMFreeAmt = MyBase.Columns("MFreeAmt")
            Me.columnMFreePandL = MyBase.Columns("MFreePandL")
            Me.columnMCountedQty = MyBase.Columns("MCountedQty")
            Me.columnMNetCosting = MyBase.Columns("MNetCosting")
            Me.columnMCoxtPlusTax = MyBase.Columns("MCoxtPlusTax")
            Me.columnMOrderID = MyBase.Columns("MOrderID")
            Me.columnMPrint = MyBase.Columns("MPrint")
            Me.columnMUnitCostInclVAT = MyBase.Columns("MUnitCostInclVAT")
            Me.columnMTotalCostInclVAT = MyBase.Columns("MTotalCostInclVAT")
            Me.columnMUnitSalesinclVAT = MyBase.Columns("MUnitSalesinclVAT")
            Me.columnMTotalSalesinclVAT = MyBase.Columns("MTotalSalesinclVAT")
            Me.columnMUnitProfitAsInclVAT = MyBase.Columns("MUnitProfitAsInclVAT")
            Me.columnMTotalProfitAsInclVAT = MyBase.Columns("MTotalProfitAsInclVAT")
            Me.columnMKOTPass = MyBase.Columns("MKOTPass")
            Me.columnMStockInHand = MyBase.Columns("MStockInHand")
            Me.columnMRebatePer = MyBase.Columns("MRebatePer")
            Me.columnMRebateAmt = MyBase.Columns("MRebateAmt")
            Me.columnMRebateSupplier = MyBase.Columns("MRebateSupplier")
            Me.columnMTotalAfterDisc = MyBase.Columns("MTotalAfterDisc")
            Me.columnMLastCost = MyBase.Columns("MLastCost")
            Me.columnMLastCostTotal = MyBase.Columns("MLastCostTotal")
            Me.columnMAverageCost = MyBase.Columns("MAverageCost")
            Me.columnMAverageCostTotal = MyBase.Columns("MAverageCostTotal")
            Me.columnMlandingCost = MyBase.Columns("MlandingCost")
            Me.columnMlandingCostTotal = MyBase.Columns("MlandingCostTotal")
            Me.columnMShift = MyBase.Columns("MShift")
            Me.columnMImageURL = MyBase.Columns("MImageURL")
            Me.columnMImage = MyBase.Columns("MImage")
            Me.columnMUniqueLineIDVoucher = MyBase.Columns("MUniqueLineIDVoucher")
            Me.columnMUniqueLineIDTarget = MyBase.Columns("MUniqueLineIDTarget")
            Me.columnMImportedQty = MyBase.Columns("MImportedQty")
            Me.columnMPendingQty = MyBase.Columns("MPendingQty")
            Me.columnMUniqueLineIDTargetVcType = MyBase.Columns("MUniqueLineIDTargetVcType")
        End Sub
        
    End Class
    
End Class
