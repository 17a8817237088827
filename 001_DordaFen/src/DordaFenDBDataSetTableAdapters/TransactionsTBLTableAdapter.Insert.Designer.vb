Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class TransactionsTBLTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal MVoucherName As String, ByVal MVoucherType As String, ByVal MInvNo As Global.System.Nullable(Of Integer), ByVal MParty As String, ByVal MTaxNo As String, ByVal MReference As String, ByVal MDate As Global.System.Nullable(Of Date), ByVal MTime As Global.System.Nullable(Of Global.System.TimeSpan), ByVal MPriceList As String, ByVal MEmployee As String, ByVal MMop As String, ByVal MUser As String, ByVal MBranch As String, ByVal MSlNo As Global.System.Nullable(Of Integer), ByVal MItemName As String, ByVal MItemNameOthLang As String, ByVal MItemCode As String, ByVal MBarcode As String, ByVal MModeOfItem As String, ByVal MUnit As String, ByVal MCategory As String, ByVal MManufacturer As String, ByVal MRack As String, ByVal MBatchCode As String, ByVal MBatchPackingDt As Global.System.Nullable(Of Date), ByVal MBatchExpiry As Global.System.Nullable(Of Date), ByVal MTaxClass As String, ByVal MTaxPer As Global.System.Nullable(Of Decimal), ByVal MQty As Global.System.Nullable(Of Decimal), ByVal MQtyIN As Global.System.Nullable(Of Decimal), ByVal MQtyOUT As Global.System.Nullable(Of Decimal), ByVal MRate As Global.System.Nullable(Of Decimal), ByVal MDiscountPercPerItem As Global.System.Nullable(Of Decimal), ByVal MDiscAmtPerItem As Global.System.Nullable(Of Decimal), ByVal MTaxableRatePerItem As Global.System.Nullable(Of Decimal), ByVal MTaxRatePerItem As Global.System.Nullable(Of Decimal), ByVal MTaxableRateWithTax As Global.System.Nullable(Of Decimal), ByVal MSgstPer As Global.System.Nullable(Of Decimal), ByVal MSgstAmtTotal As Global.System.Nullable(Of Decimal), ByVal MCgstPer As Global.System.Nullable(Of Decimal), ByVal MCgstAmtTotal As Global.System.Nullable(Of Decimal), ByVal MIGstPer As Global.System.Nullable(Of Decimal), ByVal MIgstAmtTotal As Global.System.Nullable(Of Decimal), ByVal MCessPer As Global.System.Nullable(Of Decimal), ByVal MCessAmtTotal As Global.System.Nullable(Of Decimal), ByVal MGrandTotal As Global.System.Nullable(Of Decimal), ByVal MDiscountTotal As Global.System.Nullable(Of Decimal), ByVal MTaxableTotal As Global.System.Nullable(Of Decimal), ByVal MTaxTotal As Global.System.Nullable(Of Decimal), ByVal MNetTotal As Global.System.Nullable(Of Decimal), ByVal MCostRate As Global.System.Nullable(Of Decimal), ByVal MSalesRate As Global.System.Nullable(Of Decimal), ByVal MWholeSaleRate As Global.System.Nullable(Of Decimal), ByVal MMrpRate As Global.System.Nullable(Of Decimal), ByVal MProfitPerQty As Global.System.Nullable(Of Decimal), ByVal MProfitTotal As Global.System.Nullable(Of Decimal), ByVal MLineDescription As String, ByVal MProcessingStatus As String, ByVal MBatchStatus As String, ByVal MUnitConvStatus As String, ByVal MQtyCombalance As Global.System.Nullable(Of Decimal), ByVal MDestinationBranch As String, ByVal MTransactionBranch As String, ByVal MProcessStatus As String, ByVal MItemDescription As String, ByVal MImportingReference As String, ByVal MPartyItemReference As String, ByVal MWarranty As String, ByVal MCountryOfOrigin As String, ByVal MCustomize1 As String, ByVal MCustomize2 As String, ByVal MCustomize3 As String, ByVal MImportVoucher As String, ByVal MImportVoucherNo As String, ByVal MImportVoucherReference As String, ByVal MImportVoucherDate As Global.System.Nullable(Of Date), ByVal MStkLocation As String, ByVal MTransferVerify As String, ByVal MProjectRef As String, ByVal MArea As String, ByVal MTotalCost As Global.System.Nullable(Of Decimal), ByVal MTAXCatShortNo As String, ByVal MLandingCostPerUnit As Global.System.Nullable(Of Decimal), ByVal MRateExtraAddDivided As Global.System.Nullable(Of Decimal), ByVal MTotalLandingCost As Global.System.Nullable(Of Decimal), ByVal MGSTTransactonType As String, ByVal MPartyState As String, ByVal MPartyStateCode As String, ByVal MGSTBusinessType As String, ByVal MConvCurrencyNM As String, ByVal MConvCurrencyRate As Global.System.Nullable(Of Decimal), ByVal MConvDiscTotal As Global.System.Nullable(Of Decimal), ByVal MConvItemRate As Global.System.Nullable(Of Decimal), ByVal MConvNetPrice As Global.System.Nullable(Of Decimal), ByVal MConvNetTotal As Global.System.Nullable(Of Decimal), ByVal MConvPriceTotal As Global.System.Nullable(Of Decimal), ByVal MConvTaxTotal As Global.System.Nullable(Of Decimal), ByVal MUpdMRPAmt As Global.System.Nullable(Of Decimal), ByVal MUpdMRPPer As Global.System.Nullable(Of Decimal), ByVal MUpdRetaiPriceAmt As Global.System.Nullable(Of Decimal), ByVal MUpdRetaiPricePer As Global.System.Nullable(Of Decimal), ByVal MUpdWholesalePriceAmt As Global.System.Nullable(Of Decimal), ByVal MUpdWholesalePricePer As Global.System.Nullable(Of Decimal), ByVal MSection As String, ByVal MServiceDueDate As Global.System.Nullable(Of Date), ByVal MServiceRemindDays As String, ByVal MServiceReminder As String, ByVal MDueTittle As String, ByVal MNonTaxableValue As Global.System.Nullable(Of Decimal), ByVal MOrderType As String, ByVal MSOrderRef As String, ByVal MProfitPer As Global.System.Nullable(Of Decimal), ByVal MFreeAmt As Global.System.Nullable(Of Decimal), ByVal MFreeQty As Global.System.Nullable(Of Decimal), ByVal MFreePandL As Global.System.Nullable(Of Decimal), ByVal MCountedQty As Global.System.Nullable(Of Decimal), ByVal MNetCosting As Global.System.Nullable(Of Decimal), ByVal MCoxtPlusTax As Global.System.Nullable(Of Decimal), ByVal MOrderID As String, ByVal MPrint As String, ByVal MTotalCostInclVAT As Global.System.Nullable(Of Decimal), ByVal MTotalProfitAsInclVAT As Global.System.Nullable(Of Decimal), ByVal MTotalSalesinclVAT As Global.System.Nullable(Of Decimal), ByVal MUnitCostInclVAT As Global.System.Nullable(Of Decimal), ByVal MUnitProfitAsInclVAT As Global.System.Nullable(Of Decimal), ByVal MUnitSalesinclVAT As Global.System.Nullable(Of Decimal), ByVal MKOTPass As String, ByVal MStockInHand As Global.System.Nullable(Of Decimal), ByVal MRebateAmt As Global.System.Nullable(Of Decimal), ByVal MRebatePer As Global.System.Nullable(Of Decimal), ByVal MRebateSupplier As String, ByVal MTotalAfterDisc As Global.System.Nullable(Of Decimal), ByVal MAverageCost As Global.System.Nullable(Of Decimal), ByVal MAverageCostTotal As Global.System.Nullable(Of Decimal), ByVal MLastCost As Global.System.Nullable(Of Decimal), ByVal MLastCostTotal As Global.System.Nullable(Of Decimal), ByVal MlandingCost As Global.System.Nullable(Of Decimal), ByVal MlandingCostTotal As Global.System.Nullable(Of Decimal), ByVal MShift As String, ByVal MImage() As Byte, ByVal MImageURL As String, ByVal MImportedQty As Global.System.Nullable(Of Decimal), ByVal MPendingQty As Global.System.Nullable(Of Decimal), ByVal MUniqueLineIDTarget As String, ByVal MUniqueLineIDVoucher As String, ByVal MUniqueLineIDTargetVcType As String) As Integer
            If (MVoucherName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(MVoucherName,String)
            End If
            If (MVoucherType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(MVoucherType,String)
            End If
            If (MInvNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(MInvNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (MParty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MParty,String)
            End If
            If (MTaxNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MTaxNo,String)
            End If
            If (MReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(MReference,String)
            End If
            If (MDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MTime.Value,Global.System.TimeSpan)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MPriceList Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MPriceList,String)
            End If
            If (MEmployee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MEmployee,String)
            End If
            If (MMop Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MMop,String)
            End If
            If (MUser Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MUser,String)
            End If
            If (MBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MBranch,String)
            End If
            If (MSlNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MSlNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MItemName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(MItemName,String)
            End If
            If (MItemNameOthLang Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(MItemNameOthLang,String)
            End If
            If (MItemCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MItemCode,String)
            End If
            If (MBarcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(MBarcode,String)
            End If
            If (MModeOfItem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MModeOfItem,String)
            End If
            If (MUnit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(MUnit,String)
            End If
            If (MCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(MCategory,String)
            End If
            If (MManufacturer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(MManufacturer,String)
            End If
            If (MRack Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(MRack,String)
            End If
            If (MBatchCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(MBatchCode,String)
            End If
            If (MBatchPackingDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(MBatchPackingDt.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (MBatchExpiry.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(MBatchExpiry.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (MTaxClass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(MTaxClass,String)
            End If
            If (MTaxPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(MTaxPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (MQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(MQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (MQtyIN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(MQtyIN.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (MQtyOUT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(MQtyOUT.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (MRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(MRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (MDiscountPercPerItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(MDiscountPercPerItem.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (MDiscAmtPerItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(MDiscAmtPerItem.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (MTaxableRatePerItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(MTaxableRatePerItem.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (MTaxRatePerItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(MTaxRatePerItem.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (MTaxableRateWithTax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(MTaxableRateWithTax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (MSgstPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(MSgstPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (MSgstAmtTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(MSgstAmtTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (MCgstPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(MCgstPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (MCgstAmtTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(MCgstAmtTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (MIGstPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(MIGstPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (MIgstAmtTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(MIgstAmtTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (MCessPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(MCessPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (MCessAmtTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(MCessAmtTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (MGrandTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(MGrandTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (MDiscountTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(MDiscountTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (MTaxableTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(MTaxableTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (MTaxTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(MTaxTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (MNetTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(MNetTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (MCostRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(MCostRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (MSalesRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(MSalesRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (MWholeSaleRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(MWholeSaleRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (MMrpRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(MMrpRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (MProfitPerQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(MProfitPerQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (MProfitTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(MProfitTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (MLineDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(MLineDescription,String)
            End If
            If (MProcessingStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(MProcessingStatus,String)
            End If
            If (MBatchStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(MBatchStatus,String)
            End If
            If (MUnitConvStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(MUnitConvStatus,String)
            End If
            If (MQtyCombalance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(MQtyCombalance.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (MDestinationBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(MDestinationBranch,String)
            End If
            If (MTransactionBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(MTransactionBranch,String)
            End If
            If (MProcessStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(MProcessStatus,String)
            End If
            If (MItemDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(MItemDescription,String)
            End If
            If (MImportingReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(MImportingReference,String)
            End If
            If (MPartyItemReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(MPartyItemReference,String)
            End If
            If (MWarranty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(MWarranty,String)
            End If
            If (MCountryOfOrigin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(MCountryOfOrigin,String)
            End If
            If (MCustomize1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(MCustomize1,String)
            End If
            If (MCustomize2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(MCustomize2,String)
            End If
            If (MCustomize3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(MCustomize3,String)
            End If
            If (MImportVoucher Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(MImportVoucher,String)
            End If
            If (MImportVoucherNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(MImportVoucherNo,String)
            End If
            If (MImportVoucherReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(MImportVoucherReference,String)
            End If
            If (MImportVoucherDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(MImportVoucherDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (MStkLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(MStkLocation,String)
            End If
            If (MTransferVerify Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(MTransferVerify,String)
            End If
            If (MProjectRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(MProjectRef,String)
            End If
            If (MArea Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(MArea,String)
            End If
            If (MTotalCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(MTotalCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (MTAXCatShortNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(MTAXCatShortNo,String)
            End If
            If (MLandingCostPerUnit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(MLandingCostPerUnit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (MRateExtraAddDivided.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(MRateExtraAddDivided.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (MTotalLandingCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(MTotalLandingCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (MGSTTransactonType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(MGSTTransactonType,String)
            End If
            If (MPartyState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(MPartyState,String)
            End If
            If (MPartyStateCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(MPartyStateCode,String)
            End If
            If (MGSTBusinessType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(MGSTBusinessType,String)
            End If
            If (MConvCurrencyNM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(MConvCurrencyNM,String)
            End If
            If (MConvCurrencyRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(MConvCurrencyRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (MConvDiscTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(MConvDiscTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (MConvItemRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(MConvItemRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (MConvNetPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(MConvNetPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (MConvNetTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(MConvNetTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (MConvPriceTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(MConvPriceTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (MConvTaxTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(MConvTaxTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (MUpdMRPAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(MUpdMRPAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (MUpdMRPPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(MUpdMRPPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (MUpdRetaiPriceAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(MUpdRetaiPriceAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (MUpdRetaiPricePer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(MUpdRetaiPricePer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (MUpdWholesalePriceAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(MUpdWholesalePriceAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (MUpdWholesalePricePer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(MUpdWholesalePricePer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (MSection Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(MSection,String)
            End If
            If (MServiceDueDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(MServiceDueDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (MServiceRemindDays Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(MServiceRemindDays,String)
            End If
            If (MServiceReminder Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(MServiceReminder,String)
            End If
            If (MDueTittle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(MDueTittle,String)
            End If
            If (MNonTaxableValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(MNonTaxableValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (MOrderType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(MOrderType,String)
            End If
            If (MSOrderRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(MSOrderRef,String)
            End If
            If (MProfitPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(MProfitPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (MFreeAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(MFreeAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (MFreeQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(MFreeQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (MFreePandL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(MFreePandL.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (MCountedQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(MCountedQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (MNetCosting.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(MNetCosting.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (MCoxtPlusTax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(MCoxtPlusTax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (MOrderID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(MOrderID,String)
            End If
            If (MPrint Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(MPrint,String)
            End If
            If (MTotalCostInclVAT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(MTotalCostInclVAT.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (MTotalProfitAsInclVAT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(MTotalProfitAsInclVAT.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (MTotalSalesinclVAT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(MTotalSalesinclVAT.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (MUnitCostInclVAT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(MUnitCostInclVAT.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (MUnitProfitAsInclVAT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(MUnitProfitAsInclVAT.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (MUnitSalesinclVAT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(MUnitSalesinclVAT.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (MKOTPass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(MKOTPass,String)
            End If
            If (MStockInHand.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(MStockInHand.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (MRebateAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(MRebateAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (MRebatePer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(MRebatePer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (MRebateSupplier Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(MRebateSupplier,String)
            End If
            If (MTotalAfterDisc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(MTotalAfterDisc.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (MAverageCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(MAverageCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (MAverageCostTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(MAverageCostTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (MLastCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(MLastCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (MLastCostTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(MLastCostTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (MlandingCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(MlandingCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (MlandingCostTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(MlandingCostTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (MShift Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(MShift,String)
            End If
            If (MImage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(139).Value = CType(MImage,Byte())
            End If
            If (MImageURL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(140).Value = CType(MImageURL,String)
            End If
            If (MImportedQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(141).Value = CType(MImportedQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (MPendingQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(142).Value = CType(MPendingQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (MUniqueLineIDTarget Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(143).Value = CType(MUniqueLineIDTarget,String)
            End If
            If (MUniqueLineIDVoucher Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(144).Value = CType(MUniqueLineIDVoucher,String)
            End If
            If (MUniqueLineIDTargetVcType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(145).Value = CType(MUniqueLineIDTargetVcType,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
