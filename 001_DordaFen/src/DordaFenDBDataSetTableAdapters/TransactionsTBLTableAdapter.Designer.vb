Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class TransactionsTBLTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(45) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MDate >= @MDate) AND"& _ 
                " (MDate <= @MDate2)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MDate >= @MDate) AND"& _ 
                " (MDate <= @MDate2)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MProcessStatus = @MProcessStatus) AND (M"& _ 
                "SOrderRef = @MSOrderRef)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MProcessStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MProcessStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSOrderRef", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSOrderRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MProcessStatus = @MProcessStatus) AND (M"& _ 
                "SOrderRef = @MSOrderRef) AND (MOrderID = @MOrderID)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MProcessStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MProcessStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSOrderRef", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSOrderRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MOrderID", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MOrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT MArea, MBarcode, MBatchCode, MBatchExpiry, MBatchPackingDt, MBatchStatus, "& _ 
                "MBranch, MCategory, MCessAmtTotal, MCessPer, MCgstAmtTotal, MCgstPer, MCostRate,"& _ 
                " MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MDate, MDestinationBra"& _ 
                "nch, MDiscAmtPerItem, MDiscountPercPerItem, MDiscountTotal, MEmployee, MGrandTot"& _ 
                "al, MID, MIGstPer, MIgstAmtTotal, MImportVoucher, MImportVoucherDate, MImportVou"& _ 
                "cherNo, MImportVoucherReference, MImportingReference, MInvNo, MItemCode, MItemDe"& _ 
                "scription, MItemName, MItemNameOthLang, MLineDescription, MManufacturer, MModeOf"& _ 
                "Item, MMop, MMrpRate, MNetTotal, MParty, MPartyItemReference, MPriceList, MProce"& _ 
                "ssStatus, MProcessingStatus, MProfitPerQty, MProfitTotal, MProjectRef, MQty, MQt"& _ 
                "yCombalance, MQtyIN, MQtyOUT, MRack, MRate, MReference, MSalesRate, MSgstAmtTota"& _ 
                "l, MSgstPer, MSlNo, MStkLocation, MTaxClass, MTaxNo, MTaxPer, MTaxRatePerItem, M"& _ 
                "TaxTotal, MTaxableRatePerItem, MTaxableRateWithTax, MTaxableTotal, MTime, MTotal"& _ 
                "Cost, MTransactionBranch, MTransferVerify, MUnit, MUnitConvStatus, MUser, MVouch"& _ 
                "erName, MVoucherType, MWarranty, MWholeSaleRate, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MBatchCode = @MBatch"& _ 
                "Code)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBatchCode", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBatchCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MBranch = @MBranch) "& _ 
                "AND (MVoucherName = @MVoucherName) AND (MInvNo = @MInvNo)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MInvNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MInvNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT MArea, MBarcode, MBatchCode, MBatchExpiry, MBatchPackingDt, MBatchStatus, "& _ 
                "MBranch, MCategory, MCessAmtTotal, MCessPer, MCgstAmtTotal, MCgstPer, MCostRate,"& _ 
                " MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MDate, MDestinationBra"& _ 
                "nch, MDiscAmtPerItem, MDiscountPercPerItem, MDiscountTotal, MEmployee, MGrandTot"& _ 
                "al, MID, MIGstPer, MIgstAmtTotal, MImportVoucher, MImportVoucherDate, MImportVou"& _ 
                "cherNo, MImportVoucherReference, MImportingReference, MInvNo, MItemCode, MItemDe"& _ 
                "scription, MItemName, MItemNameOthLang, MLineDescription, MManufacturer, MModeOf"& _ 
                "Item, MMop, MMrpRate, MNetTotal, MParty, MPartyItemReference, MPriceList, MProce"& _ 
                "ssStatus, MProcessingStatus, MProfitPerQty, MProfitTotal, MProjectRef, MQty, MQt"& _ 
                "yCombalance, MQtyIN, MQtyOUT, MRack, MRate, MReference, MSalesRate, MSgstAmtTota"& _ 
                "l, MSgstPer, MSlNo, MStkLocation, MTaxClass, MTaxNo, MTaxPer, MTaxRatePerItem, M"& _ 
                "TaxTotal, MTaxableRatePerItem, MTaxableRateWithTax, MTaxableTotal, MTime, MTotal"& _ 
                "Cost, MTransactionBranch, MTransferVerify, MUnit, MUnitConvStatus, MUser, MVouch"& _ 
                "erName, MVoucherType, MWarranty, MWholeSaleRate, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MCategory = @MCatego"& _ 
                "ry)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MCategory", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MCategory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MDate >= @MDate) AND"& _ 
                " (MDate <= @MDate2)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT MArea, MBarcode, MBatchCode, MBatchExpiry, MBatchPackingDt, MBatchStatus, "& _ 
                "MBranch, MCategory, MCessAmtTotal, MCessPer, MCgstAmtTotal, MCgstPer, MCostRate,"& _ 
                " MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MDate, MDestinationBra"& _ 
                "nch, MDiscAmtPerItem, MDiscountPercPerItem, MDiscountTotal, MEmployee, MGrandTot"& _ 
                "al, MID, MIGstPer, MIgstAmtTotal, MImportVoucher, MImportVoucherDate, MImportVou"& _ 
                "cherNo, MImportVoucherReference, MImportingReference, MInvNo, MItemCode, MItemDe"& _ 
                "scription, MItemName, MItemNameOthLang, MLineDescription, MManufacturer, MModeOf"& _ 
                "Item, MMop, MMrpRate, MNetTotal, MParty, MPartyItemReference, MPriceList, MProce"& _ 
                "ssStatus, MProcessingStatus, MProfitPerQty, MProfitTotal, MProjectRef, MQty, MQt"& _ 
                "yCombalance, MQtyIN, MQtyOUT, MRack, MRate, MReference, MSalesRate, MSgstAmtTota"& _ 
                "l, MSgstPer, MSlNo, MStkLocation, MTaxClass, MTaxNo, MTaxPer, MTaxRatePerItem, M"& _ 
                "TaxTotal, MTaxableRatePerItem, MTaxableRateWithTax, MTaxableTotal, MTime, MTotal"& _ 
                "Cost, MTransactionBranch, MTransferVerify, MUnit, MUnitConvStatus, MUser, MVouch"& _ 
                "erName, MVoucherType, MWarranty, MWholeSaleRate, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MInvNo = @MInvNo)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MInvNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MInvNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT MArea, MBarcode, MBatchCode, MBatchExpiry, MBatchPackingDt, MBatchStatus, "& _ 
                "MBranch, MCategory, MCessAmtTotal, MCessPer, MCgstAmtTotal, MCgstPer, MCostRate,"& _ 
                " MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MDate, MDestinationBra"& _ 
                "nch, MDiscAmtPerItem, MDiscountPercPerItem, MDiscountTotal, MEmployee, MGrandTot"& _ 
                "al, MID, MIGstPer, MIgstAmtTotal, MImportVoucher, MImportVoucherDate, MImportVou"& _ 
                "cherNo, MImportVoucherReference, MImportingReference, MInvNo, MItemCode, MItemDe"& _ 
                "scription, MItemName, MItemNameOthLang, MLineDescription, MManufacturer, MModeOf"& _ 
                "Item, MMop, MMrpRate, MNetTotal, MParty, MPartyItemReference, MPriceList, MProce"& _ 
                "ssStatus, MProcessingStatus, MProfitPerQty, MProfitTotal, MProjectRef, MQty, MQt"& _ 
                "yCombalance, MQtyIN, MQtyOUT, MRack, MRate, MReference, MSalesRate, MSgstAmtTota"& _ 
                "l, MSgstPer, MSlNo, MStkLocation, MTaxClass, MTaxNo, MTaxPer, MTaxRatePerItem, M"& _ 
                "TaxTotal, MTaxableRatePerItem, MTaxableRateWithTax, MTaxableTotal, MTime, MTotal"& _ 
                "Cost, MTransactionBranch, MTransferVerify, MUnit, MUnitConvStatus, MUser, MVouch"& _ 
                "erName, MVoucherType, MWarranty, MWholeSaleRate, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MItemCode = @MItemCo"& _ 
                "de)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MItemCode", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "MItemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT MArea, MBarcode, MBatchCode, MBatchExpiry, MBatchPackingDt, MBatchStatus, "& _ 
                "MBranch, MCategory, MCessAmtTotal, MCessPer, MCgstAmtTotal, MCgstPer, MCostRate,"& _ 
                " MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MDate, MDestinationBra"& _ 
                "nch, MDiscAmtPerItem, MDiscountPercPerItem, MDiscountTotal, MEmployee, MGrandTot"& _ 
                "al, MID, MIGstPer, MIgstAmtTotal, MImportVoucher, MImportVoucherDate, MImportVou"& _ 
                "cherNo, MImportVoucherReference, MImportingReference, MInvNo, MItemCode, MItemDe"& _ 
                "scription, MItemName, MItemNameOthLang, MLineDescription, MManufacturer, MModeOf"& _ 
                "Item, MMop, MMrpRate, MNetTotal, MParty, MPartyItemReference, MPriceList, MProce"& _ 
                "ssStatus, MProcessingStatus, MProfitPerQty, MProfitTotal, MProjectRef, MQty, MQt"& _ 
                "yCombalance, MQtyIN, MQtyOUT, MRack, MRate, MReference, MSalesRate, MSgstAmtTota"& _ 
                "l, MSgstPer, MSlNo, MStkLocation, MTaxClass, MTaxNo, MTaxPer, MTaxRatePerItem, M"& _ 
                "TaxTotal, MTaxableRatePerItem, MTaxableRateWithTax, MTaxableTotal, MTime, MTotal"& _ 
                "Cost, MTransactionBranch, MTransferVerify, MUnit, MUnitConvStatus, MUser, MVouch"& _ 
                "erName, MVoucherType, MWarranty, MWholeSaleRate, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MManufacturer = @MMa"& _ 
                "nufacturer)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MManufacturer", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MManufacturer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MProjectRef = @MProje"& _ 
                "ctRef)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MProjectRef", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "MProjectRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MProjectRef = @MProje"& _ 
                "ctRef) AND (MVoucherType = @MVoucherType) AND (MBranch = @MBranch)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MProjectRef", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "MProjectRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT MArea, MBarcode, MBatchCode, MBatchExpiry, MBatchPackingDt, MBatchStatus, "& _ 
                "MBranch, MCategory, MCessAmtTotal, MCessPer, MCgstAmtTotal, MCgstPer, MCostRate,"& _ 
                " MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MDate, MDestinationBra"& _ 
                "nch, MDiscAmtPerItem, MDiscountPercPerItem, MDiscountTotal, MEmployee, MGrandTot"& _ 
                "al, MID, MIGstPer, MIgstAmtTotal, MImportVoucher, MImportVoucherDate, MImportVou"& _ 
                "cherNo, MImportVoucherReference, MImportingReference, MInvNo, MItemCode, MItemDe"& _ 
                "scription, MItemName, MItemNameOthLang, MLineDescription, MManufacturer, MModeOf"& _ 
                "Item, MMop, MMrpRate, MNetTotal, MParty, MPartyItemReference, MPriceList, MProce"& _ 
                "ssStatus, MProcessingStatus, MProfitPerQty, MProfitTotal, MProjectRef, MQty, MQt"& _ 
                "yCombalance, MQtyIN, MQtyOUT, MRack, MRate, MReference, MSalesRate, MSgstAmtTota"& _ 
                "l, MSgstPer, MSlNo, MStkLocation, MTaxClass, MTaxNo, MTaxPer, MTaxRatePerItem, M"& _ 
                "TaxTotal, MTaxableRatePerItem, MTaxableRateWithTax, MTaxableTotal, MTime, MTotal"& _ 
                "Cost, MTransactionBranch, MTransferVerify, MUnit, MUnitConvStatus, MUser, MVouch"& _ 
                "erName, MVoucherType, MWarranty, MWholeSaleRate, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MRack = @MRack)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MRack", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MRack", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT MArea, MBarcode, MBatchCode, MBatchExpiry, MBatchPackingDt, MBatchStatus, "& _ 
                "MBranch, MCategory, MCessAmtTotal, MCessPer, MCgstAmtTotal, MCgstPer, MCostRate,"& _ 
                " MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MDate, MDestinationBra"& _ 
                "nch, MDiscAmtPerItem, MDiscountPercPerItem, MDiscountTotal, MEmployee, MGrandTot"& _ 
                "al, MID, MIGstPer, MIgstAmtTotal, MImportVoucher, MImportVoucherDate, MImportVou"& _ 
                "cherNo, MImportVoucherReference, MImportingReference, MInvNo, MItemCode, MItemDe"& _ 
                "scription, MItemName, MItemNameOthLang, MLineDescription, MManufacturer, MModeOf"& _ 
                "Item, MMop, MMrpRate, MNetTotal, MParty, MPartyItemReference, MPriceList, MProce"& _ 
                "ssStatus, MProcessingStatus, MProfitPerQty, MProfitTotal, MProjectRef, MQty, MQt"& _ 
                "yCombalance, MQtyIN, MQtyOUT, MRack, MRate, MReference, MSalesRate, MSgstAmtTota"& _ 
                "l, MSgstPer, MSlNo, MStkLocation, MTaxClass, MTaxNo, MTaxPer, MTaxRatePerItem, M"& _ 
                "TaxTotal, MTaxableRatePerItem, MTaxableRateWithTax, MTaxableTotal, MTime, MTotal"& _ 
                "Cost, MTransactionBranch, MTransferVerify, MUnit, MUnitConvStatus, MUser, MVouch"& _ 
                "erName, MVoucherType, MWarranty, MWholeSaleRate, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MShift = @MShift)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MShift", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MShift", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT MArea, MBarcode, MBatchCode, MBatchExpiry, MBatchPackingDt, MBatchStatus, "& _ 
                "MBranch, MCategory, MCessAmtTotal, MCessPer, MCgstAmtTotal, MCgstPer, MCostRate,"& _ 
                " MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MDate, MDestinationBra"& _ 
                "nch, MDiscAmtPerItem, MDiscountPercPerItem, MDiscountTotal, MEmployee, MGrandTot"& _ 
                "al, MID, MIGstPer, MIgstAmtTotal, MImportVoucher, MImportVoucherDate, MImportVou"& _ 
                "cherNo, MImportVoucherReference, MImportingReference, MInvNo, MItemCode, MItemDe"& _ 
                "scription, MItemName, MItemNameOthLang, MLineDescription, MManufacturer, MModeOf"& _ 
                "Item, MMop, MMrpRate, MNetTotal, MParty, MPartyItemReference, MPriceList, MProce"& _ 
                "ssStatus, MProcessingStatus, MProfitPerQty, MProfitTotal, MProjectRef, MQty, MQt"& _ 
                "yCombalance, MQtyIN, MQtyOUT, MRack, MRate, MReference, MSalesRate, MSgstAmtTota"& _ 
                "l, MSgstPer, MSlNo, MStkLocation, MTaxClass, MTaxNo, MTaxPer, MTaxRatePerItem, M"& _ 
                "TaxTotal, MTaxableRatePerItem, MTaxableRateWithTax, MTaxableTotal, MTime, MTotal"& _ 
                "Cost, MTransactionBranch, MTransferVerify, MUnit, MUnitConvStatus, MUser, MVouch"& _ 
                "erName, MVoucherType, MWarranty, MWholeSaleRate, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MTaxClass LIKE '%' +"& _ 
                " @MTaxClass + '%')"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MTaxClass", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MTaxClass", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT MArea, MBarcode, MBatchCode, MBatchExpiry, MBatchPackingDt, MBatchStatus, "& _ 
                "MBranch, MCategory, MCessAmtTotal, MCessPer, MCgstAmtTotal, MCgstPer, MCostRate,"& _ 
                " MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MDate, MDestinationBra"& _ 
                "nch, MDiscAmtPerItem, MDiscountPercPerItem, MDiscountTotal, MEmployee, MGrandTot"& _ 
                "al, MID, MIGstPer, MIgstAmtTotal, MImportVoucher, MImportVoucherDate, MImportVou"& _ 
                "cherNo, MImportVoucherReference, MImportingReference, MInvNo, MItemCode, MItemDe"& _ 
                "scription, MItemName, MItemNameOthLang, MLineDescription, MManufacturer, MModeOf"& _ 
                "Item, MMop, MMrpRate, MNetTotal, MParty, MPartyItemReference, MPriceList, MProce"& _ 
                "ssStatus, MProcessingStatus, MProfitPerQty, MProfitTotal, MProjectRef, MQty, MQt"& _ 
                "yCombalance, MQtyIN, MQtyOUT, MRack, MRate, MReference, MSalesRate, MSgstAmtTota"& _ 
                "l, MSgstPer, MSlNo, MStkLocation, MTaxClass, MTaxNo, MTaxPer, MTaxRatePerItem, M"& _ 
                "TaxTotal, MTaxableRatePerItem, MTaxableRateWithTax, MTaxableTotal, MTime, MTotal"& _ 
                "Cost, MTransactionBranch, MTransferVerify, MUnit, MUnitConvStatus, MUser, MVouch"& _ 
                "erName, MVoucherType, MWarranty, MWholeSaleRate, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MUnit = @MUnit)"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MUnit", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MDate >= @MDate) AND (MDate <= @MDate2)"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MDate >= @MDate) AND (MDate <= @MDate2)"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MCategory = @MCategory) AND (MDate >= @M"& _ 
                "Date) AND (MDate <= @MDate2)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MCategory", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MCategory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MEmployee = @MEmployee) AND (MDate >= @M"& _ 
                "Date) AND (MDate <= @MDate2)"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MEmployee", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MEmployee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MItemCode = @MItemCode) AND (MDate >= @M"& _ 
                "Date) AND (MDate <= @MDate2)"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MItemCode", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "MItemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MModeOfItem = @MModeOfItem) AND (MDate >"& _ 
                "= @MDate) AND (MDate <= @MDate2)"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MModeOfItem", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MModeOfItem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MMop = @MMop) AND (MDate >= @MDate) AND "& _ 
                "(MDate <= @MDate2)"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MMop", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MMop", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MParty = @MParty) AND (MDate >= @MDate) "& _ 
                "AND (MDate <= @MDate2)"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MParty", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MParty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MProcessStatus = @MProcessStatus) AND (M"& _ 
                "Date >= @MDate) AND (MDate <= @MDate2)"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MProcessStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MProcessStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MTaxClass = @MTaxClass) AND (MDate >= @M"& _ 
                "Date) AND (MDate <= @MDate2)"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MTaxClass", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MTaxClass", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MUser = @MUser) AND (MDate >= @MDate) AN"& _ 
                "D (MDate <= @MDate2)"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MUser", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(29).Connection = Me.Connection
            Me._commandCollection(29).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MInvNo = @MInvNo) AND (MBranch = @MBranch)"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MInvNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MInvNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(30).Connection = Me.Connection
            Me._commandCollection(30).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MManufacturer = @MManufacturer) AND (MBranch = @MBranch) AND (MDa"& _ 
                "te >= @MDate) AND (MDate <= @MDate2)"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MManufacturer", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MManufacturer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "MDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(31).Connection = Me.Connection
            Me._commandCollection(31).CommandText = "SELECT MArea, MBarcode, MBatchCode, MBatchExpiry, MBatchPackingDt, MBatchStatus, "& _ 
                "MBranch, MCategory, MCessAmtTotal, MCessPer, MCgstAmtTotal, MCgstPer, MCostRate,"& _ 
                " MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MDate, MDestinationBra"& _ 
                "nch, MDiscAmtPerItem, MDiscountPercPerItem, MDiscountTotal, MEmployee, MGrandTot"& _ 
                "al, MID, MIGstPer, MIgstAmtTotal, MImportVoucher, MImportVoucherDate, MImportVou"& _ 
                "cherNo, MImportVoucherReference, MImportingReference, MInvNo, MItemCode, MItemDe"& _ 
                "scription, MItemName, MItemNameOthLang, MLineDescription, MManufacturer, MModeOf"& _ 
                "Item, MMop, MMrpRate, MNetTotal, MParty, MPartyItemReference, MPriceList, MProce"& _ 
                "ssStatus, MProcessingStatus, MProfitPerQty, MProfitTotal, MProjectRef, MQty, MQt"& _ 
                "yCombalance, MQtyIN, MQtyOUT, MRack, MRate, MReference, MSalesRate, MSgstAmtTota"& _ 
                "l, MSgstPer, MSlNo, MStkLocation, MTaxClass, MTaxNo, MTaxPer, MTaxRatePerItem, M"& _ 
                "TaxTotal, MTaxableRatePerItem, MTaxableRateWithTax, MTaxableTotal, MTime, MTotal"& _ 
                "Cost, MTransactionBranch, MTransferVerify, MUnit, MUnitConvStatus, MUser, MVouch"& _ 
                "erName, MVoucherType, MWarranty, MWholeSaleRate, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MParty = @MParty) AND (MBranch = @MBranch)"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MParty", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MParty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(32).Connection = Me.Connection
            Me._commandCollection(32).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MParty = @MParty) AND (MInvNo = @MInvNo) AND (MBranch = @MBranch)"
            Me._commandCollection(32).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MParty", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MParty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MInvNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MInvNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(33).Connection = Me.Connection
            Me._commandCollection(33).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherType = @MVou"& _ 
                "cherType) AND (MBranch = @MBranch)"
            Me._commandCollection(33).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(34).Connection = Me.Connection
            Me._commandCollection(34).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherType = @MVou"& _ 
                "cherType) AND (MBranch = @MBranch) AND (MProcessStatus = @MProcessStatus)"
            Me._commandCollection(34).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MProcessStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MProcessStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(35) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(35).Connection = Me.Connection
            Me._commandCollection(35).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherType = @MVou"& _ 
                "cherType) AND (MDestinationBranch = @MDestinationBranch)"
            Me._commandCollection(35).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(35).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(35).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MDestinationBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MDestinationBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(36) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(36).Connection = Me.Connection
            Me._commandCollection(36).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherType = @MVou"& _ 
                "cherType) AND (MTransactionBranch = @MTransactionBranch)"
            Me._commandCollection(36).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(36).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(36).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MTransactionBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MTransactionBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(37) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(37).Connection = Me.Connection
            Me._commandCollection(37).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MProjectRef = @MProje"& _ 
                "ctRef) AND (MBranch = @MBranch)"
            Me._commandCollection(37).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(37).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MProjectRef", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "MProjectRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(37).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(38) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(38).Connection = Me.Connection
            Me._commandCollection(38).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MProjectRef = @MProje"& _ 
                "ctRef) AND (MVoucherType = @MVoucherType) AND (MBranch = @MBranch)"
            Me._commandCollection(38).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MProjectRef", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "MProjectRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(39) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(39).Connection = Me.Connection
            Me._commandCollection(39).CommandText = "SELECT MArea, MBarcode, MBatchCode, MBatchExpiry, MBatchPackingDt, MBatchStatus, "& _ 
                "MBranch, MCategory, MCessAmtTotal, MCessPer, MCgstAmtTotal, MCgstPer, MCostRate,"& _ 
                " MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MDate, MDestinationBra"& _ 
                "nch, MDiscAmtPerItem, MDiscountPercPerItem, MDiscountTotal, MEmployee, MGrandTot"& _ 
                "al, MID, MIGstPer, MIgstAmtTotal, MImportVoucher, MImportVoucherDate, MImportVou"& _ 
                "cherNo, MImportVoucherReference, MImportingReference, MInvNo, MItemCode, MItemDe"& _ 
                "scription, MItemName, MItemNameOthLang, MLineDescription, MManufacturer, MModeOf"& _ 
                "Item, MMop, MMrpRate, MNetTotal, MParty, MPartyItemReference, MPriceList, MProce"& _ 
                "ssStatus, MProcessingStatus, MProfitPerQty, MProfitTotal, MProjectRef, MQty, MQt"& _ 
                "yCombalance, MQtyIN, MQtyOUT, MRack, MRate, MReference, MSalesRate, MSgstAmtTota"& _ 
                "l, MSgstPer, MSlNo, MStkLocation, MTaxClass, MTaxNo, MTaxPer, MTaxRatePerItem, M"& _ 
                "TaxTotal, MTaxableRatePerItem, MTaxableRateWithTax, MTaxableTotal, MTime, MTotal"& _ 
                "Cost, MTransactionBranch, MTransferVerify, MUnit, MUnitConvStatus, MUser, MVouch"& _ 
                "erName, MVoucherType, MWarranty, MWholeSaleRate, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MBarcode LIKE '%' + @"& _ 
                "MBarcode + '%')"
            Me._commandCollection(39).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBarcode", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "MBarcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(40) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(40).Connection = Me.Connection
            Me._commandCollection(40).CommandText = "SELECT MArea, MBarcode, MBatchCode, MBatchExpiry, MBatchPackingDt, MBatchStatus, "& _ 
                "MBranch, MCategory, MCessAmtTotal, MCessPer, MCgstAmtTotal, MCgstPer, MCostRate,"& _ 
                " MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MDate, MDestinationBra"& _ 
                "nch, MDiscAmtPerItem, MDiscountPercPerItem, MDiscountTotal, MEmployee, MGrandTot"& _ 
                "al, MID, MIGstPer, MIgstAmtTotal, MImportVoucher, MImportVoucherDate, MImportVou"& _ 
                "cherNo, MImportVoucherReference, MImportingReference, MInvNo, MItemCode, MItemDe"& _ 
                "scription, MItemName, MItemNameOthLang, MLineDescription, MManufacturer, MModeOf"& _ 
                "Item, MMop, MMrpRate, MNetTotal, MParty, MPartyItemReference, MPriceList, MProce"& _ 
                "ssStatus, MProcessingStatus, MProfitPerQty, MProfitTotal, MProjectRef, MQty, MQt"& _ 
                "yCombalance, MQtyIN, MQtyOUT, MRack, MRate, MReference, MSalesRate, MSgstAmtTota"& _ 
                "l, MSgstPer, MSlNo, MStkLocation, MTaxClass, MTaxNo, MTaxPer, MTaxRatePerItem, M"& _ 
                "TaxTotal, MTaxableRatePerItem, MTaxableRateWithTax, MTaxableTotal, MTime, MTotal"& _ 
                "Cost, MTransactionBranch, MTransferVerify, MUnit, MUnitConvStatus, MUser, MVouch"& _ 
                "erName, MVoucherType, MWarranty, MWholeSaleRate, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MItemCode LIKE '%' +"& _ 
                " @MItemCode + '%')"
            Me._commandCollection(40).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(40).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MItemCode", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "MItemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(41) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(41).Connection = Me.Connection
            Me._commandCollection(41).CommandText = "SELECT MArea, MBarcode, MBatchCode, MBatchExpiry, MBatchPackingDt, MBatchStatus, "& _ 
                "MBranch, MCategory, MCessAmtTotal, MCessPer, MCgstAmtTotal, MCgstPer, MCostRate,"& _ 
                " MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MDate, MDestinationBra"& _ 
                "nch, MDiscAmtPerItem, MDiscountPercPerItem, MDiscountTotal, MEmployee, MGrandTot"& _ 
                "al, MID, MIGstPer, MIgstAmtTotal, MImportVoucher, MImportVoucherDate, MImportVou"& _ 
                "cherNo, MImportVoucherReference, MImportingReference, MInvNo, MItemCode, MItemDe"& _ 
                "scription, MItemName, MItemNameOthLang, MLineDescription, MManufacturer, MModeOf"& _ 
                "Item, MMop, MMrpRate, MNetTotal, MParty, MPartyItemReference, MPriceList, MProce"& _ 
                "ssStatus, MProcessingStatus, MProfitPerQty, MProfitTotal, MProjectRef, MQty, MQt"& _ 
                "yCombalance, MQtyIN, MQtyOUT, MRack, MRate, MReference, MSalesRate, MSgstAmtTota"& _ 
                "l, MSgstPer, MSlNo, MStkLocation, MTaxClass, MTaxNo, MTaxPer, MTaxRatePerItem, M"& _ 
                "TaxTotal, MTaxableRatePerItem, MTaxableRateWithTax, MTaxableTotal, MTime, MTotal"& _ 
                "Cost, MTransactionBranch, MTransferVerify, MUnit, MUnitConvStatus, MUser, MVouch"& _ 
                "erName, MVoucherType, MWarranty, MWholeSaleRate, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MItemName LIKE '%' +"& _ 
                " @MItemName + '%')"
            Me._commandCollection(41).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(41).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MItemName", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "MItemName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(42) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(42).Connection = Me.Connection
            Me._commandCollection(42).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MMop = @MMMop) AND (MSOrderRef = @MSOrde"& _ 
                "rRef)"
            Me._commandCollection(42).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(42).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(42).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(42).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MMMop", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MMop", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(42).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSOrderRef", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSOrderRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(43) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(43).Connection = Me.Connection
            Me._commandCollection(43).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MMop = @MMMop) AND (MSOrderRef = @MSOrde"& _ 
                "rRef) AND (MOrderID = @MOrderID)"
            Me._commandCollection(43).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(43).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(43).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(43).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MMMop", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MMop", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(43).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSOrderRef", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "MSOrderRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(43).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MOrderID", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MOrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(44) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(44).Connection = Me.Connection
            Me._commandCollection(44).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MInvNo = @MInvNo)"
            Me._commandCollection(44).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(44).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(44).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(44).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MInvNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MInvNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(45) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(45).Connection = Me.Connection
            Me._commandCollection(45).CommandText = "SELECT MID, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate"& _ 
                ", MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNam"& _ 
                "eOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRa"& _ 
                "ck, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN,"& _ 
                " MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTa"& _ 
                "xRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTo"& _ 
                "tal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTot"& _ 
                "al, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, "& _ 
                "MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBat"& _ 
                "chStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranc"& _ 
                "h, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, M"& _ 
                "Warranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVouche"& _ 
                "r, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, "& _ 
                "MTransferVerify, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MLandingCostPer"& _ 
                "Unit, MRateExtraAddDivided, MTotalLandingCost, MGSTTransactonType, MPartyState, "& _ 
                "MPartyStateCode, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvDisc"& _ 
                "Total, MConvItemRate, MConvNetPrice, MConvNetTotal, MConvPriceTotal, MConvTaxTot"& _ 
                "al, MUpdMRPAmt, MUpdMRPPer, MUpdRetaiPriceAmt, MUpdRetaiPricePer, MUpdWholesaleP"& _ 
                "riceAmt, MUpdWholesalePricePer, MSection, MServiceDueDate, MServiceRemindDays, M"& _ 
                "ServiceReminder, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPe"& _ 
                "r, MFreeAmt, MFreeQty, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrde"& _ 
                "rID, MPrint, MTotalCostInclVAT, MTotalProfitAsInclVAT, MTotalSalesinclVAT, MUnit"& _ 
                "CostInclVAT, MUnitProfitAsInclVAT, MUnitSalesinclVAT, MKOTPass, MStockInHand, MR"& _ 
                "ebateAmt, MRebatePer, MRebateSupplier, MTotalAfterDisc, MAverageCost, MAverageCo"& _ 
                "stTotal, MLastCost, MLastCostTotal, MlandingCost, MlandingCostTotal, MShift, MIm"& _ 
                "age, MImageURL, MImportedQty, MPendingQty, MUniqueLineIDTarget, MUniqueLineIDVou"& _ 
                "cher, MUniqueLineIDTargetVcType FROM TransactionsTBL WHERE (MVoucherName = @MVou"& _ 
                "cherName) AND (MBranch = @MBranch) AND (MInvNo = @MInvNo) AND (MSection = @MSect"& _ 
                "ion)"
            Me._commandCollection(45).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(45).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(45).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(45).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MInvNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MInvNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(45).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSection", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MSection", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
