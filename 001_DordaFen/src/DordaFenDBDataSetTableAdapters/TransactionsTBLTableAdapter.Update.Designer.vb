Option Strict Off
Option Explicit On

Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class TransactionsTBLTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal MVoucherName As String,  _
                    ByVal MVoucherType As String,  _
                    ByVal MInvNo As Global.System.Nullable(Of Integer),  _
                    ByVal MParty As String,  _
                    ByVal MTaxNo As String,  _
                    ByVal MReference As String,  _
                    ByVal MDate As Global.System.Nullable(Of Date),  _
                    ByVal MTime As Global.System.Nullable(Of Global.System.TimeSpan),  _
                    ByVal MPriceList As String,  _
                    ByVal MEmployee As String,  _
                    ByVal MMop As String,  _
                    ByVal MUser As String,  _
                    ByVal MBranch As String,  _
                    ByVal MSlNo As Global.System.Nullable(Of Integer),  _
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
                    ByVal MBatchPackingDt As Global.System.Nullable(Of Date),  _
                    ByVal MBatchExpiry As Global.System.Nullable(Of Date),  _
                    ByVal MTaxClass As String,  _
                    ByVal MTaxPer As Global.System.Nullable(Of Decimal),  _
                    ByVal MQty As Global.System.Nullable(Of Decimal),  _
                    ByVal MQtyIN As Global.System.Nullable(Of Decimal),  _
                    ByVal MQtyOUT As Global.System.Nullable(Of Decimal),  _
                    ByVal MRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MDiscountPercPerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal MDiscAmtPerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal MTaxableRatePerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal MTaxRatePerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal MTaxableRateWithTax As Global.System.Nullable(Of Decimal),  _
                    ByVal MSgstPer As Global.System.Nullable(Of Decimal),  _
                    ByVal MSgstAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MCgstPer As Global.System.Nullable(Of Decimal),  _
                    ByVal MCgstAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MIGstPer As Global.System.Nullable(Of Decimal),  _
                    ByVal MIgstAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MCessPer As Global.System.Nullable(Of Decimal),  _
                    ByVal MCessAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MGrandTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MDiscountTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MTaxableTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MTaxTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MNetTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MCostRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MSalesRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MWholeSaleRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MMrpRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MProfitPerQty As Global.System.Nullable(Of Decimal),  _
                    ByVal MProfitTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MLineDescription As String,  _
                    ByVal MProcessingStatus As String,  _
                    ByVal MBatchStatus As String,  _
                    ByVal MUnitConvStatus As String,  _
                    ByVal MQtyCombalance As Global.System.Nullable(Of Decimal),  _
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
                    ByVal MImportVoucherDate As Global.System.Nullable(Of Date),  _
                    ByVal MStkLocation As String,  _
                    ByVal MTransferVerify As String,  _
                    ByVal MProjectRef As String,  _
                    ByVal MArea As String,  _
                    ByVal MTotalCost As Global.System.Nullable(Of Decimal),  _
                    ByVal MTAXCatShortNo As String,  _
                    ByVal MLandingCostPerUnit As Global.System.Nullable(Of Decimal),  _
                    ByVal MRateExtraAddDivided As Global.System.Nullable(Of Decimal),  _
                    ByVal MTotalLandingCost As Global.System.Nullable(Of Decimal),  _
                    ByVal MGSTTransactonType As String,  _
                    ByVal MPartyState As String,  _
                    ByVal MPartyStateCode As String,  _
                    ByVal MGSTBusinessType As String,  _
                    ByVal MConvCurrencyNM As String,  _
                    ByVal MConvCurrencyRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MConvDiscTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MConvItemRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MConvNetPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal MConvNetTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MConvPriceTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MConvTaxTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MUpdMRPAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MUpdMRPPer As Global.System.Nullable(Of Decimal),  _
                    ByVal MUpdRetaiPriceAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MUpdRetaiPricePer As Global.System.Nullable(Of Decimal),  _
                    ByVal MUpdWholesalePriceAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MUpdWholesalePricePer As Global.System.Nullable(Of Decimal),  _
                    ByVal MSection As String,  _
                    ByVal MServiceDueDate As Global.System.Nullable(Of Date),  _
                    ByVal MServiceRemindDays As String,  _
                    ByVal MServiceReminder As String,  _
                    ByVal MDueTittle As String,  _
                    ByVal MNonTaxableValue As Global.System.Nullable(Of Decimal),  _
                    ByVal MOrderType As String,  _
                    ByVal MSOrderRef As String,  _
                    ByVal MProfitPer As Global.System.Nullable(Of Decimal),  _
                    ByVal MFreeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MFreeQty As Global.System.Nullable(Of Decimal),  _
                    ByVal MFreePandL As Global.System.Nullable(Of Decimal),  _
                    ByVal MCountedQty As Global.System.Nullable(Of Decimal),  _
                    ByVal MNetCosting As Global.System.Nullable(Of Decimal),  _
                    ByVal MCoxtPlusTax As Global.System.Nullable(Of Decimal),  _
                    ByVal MOrderID As String,  _
                    ByVal MPrint As String,  _
                    ByVal MTotalCostInclVAT As Global.System.Nullable(Of Decimal),  _
                    ByVal MTotalProfitAsInclVAT As Global.System.Nullable(Of Decimal),  _
                    ByVal MTotalSalesinclVAT As Global.System.Nullable(Of Decimal),  _
                    ByVal MUnitCostInclVAT As Global.System.Nullable(Of Decimal),  _
                    ByVal MUnitProfitAsInclVAT As Global.System.Nullable(Of Decimal),  _
                    ByVal MUnitSalesinclVAT As Global.System.Nullable(Of Decimal),  _
                    ByVal MKOTPass As String,  _
                    ByVal MStockInHand As Global.System.Nullable(Of Decimal),  _
                    ByVal MRebateAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MRebatePer As Global.System.Nullable(Of Decimal),  _
                    ByVal MRebateSupplier As String,  _
                    ByVal MTotalAfterDisc As Global.System.Nullable(Of Decimal),  _
                    ByVal MAverageCost As Global.System.Nullable(Of Decimal),  _
                    ByVal MAverageCostTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MLastCost As Global.System.Nullable(Of Decimal),  _
                    ByVal MLastCostTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MlandingCost As Global.System.Nullable(Of Decimal),  _
                    ByVal MlandingCostTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MShift As String,  _
                    ByVal MImage() As Byte,  _
                    ByVal MImageURL As String,  _
                    ByVal MImportedQty As Global.System.Nullable(Of Decimal),  _
                    ByVal MPendingQty As Global.System.Nullable(Of Decimal),  _
                    ByVal MUniqueLineIDTarget As String,  _
                    ByVal MUniqueLineIDVoucher As String,  _
                    ByVal MUniqueLineIDTargetVcType As String,  _
                    ByVal Original_MID As Integer,  _
                    ByVal Original_MVoucherName As String,  _
                    ByVal Original_MVoucherType As String,  _
                    ByVal Original_MInvNo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MParty As String,  _
                    ByVal Original_MTaxNo As String,  _
                    ByVal Original_MDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_MTime As Global.System.Nullable(Of Global.System.TimeSpan),  _
                    ByVal Original_MPriceList As String,  _
                    ByVal Original_MEmployee As String,  _
                    ByVal Original_MMop As String,  _
                    ByVal Original_MUser As String,  _
                    ByVal Original_MBranch As String,  _
                    ByVal Original_MSlNo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MItemCode As String,  _
                    ByVal Original_MBarcode As String,  _
                    ByVal Original_MModeOfItem As String,  _
                    ByVal Original_MUnit As String,  _
                    ByVal Original_MCategory As String,  _
                    ByVal Original_MManufacturer As String,  _
                    ByVal Original_MRack As String,  _
                    ByVal Original_MBatchCode As String,  _
                    ByVal Original_MBatchPackingDt As Global.System.Nullable(Of Date),  _
                    ByVal Original_MBatchExpiry As Global.System.Nullable(Of Date),  _
                    ByVal Original_MTaxClass As String,  _
                    ByVal Original_MTaxPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MQtyIN As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MQtyOUT As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MDiscountPercPerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MDiscAmtPerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MTaxableRatePerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MTaxRatePerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MTaxableRateWithTax As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MSgstPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MSgstAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MCgstPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MCgstAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MIGstPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MIgstAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MCessPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MCessAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MGrandTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MDiscountTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MTaxableTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MTaxTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MNetTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MCostRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MSalesRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MWholeSaleRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MMrpRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MProfitPerQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MProfitTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MProcessingStatus As String,  _
                    ByVal Original_MBatchStatus As String,  _
                    ByVal Original_MUnitConvStatus As String,  _
                    ByVal Original_MQtyCombalance As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MDestinationBranch As String,  _
                    ByVal Original_MTransactionBranch As String,  _
                    ByVal Original_MProcessStatus As String,  _
                    ByVal Original_MPartyItemReference As String,  _
                    ByVal Original_MWarranty As String,  _
                    ByVal Original_MCountryOfOrigin As String,  _
                    ByVal Original_MCustomize1 As String,  _
                    ByVal Original_MCustomize2 As String,  _
                    ByVal Original_MCustomize3 As String,  _
                    ByVal Original_MImportVoucher As String,  _
                    ByVal Original_MImportVoucherNo As String,  _
                    ByVal Original_MImportVoucherDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_MStkLocation As String,  _
                    ByVal Original_MTransferVerify As String,  _
                    ByVal Original_MProjectRef As String,  _
                    ByVal Original_MArea As String,  _
                    ByVal Original_MTotalCost As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MTAXCatShortNo As String,  _
                    ByVal Original_MLandingCostPerUnit As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MRateExtraAddDivided As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MTotalLandingCost As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MGSTTransactonType As String,  _
                    ByVal Original_MPartyState As String,  _
                    ByVal Original_MPartyStateCode As String,  _
                    ByVal Original_MGSTBusinessType As String,  _
                    ByVal Original_MConvCurrencyNM As String,  _
                    ByVal Original_MConvCurrencyRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MConvDiscTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MConvItemRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MConvNetPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MConvNetTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MConvPriceTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MConvTaxTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MUpdMRPAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MUpdMRPPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MUpdRetaiPriceAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MUpdRetaiPricePer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MUpdWholesalePriceAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MUpdWholesalePricePer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MSection As String,  _
                    ByVal Original_MServiceDueDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_MServiceRemindDays As String,  _
                    ByVal Original_MServiceReminder As String,  _
                    ByVal Original_MDueTittle As String,  _
                    ByVal Original_MNonTaxableValue As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MOrderType As String,  _
                    ByVal Original_MSOrderRef As String,  _
                    ByVal Original_MProfitPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MFreeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MFreeQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MFreePandL As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MCountedQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MNetCosting As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MCoxtPlusTax As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MOrderID As String,  _
                    ByVal Original_MPrint As String,  _
                    ByVal Original_MTotalCostInclVAT As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MTotalProfitAsInclVAT As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MTotalSalesinclVAT As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MUnitCostInclVAT As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MUnitProfitAsInclVAT As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MUnitSalesinclVAT As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MKOTPass As String,  _
                    ByVal Original_MStockInHand As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MRebateAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MRebatePer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MRebateSupplier As String,  _
                    ByVal Original_MTotalAfterDisc As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MAverageCost As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MAverageCostTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MLastCost As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MLastCostTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MlandingCost As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MlandingCostTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MShift As String,  _
                    ByVal Original_MImageURL As String,  _
                    ByVal Original_MImportedQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MPendingQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MUniqueLineIDTarget As String,  _
                    ByVal Original_MUniqueLineIDVoucher As String,  _
                    ByVal Original_MUniqueLineIDTargetVcType As String,  _
                    ByVal MID As Integer) As Integer
            If (MVoucherName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(MVoucherName,String)
            End If
            If (MVoucherType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(MVoucherType,String)
            End If
            If (MInvNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(MInvNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (MParty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MParty,String)
            End If
            If (MTaxNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MTaxNo,String)
            End If
            If (MReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MReference,String)
            End If
            If (MDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MTime.Value,Global.System.TimeSpan)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MPriceList Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MPriceList,String)
            End If
            If (MEmployee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MEmployee,String)
            End If
            If (MMop Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MMop,String)
            End If
            If (MUser Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MUser,String)
            End If
            If (MBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MBranch,String)
            End If
            If (MSlNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MSlNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MItemName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MItemName,String)
            End If
            If (MItemNameOthLang Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(MItemNameOthLang,String)
            End If
            If (MItemCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(MItemCode,String)
            End If
            If (MBarcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(MBarcode,String)
            End If
            If (MModeOfItem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(MModeOfItem,String)
            End If
            If (MUnit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(MUnit,String)
            End If
            If (MCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(MCategory,String)
            End If
            If (MManufacturer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(MManufacturer,String)
            End If
            If (MRack Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(MRack,String)
            End If
            If (MBatchCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(MBatchCode,String)
            End If
            If (MBatchPackingDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(MBatchPackingDt.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (MBatchExpiry.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(MBatchExpiry.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (MTaxClass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(MTaxClass,String)
            End If
            If (MTaxPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(MTaxPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (MQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(MQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (MQtyIN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(MQtyIN.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (MQtyOUT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(MQtyOUT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (MRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(MRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (MDiscountPercPerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(MDiscountPercPerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (MDiscAmtPerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(MDiscAmtPerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (MTaxableRatePerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(MTaxableRatePerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (MTaxRatePerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(MTaxRatePerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (MTaxableRateWithTax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(MTaxableRateWithTax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (MSgstPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(MSgstPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (MSgstAmtTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(MSgstAmtTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (MCgstPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(MCgstPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (MCgstAmtTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(MCgstAmtTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (MIGstPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(MIGstPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (MIgstAmtTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(MIgstAmtTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (MCessPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(MCessPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (MCessAmtTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(MCessAmtTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (MGrandTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(MGrandTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (MDiscountTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(MDiscountTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (MTaxableTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(MTaxableTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (MTaxTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(MTaxTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (MNetTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(MNetTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (MCostRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(MCostRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (MSalesRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(MSalesRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (MWholeSaleRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(MWholeSaleRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (MMrpRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(MMrpRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (MProfitPerQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(MProfitPerQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (MProfitTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(MProfitTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (MLineDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(MLineDescription,String)
            End If
            If (MProcessingStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(MProcessingStatus,String)
            End If
            If (MBatchStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(MBatchStatus,String)
            End If
            If (MUnitConvStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(MUnitConvStatus,String)
            End If
            If (MQtyCombalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(MQtyCombalance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (MDestinationBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(MDestinationBranch,String)
            End If
            If (MTransactionBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(MTransactionBranch,String)
            End If
            If (MProcessStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(MProcessStatus,String)
            End If
            If (MItemDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(MItemDescription,String)
            End If
            If (MImportingReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(MImportingReference,String)
            End If
            If (MPartyItemReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(MPartyItemReference,String)
            End If
            If (MWarranty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(MWarranty,String)
            End If
            If (MCountryOfOrigin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(MCountryOfOrigin,String)
            End If
            If (MCustomize1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(MCustomize1,String)
            End If
            If (MCustomize2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(MCustomize2,String)
            End If
            If (MCustomize3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(MCustomize3,String)
            End If
            If (MImportVoucher Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(MImportVoucher,String)
            End If
            If (MImportVoucherNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(MImportVoucherNo,String)
            End If
            If (MImportVoucherReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(MImportVoucherReference,String)
            End If
            If (MImportVoucherDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(MImportVoucherDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (MStkLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(MStkLocation,String)
            End If
            If (MTransferVerify Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(MTransferVerify,String)
            End If
            If (MProjectRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(MProjectRef,String)
            End If
            If (MArea Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(MArea,String)
            End If
            If (MTotalCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(MTotalCost.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (MTAXCatShortNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(MTAXCatShortNo,String)
            End If
            If (MLandingCostPerUnit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(MLandingCostPerUnit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (MRateExtraAddDivided.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(MRateExtraAddDivided.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (MTotalLandingCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(MTotalLandingCost.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (MGSTTransactonType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(MGSTTransactonType,String)
            End If
            If (MPartyState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(MPartyState,String)
            End If
            If (MPartyStateCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(MPartyStateCode,String)
            End If
            If (MGSTBusinessType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(MGSTBusinessType,String)
            End If
            If (MConvCurrencyNM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(MConvCurrencyNM,String)
            End If
            If (MConvCurrencyRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(MConvCurrencyRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (MConvDiscTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(MConvDiscTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (MConvItemRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(MConvItemRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (MConvNetPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(MConvNetPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (MConvNetTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(MConvNetTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (MConvPriceTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(MConvPriceTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (MConvTaxTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(MConvTaxTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (MUpdMRPAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(MUpdMRPAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (MUpdMRPPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(MUpdMRPPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (MUpdRetaiPriceAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(MUpdRetaiPriceAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (MUpdRetaiPricePer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(MUpdRetaiPricePer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (MUpdWholesalePriceAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(MUpdWholesalePriceAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (MUpdWholesalePricePer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(MUpdWholesalePricePer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (MSection Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(MSection,String)
            End If
            If (MServiceDueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(MServiceDueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (MServiceRemindDays Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(MServiceRemindDays,String)
            End If
            If (MServiceReminder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(MServiceReminder,String)
            End If
            If (MDueTittle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(MDueTittle,String)
            End If
            If (MNonTaxableValue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(MNonTaxableValue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (MOrderType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(MOrderType,String)
            End If
            If (MSOrderRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(MSOrderRef,String)
            End If
            If (MProfitPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(MProfitPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (MFreeAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(MFreeAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (MFreeQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(MFreeQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (MFreePandL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(MFreePandL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (MCountedQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(MCountedQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (MNetCosting.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(MNetCosting.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (MCoxtPlusTax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(MCoxtPlusTax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (MOrderID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(MOrderID,String)
            End If
            If (MPrint Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(MPrint,String)
            End If
            If (MTotalCostInclVAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(MTotalCostInclVAT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (MTotalProfitAsInclVAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(MTotalProfitAsInclVAT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (MTotalSalesinclVAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(MTotalSalesinclVAT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (MUnitCostInclVAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(MUnitCostInclVAT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (MUnitProfitAsInclVAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(MUnitProfitAsInclVAT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (MUnitSalesinclVAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(MUnitSalesinclVAT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (MKOTPass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(MKOTPass,String)
            End If
            If (MStockInHand.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(MStockInHand.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (MRebateAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(MRebateAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (MRebatePer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(MRebatePer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (MRebateSupplier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(MRebateSupplier,String)
            End If
            If (MTotalAfterDisc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(MTotalAfterDisc.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (MAverageCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(MAverageCost.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (MAverageCostTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(MAverageCostTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (MLastCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(MLastCost.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (MLastCostTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(MLastCostTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (MlandingCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(MlandingCost.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (MlandingCostTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(MlandingCostTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (MShift Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(MShift,String)
            End If
            If (MImage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(MImage,Byte())
            End If
            If (MImageURL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(MImageURL,String)
            End If
            If (MImportedQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(MImportedQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (MPendingQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(MPendingQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (MUniqueLineIDTarget Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(MUniqueLineIDTarget,String)
            End If
            If (MUniqueLineIDVoucher Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(MUniqueLineIDVoucher,String)
            End If
            If (MUniqueLineIDTargetVcType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(MUniqueLineIDTargetVcType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_MID,Integer)
            If (Original_MVoucherName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_MVoucherName,String)
            End If
            If (Original_MVoucherType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_MVoucherType,String)
            End If
            If (Original_MInvNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_MInvNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_MParty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_MParty,String)
            End If
            If (Original_MTaxNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_MTaxNo,String)
            End If
            If (Original_MDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_MDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_MTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_MTime.Value,Global.System.TimeSpan)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_MPriceList Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_MPriceList,String)
            End If
            If (Original_MEmployee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_MEmployee,String)
            End If
            If (Original_MMop Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_MMop,String)
            End If
            If (Original_MUser Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_MUser,String)
            End If
            If (Original_MBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_MBranch,String)
            End If
            If (Original_MSlNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_MSlNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_MItemCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_MItemCode,String)
            End If
            If (Original_MBarcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_MBarcode,String)
            End If
            If (Original_MModeOfItem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_MModeOfItem,String)
            End If
            If (Original_MUnit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_MUnit,String)
            End If
            If (Original_MCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_MCategory,String)
            End If
            If (Original_MManufacturer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_MManufacturer,String)
            End If
            If (Original_MRack Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_MRack,String)
            End If
            If (Original_MBatchCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_MBatchCode,String)
            End If
            If (Original_MBatchPackingDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_MBatchPackingDt.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_MBatchExpiry.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_MBatchExpiry.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_MTaxClass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_MTaxClass,String)
            End If
            If (Original_MTaxPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_MTaxPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (Original_MQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_MQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (Original_MQtyIN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_MQtyIN.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (Original_MQtyOUT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_MQtyOUT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_MRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_MRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_MDiscountPercPerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_MDiscountPercPerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_MDiscAmtPerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_MDiscAmtPerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_MTaxableRatePerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_MTaxableRatePerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_MTaxRatePerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_MTaxRatePerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_MTaxableRateWithTax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_MTaxableRateWithTax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (Original_MSgstPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_MSgstPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_MSgstAmtTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_MSgstAmtTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_MCgstPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_MCgstPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_MCgstAmtTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_MCgstAmtTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_MIGstPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_MIGstPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (Original_MIgstAmtTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_MIgstAmtTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            If (Original_MCessPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_MCessPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (Original_MCessAmtTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_MCessAmtTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_MGrandTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_MGrandTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_MDiscountTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_MDiscountTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (Original_MTaxableTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_MTaxableTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (Original_MTaxTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_MTaxTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (Original_MNetTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_MNetTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (Original_MCostRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_MCostRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            If (Original_MSalesRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_MSalesRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            End If
            If (Original_MWholeSaleRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_MWholeSaleRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            End If
            If (Original_MMrpRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_MMrpRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            End If
            If (Original_MProfitPerQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_MProfitPerQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            End If
            If (Original_MProfitTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_MProfitTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            End If
            If (Original_MProcessingStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_MProcessingStatus,String)
            End If
            If (Original_MBatchStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_MBatchStatus,String)
            End If
            If (Original_MUnitConvStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_MUnitConvStatus,String)
            End If
            If (Original_MQtyCombalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_MQtyCombalance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            End If
            If (Original_MDestinationBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_MDestinationBranch,String)
            End If
            If (Original_MTransactionBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_MTransactionBranch,String)
            End If
            If (Original_MProcessStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_MProcessStatus,String)
            End If
            If (Original_MPartyItemReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_MPartyItemReference,String)
            End If
            If (Original_MWarranty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_MWarranty,String)
            End If
            If (Original_MCountryOfOrigin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_MCountryOfOrigin,String)
            End If
            If (Original_MCustomize1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_MCustomize1,String)
            End If
            If (Original_MCustomize2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_MCustomize2,String)
            End If
            If (Original_MCustomize3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_MCustomize3,String)
            End If
            If (Original_MImportVoucher Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_MImportVoucher,String)
            End If
            If (Original_MImportVoucherNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_MImportVoucherNo,String)
            End If
            If (Original_MImportVoucherDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_MImportVoucherDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = Global.System.DBNull.Value
            End If
            If (Original_MStkLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(Original_MStkLocation,String)
            End If
            If (Original_MTransferVerify Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_MTransferVerify,String)
            End If
            If (Original_MProjectRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(Original_MProjectRef,String)
            End If
            If (Original_MArea Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Original_MArea,String)
            End If
            If (Original_MTotalCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Original_MTotalCost.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = Global.System.DBNull.Value
            End If
            If (Original_MTAXCatShortNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Original_MTAXCatShortNo,String)
            End If
            If (Original_MLandingCostPerUnit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(Original_MLandingCostPerUnit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = Global.System.DBNull.Value
            End If
            If (Original_MRateExtraAddDivided.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(Original_MRateExtraAddDivided.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = Global.System.DBNull.Value
            End If
            If (Original_MTotalLandingCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Original_MTotalLandingCost.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = Global.System.DBNull.Value
            End If
            If (Original_MGSTTransactonType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(Original_MGSTTransactonType,String)
            End If
            If (Original_MPartyState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(Original_MPartyState,String)
            End If
            If (Original_MPartyStateCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(Original_MPartyStateCode,String)
            End If
            If (Original_MGSTBusinessType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(Original_MGSTBusinessType,String)
            End If
            If (Original_MConvCurrencyNM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(Original_MConvCurrencyNM,String)
            End If
            If (Original_MConvCurrencyRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(Original_MConvCurrencyRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = Global.System.DBNull.Value
            End If
            If (Original_MConvDiscTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(Original_MConvDiscTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = Global.System.DBNull.Value
            End If
            If (Original_MConvItemRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(Original_MConvItemRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = Global.System.DBNull.Value
            End If
            If (Original_MConvNetPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(Original_MConvNetPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = Global.System.DBNull.Value
            End If
            If (Original_MConvNetTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(Original_MConvNetTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = Global.System.DBNull.Value
            End If
            If (Original_MConvPriceTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(Original_MConvPriceTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = Global.System.DBNull.Value
            End If
            If (Original_MConvTaxTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(Original_MConvTaxTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = Global.System.DBNull.Value
            End If
            If (Original_MUpdMRPAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(Original_MUpdMRPAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = Global.System.DBNull.Value
            End If
            If (Original_MUpdMRPPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(Original_MUpdMRPPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = Global.System.DBNull.Value
            End If
            If (Original_MUpdRetaiPriceAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(Original_MUpdRetaiPriceAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = Global.System.DBNull.Value
            End If
            If (Original_MUpdRetaiPricePer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(Original_MUpdRetaiPricePer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = Global.System.DBNull.Value
            End If
            If (Original_MUpdWholesalePriceAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(Original_MUpdWholesalePriceAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = Global.System.DBNull.Value
            End If
            If (Original_MUpdWholesalePricePer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(Original_MUpdWholesalePricePer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = Global.System.DBNull.Value
            End If
            If (Original_MSection Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(Original_MSection,String)
            End If
            If (Original_MServiceDueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(Original_MServiceDueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = Global.System.DBNull.Value
            End If
            If (Original_MServiceRemindDays Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(Original_MServiceRemindDays,String)
            End If
            If (Original_MServiceReminder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(Original_MServiceReminder,String)
            End If
            If (Original_MDueTittle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(Original_MDueTittle,String)
            End If
            If (Original_MNonTaxableValue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(Original_MNonTaxableValue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = Global.System.DBNull.Value
            End If
            If (Original_MOrderType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(Original_MOrderType,String)
            End If
            If (Original_MSOrderRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(Original_MSOrderRef,String)
            End If
            If (Original_MProfitPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(Original_MProfitPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = Global.System.DBNull.Value
            End If
            If (Original_MFreeAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(Original_MFreeAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = Global.System.DBNull.Value
            End If
            If (Original_MFreeQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(Original_MFreeQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = Global.System.DBNull.Value
            End If
            If (Original_MFreePandL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(Original_MFreePandL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = Global.System.DBNull.Value
            End If
            If (Original_MCountedQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(Original_MCountedQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = Global.System.DBNull.Value
            End If
            If (Original_MNetCosting.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(Original_MNetCosting.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = Global.System.DBNull.Value
            End If
            If (Original_MCoxtPlusTax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(Original_MCoxtPlusTax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = Global.System.DBNull.Value
            End If
            If (Original_MOrderID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(Original_MOrderID,String)
            End If
            If (Original_MPrint Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(Original_MPrint,String)
            End If
            If (Original_MTotalCostInclVAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(Original_MTotalCostInclVAT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(374).Value = Global.System.DBNull.Value
            End If
            If (Original_MTotalProfitAsInclVAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(Original_MTotalProfitAsInclVAT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(376).Value = Global.System.DBNull.Value
            End If
            If (Original_MTotalSalesinclVAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(Original_MTotalSalesinclVAT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(378).Value = Global.System.DBNull.Value
            End If
            If (Original_MUnitCostInclVAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(Original_MUnitCostInclVAT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(380).Value = Global.System.DBNull.Value
            End If
            If (Original_MUnitProfitAsInclVAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(Original_MUnitProfitAsInclVAT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(382).Value = Global.System.DBNull.Value
            End If
            If (Original_MUnitSalesinclVAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(Original_MUnitSalesinclVAT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(384).Value = Global.System.DBNull.Value
            End If
            If (Original_MKOTPass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(386).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(Original_MKOTPass,String)
            End If
            If (Original_MStockInHand.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(Original_MStockInHand.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(388).Value = Global.System.DBNull.Value
            End If
            If (Original_MRebateAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(390).Value = CType(Original_MRebateAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(390).Value = Global.System.DBNull.Value
            End If
            If (Original_MRebatePer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(392).Value = CType(Original_MRebatePer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(392).Value = Global.System.DBNull.Value
            End If
            If (Original_MRebateSupplier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(394).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(394).Value = CType(Original_MRebateSupplier,String)
            End If
            If (Original_MTotalAfterDisc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(395).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(396).Value = CType(Original_MTotalAfterDisc.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(395).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(396).Value = Global.System.DBNull.Value
            End If
            If (Original_MAverageCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(398).Value = CType(Original_MAverageCost.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(398).Value = Global.System.DBNull.Value
            End If
            If (Original_MAverageCostTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(399).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(400).Value = CType(Original_MAverageCostTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(399).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(400).Value = Global.System.DBNull.Value
            End If
            If (Original_MLastCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(402).Value = CType(Original_MLastCost.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(402).Value = Global.System.DBNull.Value
            End If
            If (Original_MLastCostTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(403).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(404).Value = CType(Original_MLastCostTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(403).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(404).Value = Global.System.DBNull.Value
            End If
            If (Original_MlandingCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(405).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(406).Value = CType(Original_MlandingCost.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(405).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(406).Value = Global.System.DBNull.Value
            End If
            If (Original_MlandingCostTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(407).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(408).Value = CType(Original_MlandingCostTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(407).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(408).Value = Global.System.DBNull.Value
            End If
            If (Original_MShift Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(409).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(410).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(409).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(410).Value = CType(Original_MShift,String)
            End If
            If (Original_MImageURL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(411).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(412).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(411).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(412).Value = CType(Original_MImageURL,String)
            End If
            If (Original_MImportedQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(413).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(414).Value = CType(Original_MImportedQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(413).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(414).Value = Global.System.DBNull.Value
            End If
            If (Original_MPendingQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(415).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(416).Value = CType(Original_MPendingQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(415).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(416).Value = Global.System.DBNull.Value
            End If
            If (Original_MUniqueLineIDTarget Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(417).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(418).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(417).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(418).Value = CType(Original_MUniqueLineIDTarget,String)
            End If
            If (Original_MUniqueLineIDVoucher Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(419).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(420).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(419).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(420).Value = CType(Original_MUniqueLineIDVoucher,String)
            End If
            If (Original_MUniqueLineIDTargetVcType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(421).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(422).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(421).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(422).Value = CType(Original_MUniqueLineIDTargetVcType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(423).Value = CType(MID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
