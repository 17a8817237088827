Option Strict Off
Option Explicit On

Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class VoucherSettingTBLTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal VoucherType As String,  _
                    ByVal VoucherName As String,  _
                    ByVal VoucherBranch As String,  _
                    ByVal WSno As String,  _
                    ByVal WItem As String,  _
                    ByVal WDefLang As String,  _
                    ByVal WItemCode As String,  _
                    ByVal WBarCode As String,  _
                    ByVal WMode As String,  _
                    ByVal WUnit As String,  _
                    ByVal WCategory As String,  _
                    ByVal WManufacurer As String,  _
                    ByVal WRack As String,  _
                    ByVal WBatchCode As String,  _
                    ByVal WExpDate As String,  _
                    ByVal WTaxClass As String,  _
                    ByVal WTaxPer As String,  _
                    ByVal WQty As String,  _
                    ByVal WRate As String,  _
                    ByVal WDiscPerPerQty As String,  _
                    ByVal WDiscAmtPerQty As String,  _
                    ByVal WTaxablePerQty As String,  _
                    ByVal WTaxPerQty As String,  _
                    ByVal WWithTaxPerQty As String,  _
                    ByVal WSGSTPer As String,  _
                    ByVal WSGSTAmt As String,  _
                    ByVal WCGSTPer As String,  _
                    ByVal WCGSTAmt As String,  _
                    ByVal WIGSTPer As String,  _
                    ByVal WIGSTAmt As String,  _
                    ByVal WCESSPer As String,  _
                    ByVal WCESSAmt As String,  _
                    ByVal WGrandTotal As String,  _
                    ByVal WDiscTotal As String,  _
                    ByVal WTaxableTotal As String,  _
                    ByVal WTaxTotal As String,  _
                    ByVal WNetAmt As String,  _
                    ByVal PrintMode As String,  _
                    ByVal RestrictRePrint As String,  _
                    ByVal BillDiscount As String,  _
                    ByVal ItemDiscountPer As String,  _
                    ByVal ItemDiscountAmt As String,  _
                    ByVal ZeroValueVoucherProcess As String,  _
                    ByVal ChaingeVCDateAndTime As String,  _
                    ByVal Costing As String,  _
                    ByVal SMSAction As String,  _
                    ByVal SMSText As String,  _
                    ByVal PartySelection As String,  _
                    ByVal DefaultItemSearchMode As String,  _
                    ByVal EditRate As String,  _
                    ByVal ZeroValueItemEntry As String,  _
                    ByVal NegativeStockProcess As String,  _
                    ByVal DefaultPrintTemplate As String,  _
                    ByVal VoucherHead As String,  _
                    ByVal VCToHead As String,  _
                    ByVal VCNoHead As String,  _
                    ByVal Prefix As String,  _
                    ByVal Suffix As String,  _
                    ByVal LastINVNo As String,  _
                    ByVal TandC As String,  _
                    ByVal DefPriceList As String,  _
                    ByVal DefEmployee As String,  _
                    ByVal DefMOP As String,  _
                    ByVal WSearchItemName As String,  _
                    ByVal WSearchDefLang As String,  _
                    ByVal WSearchItemCode As String,  _
                    ByVal WSearchBarcode As String,  _
                    ByVal WSearchCost As String,  _
                    ByVal WSearchRetail As String,  _
                    ByVal WSearchWholeSale As String,  _
                    ByVal WSearchMRP As String,  _
                    ByVal LastVcNoB As String,  _
                    ByVal TaxCalcMode As String,  _
                    ByVal WItemDescription As String,  _
                    ByVal WImportingReference As String,  _
                    ByVal WPartyItemReference As String,  _
                    ByVal WWarranty As String,  _
                    ByVal WCountryOfOrigin As String,  _
                    ByVal WCustomize1 As String,  _
                    ByVal WCustomize2 As String,  _
                    ByVal WCustomize3 As String,  _
                    ByVal DefaultStkLocation As String,  _
                    ByVal MinMaxPriceVouchers As String,  _
                    ByVal SMSSendingMode As String,  _
                    ByVal DefTAXCatShortNo As String,  _
                    ByVal SMSTemplateID As String,  _
                    ByVal WUpdMRPAmt As String,  _
                    ByVal WUpdMRPPer As String,  _
                    ByVal WUpdRetailPriceAmt As String,  _
                    ByVal WUpdRetailPricePer As String,  _
                    ByVal WUpdWholesalePriceAmt As String,  _
                    ByVal WUpdWholesalePricePer As String,  _
                    ByVal VoucherQRcode() As Byte,  _
                    ByVal DefaultSearchFocus As String,  _
                    ByVal PageSizeTemplate As String,  _
                    ByVal PrintHeight As String,  _
                    ByVal PrintPageSize As String,  _
                    ByVal PrintWidth As String,  _
                    ByVal AutoSalesPriceUpdate As String,  _
                    ByVal PriceListSelection As String,  _
                    ByVal WCostRate As String,  _
                    ByVal WFreeAmt As String,  _
                    ByVal WFreeQty As String,  _
                    ByVal HoldTransaction As String,  _
                    ByVal WCostPlusTax As String,  _
                    ByVal ItemwisePrintSelection As String,  _
                    ByVal WEmployee As String,  _
                    ByVal WLineDescription As String,  _
                    ByVal SummarizeItemsOnBarcodeScan As String,  _
                    ByVal WStockLocation As String,  _
                    ByVal WPicture As String,  _
                    ByVal WAverageCost As String,  _
                    ByVal WLandingCost As String,  _
                    ByVal WLastCost As String,  _
                    ByVal CompulsoryEmployeeSelect As String,  _
                    ByVal WSearchAvgCost As String,  _
                    ByVal WSearchLandedCost As String,  _
                    ByVal WSearchLastPCost As String,  _
                    ByVal Original_VcSetID As Integer,  _
                    ByVal Original_VoucherType As String,  _
                    ByVal Original_VoucherName As String,  _
                    ByVal Original_VoucherBranch As String,  _
                    ByVal Original_WSno As String,  _
                    ByVal Original_WItem As String,  _
                    ByVal Original_WDefLang As String,  _
                    ByVal Original_WItemCode As String,  _
                    ByVal Original_WBarCode As String,  _
                    ByVal Original_WMode As String,  _
                    ByVal Original_WUnit As String,  _
                    ByVal Original_WCategory As String,  _
                    ByVal Original_WManufacurer As String,  _
                    ByVal Original_WRack As String,  _
                    ByVal Original_WBatchCode As String,  _
                    ByVal Original_WExpDate As String,  _
                    ByVal Original_WTaxClass As String,  _
                    ByVal Original_WTaxPer As String,  _
                    ByVal Original_WQty As String,  _
                    ByVal Original_WRate As String,  _
                    ByVal Original_WDiscPerPerQty As String,  _
                    ByVal Original_WDiscAmtPerQty As String,  _
                    ByVal Original_WTaxablePerQty As String,  _
                    ByVal Original_WTaxPerQty As String,  _
                    ByVal Original_WWithTaxPerQty As String,  _
                    ByVal Original_WSGSTPer As String,  _
                    ByVal Original_WSGSTAmt As String,  _
                    ByVal Original_WCGSTPer As String,  _
                    ByVal Original_WCGSTAmt As String,  _
                    ByVal Original_WIGSTPer As String,  _
                    ByVal Original_WIGSTAmt As String,  _
                    ByVal Original_WCESSPer As String,  _
                    ByVal Original_WCESSAmt As String,  _
                    ByVal Original_WGrandTotal As String,  _
                    ByVal Original_WDiscTotal As String,  _
                    ByVal Original_WTaxableTotal As String,  _
                    ByVal Original_WTaxTotal As String,  _
                    ByVal Original_WNetAmt As String,  _
                    ByVal Original_PrintMode As String,  _
                    ByVal Original_RestrictRePrint As String,  _
                    ByVal Original_BillDiscount As String,  _
                    ByVal Original_ItemDiscountPer As String,  _
                    ByVal Original_ItemDiscountAmt As String,  _
                    ByVal Original_ZeroValueVoucherProcess As String,  _
                    ByVal Original_ChaingeVCDateAndTime As String,  _
                    ByVal Original_Costing As String,  _
                    ByVal Original_SMSAction As String,  _
                    ByVal Original_PartySelection As String,  _
                    ByVal Original_DefaultItemSearchMode As String,  _
                    ByVal Original_EditRate As String,  _
                    ByVal Original_ZeroValueItemEntry As String,  _
                    ByVal Original_NegativeStockProcess As String,  _
                    ByVal Original_DefaultPrintTemplate As String,  _
                    ByVal Original_VoucherHead As String,  _
                    ByVal Original_VCToHead As String,  _
                    ByVal Original_VCNoHead As String,  _
                    ByVal Original_Prefix As String,  _
                    ByVal Original_Suffix As String,  _
                    ByVal Original_LastINVNo As String,  _
                    ByVal Original_DefPriceList As String,  _
                    ByVal Original_DefEmployee As String,  _
                    ByVal Original_DefMOP As String,  _
                    ByVal Original_WSearchItemName As String,  _
                    ByVal Original_WSearchDefLang As String,  _
                    ByVal Original_WSearchItemCode As String,  _
                    ByVal Original_WSearchBarcode As String,  _
                    ByVal Original_WSearchCost As String,  _
                    ByVal Original_WSearchRetail As String,  _
                    ByVal Original_WSearchWholeSale As String,  _
                    ByVal Original_WSearchMRP As String,  _
                    ByVal Original_LastVcNoB As String,  _
                    ByVal Original_TaxCalcMode As String,  _
                    ByVal Original_WItemDescription As String,  _
                    ByVal Original_WPartyItemReference As String,  _
                    ByVal Original_WWarranty As String,  _
                    ByVal Original_WCountryOfOrigin As String,  _
                    ByVal Original_WCustomize1 As String,  _
                    ByVal Original_WCustomize2 As String,  _
                    ByVal Original_WCustomize3 As String,  _
                    ByVal Original_DefaultStkLocation As String,  _
                    ByVal Original_MinMaxPriceVouchers As String,  _
                    ByVal Original_SMSSendingMode As String,  _
                    ByVal Original_DefTAXCatShortNo As String,  _
                    ByVal Original_SMSTemplateID As String,  _
                    ByVal Original_WUpdMRPAmt As String,  _
                    ByVal Original_WUpdMRPPer As String,  _
                    ByVal Original_WUpdRetailPriceAmt As String,  _
                    ByVal Original_WUpdRetailPricePer As String,  _
                    ByVal Original_WUpdWholesalePriceAmt As String,  _
                    ByVal Original_WUpdWholesalePricePer As String,  _
                    ByVal Original_DefaultSearchFocus As String,  _
                    ByVal Original_PageSizeTemplate As String,  _
                    ByVal Original_PrintHeight As String,  _
                    ByVal Original_PrintPageSize As String,  _
                    ByVal Original_PrintWidth As String,  _
                    ByVal Original_AutoSalesPriceUpdate As String,  _
                    ByVal Original_PriceListSelection As String,  _
                    ByVal Original_WCostRate As String,  _
                    ByVal Original_WFreeAmt As String,  _
                    ByVal Original_WFreeQty As String,  _
                    ByVal Original_HoldTransaction As String,  _
                    ByVal Original_WCostPlusTax As String,  _
                    ByVal Original_ItemwisePrintSelection As String,  _
                    ByVal Original_WEmployee As String,  _
                    ByVal Original_WLineDescription As String,  _
                    ByVal Original_SummarizeItemsOnBarcodeScan As String,  _
                    ByVal Original_WStockLocation As String,  _
                    ByVal Original_WPicture As String,  _
                    ByVal Original_WAverageCost As String,  _
                    ByVal Original_WLandingCost As String,  _
                    ByVal Original_WLastCost As String,  _
                    ByVal Original_CompulsoryEmployeeSelect As String,  _
                    ByVal Original_WSearchAvgCost As String,  _
                    ByVal Original_WSearchLandedCost As String,  _
                    ByVal Original_WSearchLastPCost As String,  _
                    ByVal VcSetID As Integer) As Integer
            If (VoucherType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(VoucherType,String)
            End If
            If (VoucherName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(VoucherName,String)
            End If
            If (VoucherBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(VoucherBranch,String)
            End If
            If (WSno Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(WSno,String)
            End If
            If (WItem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(WItem,String)
            End If
            If (WDefLang Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(WDefLang,String)
            End If
            If (WItemCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(WItemCode,String)
            End If
            If (WBarCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(WBarCode,String)
            End If
            If (WMode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(WMode,String)
            End If
            If (WUnit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(WUnit,String)
            End If
            If (WCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(WCategory,String)
            End If
            If (WManufacurer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(WManufacurer,String)
            End If
            If (WRack Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(WRack,String)
            End If
            If (WBatchCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(WBatchCode,String)
            End If
            If (WExpDate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(WExpDate,String)
            End If
            If (WTaxClass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(WTaxClass,String)
            End If
            If (WTaxPer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(WTaxPer,String)
            End If
            If (WQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(WQty,String)
            End If
            If (WRate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(WRate,String)
            End If
            If (WDiscPerPerQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(WDiscPerPerQty,String)
            End If
            If (WDiscAmtPerQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(WDiscAmtPerQty,String)
            End If
            If (WTaxablePerQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(WTaxablePerQty,String)
            End If
            If (WTaxPerQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(WTaxPerQty,String)
            End If
            If (WWithTaxPerQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(WWithTaxPerQty,String)
            End If
            If (WSGSTPer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(WSGSTPer,String)
            End If
            If (WSGSTAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(WSGSTAmt,String)
            End If
            If (WCGSTPer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(WCGSTPer,String)
            End If
            If (WCGSTAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(WCGSTAmt,String)
            End If
            If (WIGSTPer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(WIGSTPer,String)
            End If
            If (WIGSTAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(WIGSTAmt,String)
            End If
            If (WCESSPer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(WCESSPer,String)
            End If
            If (WCESSAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(WCESSAmt,String)
            End If
            If (WGrandTotal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(WGrandTotal,String)
            End If
            If (WDiscTotal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(WDiscTotal,String)
            End If
            If (WTaxableTotal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(WTaxableTotal,String)
            End If
            If (WTaxTotal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(WTaxTotal,String)
            End If
            If (WNetAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(WNetAmt,String)
            End If
            If (PrintMode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(PrintMode,String)
            End If
            If (RestrictRePrint Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(RestrictRePrint,String)
            End If
            If (BillDiscount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(BillDiscount,String)
            End If
            If (ItemDiscountPer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(ItemDiscountPer,String)
            End If
            If (ItemDiscountAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(ItemDiscountAmt,String)
            End If
            If (ZeroValueVoucherProcess Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(ZeroValueVoucherProcess,String)
            End If
            If (ChaingeVCDateAndTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ChaingeVCDateAndTime,String)
            End If
            If (Costing Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Costing,String)
            End If
            If (SMSAction Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(SMSAction,String)
            End If
            If (SMSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(SMSText,String)
            End If
            If (PartySelection Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(PartySelection,String)
            End If
            If (DefaultItemSearchMode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(DefaultItemSearchMode,String)
            End If
            If (EditRate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(EditRate,String)
            End If
            If (ZeroValueItemEntry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(ZeroValueItemEntry,String)
            End If
            If (NegativeStockProcess Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(NegativeStockProcess,String)
            End If
            If (DefaultPrintTemplate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(DefaultPrintTemplate,String)
            End If
            If (VoucherHead Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(VoucherHead,String)
            End If
            If (VCToHead Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(VCToHead,String)
            End If
            If (VCNoHead Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(VCNoHead,String)
            End If
            If (Prefix Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Prefix,String)
            End If
            If (Suffix Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Suffix,String)
            End If
            If (LastINVNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(LastINVNo,String)
            End If
            If (TandC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(TandC,String)
            End If
            If (DefPriceList Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(DefPriceList,String)
            End If
            If (DefEmployee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(DefEmployee,String)
            End If
            If (DefMOP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(DefMOP,String)
            End If
            If (WSearchItemName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(WSearchItemName,String)
            End If
            If (WSearchDefLang Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(WSearchDefLang,String)
            End If
            If (WSearchItemCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(WSearchItemCode,String)
            End If
            If (WSearchBarcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(WSearchBarcode,String)
            End If
            If (WSearchCost Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(WSearchCost,String)
            End If
            If (WSearchRetail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(WSearchRetail,String)
            End If
            If (WSearchWholeSale Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(WSearchWholeSale,String)
            End If
            If (WSearchMRP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(WSearchMRP,String)
            End If
            If (LastVcNoB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(LastVcNoB,String)
            End If
            If (TaxCalcMode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(TaxCalcMode,String)
            End If
            If (WItemDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(WItemDescription,String)
            End If
            If (WImportingReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(WImportingReference,String)
            End If
            If (WPartyItemReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(WPartyItemReference,String)
            End If
            If (WWarranty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(WWarranty,String)
            End If
            If (WCountryOfOrigin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(WCountryOfOrigin,String)
            End If
            If (WCustomize1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(WCustomize1,String)
            End If
            If (WCustomize2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(WCustomize2,String)
            End If
            If (WCustomize3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(WCustomize3,String)
            End If
            If (DefaultStkLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(DefaultStkLocation,String)
            End If
            If (MinMaxPriceVouchers Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(MinMaxPriceVouchers,String)
            End If
            If (SMSSendingMode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(SMSSendingMode,String)
            End If
            If (DefTAXCatShortNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(DefTAXCatShortNo,String)
            End If
            If (SMSTemplateID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(SMSTemplateID,String)
            End If
            If (WUpdMRPAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(WUpdMRPAmt,String)
            End If
            If (WUpdMRPPer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(WUpdMRPPer,String)
            End If
            If (WUpdRetailPriceAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(WUpdRetailPriceAmt,String)
            End If
            If (WUpdRetailPricePer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(WUpdRetailPricePer,String)
            End If
            If (WUpdWholesalePriceAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(WUpdWholesalePriceAmt,String)
            End If
            If (WUpdWholesalePricePer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(WUpdWholesalePricePer,String)
            End If
            If (VoucherQRcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(VoucherQRcode,Byte())
            End If
            If (DefaultSearchFocus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(DefaultSearchFocus,String)
            End If
            If (PageSizeTemplate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(PageSizeTemplate,String)
            End If
            If (PrintHeight Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(PrintHeight,String)
            End If
            If (PrintPageSize Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(PrintPageSize,String)
            End If
            If (PrintWidth Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(PrintWidth,String)
            End If
            If (AutoSalesPriceUpdate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(AutoSalesPriceUpdate,String)
            End If
            If (PriceListSelection Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(PriceListSelection,String)
            End If
            If (WCostRate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(WCostRate,String)
            End If
            If (WFreeAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(WFreeAmt,String)
            End If
            If (WFreeQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(WFreeQty,String)
            End If
            If (HoldTransaction Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(HoldTransaction,String)
            End If
            If (WCostPlusTax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(WCostPlusTax,String)
            End If
            If (ItemwisePrintSelection Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(ItemwisePrintSelection,String)
            End If
            If (WEmployee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(WEmployee,String)
            End If
            If (WLineDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(WLineDescription,String)
            End If
            If (SummarizeItemsOnBarcodeScan Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(SummarizeItemsOnBarcodeScan,String)
            End If
            If (WStockLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(WStockLocation,String)
            End If
            If (WPicture Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(WPicture,String)
            End If
            If (WAverageCost Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(WAverageCost,String)
            End If
            If (WLandingCost Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(WLandingCost,String)
            End If
            If (WLastCost Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(WLastCost,String)
            End If
            If (CompulsoryEmployeeSelect Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(CompulsoryEmployeeSelect,String)
            End If
            If (WSearchAvgCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WSearchAvgCost")
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(WSearchAvgCost,String)
            End If
            If (WSearchLandedCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WSearchLandedCost")
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(WSearchLandedCost,String)
            End If
            If (WSearchLastPCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WSearchLastPCost")
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(WSearchLastPCost,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_VcSetID,Integer)
            If (Original_VoucherType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_VoucherType,String)
            End If
            If (Original_VoucherName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_VoucherName,String)
            End If
            If (Original_VoucherBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_VoucherBranch,String)
            End If
            If (Original_WSno Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_WSno,String)
            End If
            If (Original_WItem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_WItem,String)
            End If
            If (Original_WDefLang Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_WDefLang,String)
            End If
            If (Original_WItemCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_WItemCode,String)
            End If
            If (Original_WBarCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_WBarCode,String)
            End If
            If (Original_WMode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_WMode,String)
            End If
            If (Original_WUnit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_WUnit,String)
            End If
            If (Original_WCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_WCategory,String)
            End If
            If (Original_WManufacurer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_WManufacurer,String)
            End If
            If (Original_WRack Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_WRack,String)
            End If
            If (Original_WBatchCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_WBatchCode,String)
            End If
            If (Original_WExpDate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_WExpDate,String)
            End If
            If (Original_WTaxClass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_WTaxClass,String)
            End If
            If (Original_WTaxPer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_WTaxPer,String)
            End If
            If (Original_WQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_WQty,String)
            End If
            If (Original_WRate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_WRate,String)
            End If
            If (Original_WDiscPerPerQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_WDiscPerPerQty,String)
            End If
            If (Original_WDiscAmtPerQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_WDiscAmtPerQty,String)
            End If
            If (Original_WTaxablePerQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_WTaxablePerQty,String)
            End If
            If (Original_WTaxPerQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_WTaxPerQty,String)
            End If
            If (Original_WWithTaxPerQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_WWithTaxPerQty,String)
            End If
            If (Original_WSGSTPer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_WSGSTPer,String)
            End If
            If (Original_WSGSTAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_WSGSTAmt,String)
            End If
            If (Original_WCGSTPer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_WCGSTPer,String)
            End If
            If (Original_WCGSTAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_WCGSTAmt,String)
            End If
            If (Original_WIGSTPer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_WIGSTPer,String)
            End If
            If (Original_WIGSTAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_WIGSTAmt,String)
            End If
            If (Original_WCESSPer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_WCESSPer,String)
            End If
            If (Original_WCESSAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_WCESSAmt,String)
            End If
            If (Original_WGrandTotal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_WGrandTotal,String)
            End If
            If (Original_WDiscTotal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_WDiscTotal,String)
            End If
            If (Original_WTaxableTotal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_WTaxableTotal,String)
            End If
            If (Original_WTaxTotal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_WTaxTotal,String)
            End If
            If (Original_WNetAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_WNetAmt,String)
            End If
            If (Original_PrintMode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_PrintMode,String)
            End If
            If (Original_RestrictRePrint Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_RestrictRePrint,String)
            End If
            If (Original_BillDiscount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_BillDiscount,String)
            End If
            If (Original_ItemDiscountPer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_ItemDiscountPer,String)
            End If
            If (Original_ItemDiscountAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_ItemDiscountAmt,String)
            End If
            If (Original_ZeroValueVoucherProcess Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_ZeroValueVoucherProcess,String)
            End If
            If (Original_ChaingeVCDateAndTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_ChaingeVCDateAndTime,String)
            End If
            If (Original_Costing Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_Costing,String)
            End If
            If (Original_SMSAction Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_SMSAction,String)
            End If
            If (Original_PartySelection Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_PartySelection,String)
            End If
            If (Original_DefaultItemSearchMode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_DefaultItemSearchMode,String)
            End If
            If (Original_EditRate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_EditRate,String)
            End If
            If (Original_ZeroValueItemEntry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_ZeroValueItemEntry,String)
            End If
            If (Original_NegativeStockProcess Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_NegativeStockProcess,String)
            End If
            If (Original_DefaultPrintTemplate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_DefaultPrintTemplate,String)
            End If
            If (Original_VoucherHead Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_VoucherHead,String)
            End If
            If (Original_VCToHead Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_VCToHead,String)
            End If
            If (Original_VCNoHead Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_VCNoHead,String)
            End If
            If (Original_Prefix Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_Prefix,String)
            End If
            If (Original_Suffix Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_Suffix,String)
            End If
            If (Original_LastINVNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_LastINVNo,String)
            End If
            If (Original_DefPriceList Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_DefPriceList,String)
            End If
            If (Original_DefEmployee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_DefEmployee,String)
            End If
            If (Original_DefMOP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_DefMOP,String)
            End If
            If (Original_WSearchItemName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_WSearchItemName,String)
            End If
            If (Original_WSearchDefLang Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_WSearchDefLang,String)
            End If
            If (Original_WSearchItemCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_WSearchItemCode,String)
            End If
            If (Original_WSearchBarcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_WSearchBarcode,String)
            End If
            If (Original_WSearchCost Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_WSearchCost,String)
            End If
            If (Original_WSearchRetail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_WSearchRetail,String)
            End If
            If (Original_WSearchWholeSale Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_WSearchWholeSale,String)
            End If
            If (Original_WSearchMRP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_WSearchMRP,String)
            End If
            If (Original_LastVcNoB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_LastVcNoB,String)
            End If
            If (Original_TaxCalcMode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_TaxCalcMode,String)
            End If
            If (Original_WItemDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_WItemDescription,String)
            End If
            If (Original_WPartyItemReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_WPartyItemReference,String)
            End If
            If (Original_WWarranty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_WWarranty,String)
            End If
            If (Original_WCountryOfOrigin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_WCountryOfOrigin,String)
            End If
            If (Original_WCustomize1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_WCustomize1,String)
            End If
            If (Original_WCustomize2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_WCustomize2,String)
            End If
            If (Original_WCustomize3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_WCustomize3,String)
            End If
            If (Original_DefaultStkLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_DefaultStkLocation,String)
            End If
            If (Original_MinMaxPriceVouchers Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_MinMaxPriceVouchers,String)
            End If
            If (Original_SMSSendingMode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_SMSSendingMode,String)
            End If
            If (Original_DefTAXCatShortNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_DefTAXCatShortNo,String)
            End If
            If (Original_SMSTemplateID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_SMSTemplateID,String)
            End If
            If (Original_WUpdMRPAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(Original_WUpdMRPAmt,String)
            End If
            If (Original_WUpdMRPPer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_WUpdMRPPer,String)
            End If
            If (Original_WUpdRetailPriceAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(Original_WUpdRetailPriceAmt,String)
            End If
            If (Original_WUpdRetailPricePer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Original_WUpdRetailPricePer,String)
            End If
            If (Original_WUpdWholesalePriceAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Original_WUpdWholesalePriceAmt,String)
            End If
            If (Original_WUpdWholesalePricePer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Original_WUpdWholesalePricePer,String)
            End If
            If (Original_DefaultSearchFocus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(Original_DefaultSearchFocus,String)
            End If
            If (Original_PageSizeTemplate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(Original_PageSizeTemplate,String)
            End If
            If (Original_PrintHeight Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Original_PrintHeight,String)
            End If
            If (Original_PrintPageSize Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(Original_PrintPageSize,String)
            End If
            If (Original_PrintWidth Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(Original_PrintWidth,String)
            End If
            If (Original_AutoSalesPriceUpdate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(Original_AutoSalesPriceUpdate,String)
            End If
            If (Original_PriceListSelection Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(Original_PriceListSelection,String)
            End If
            If (Original_WCostRate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(Original_WCostRate,String)
            End If
            If (Original_WFreeAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(Original_WFreeAmt,String)
            End If
            If (Original_WFreeQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(Original_WFreeQty,String)
            End If
            If (Original_HoldTransaction Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(Original_HoldTransaction,String)
            End If
            If (Original_WCostPlusTax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(Original_WCostPlusTax,String)
            End If
            If (Original_ItemwisePrintSelection Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(Original_ItemwisePrintSelection,String)
            End If
            If (Original_WEmployee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(Original_WEmployee,String)
            End If
            If (Original_WLineDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(Original_WLineDescription,String)
            End If
            If (Original_SummarizeItemsOnBarcodeScan Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(Original_SummarizeItemsOnBarcodeScan,String)
            End If
            If (Original_WStockLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(Original_WStockLocation,String)
            End If
            If (Original_WPicture Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(Original_WPicture,String)
            End If
            If (Original_WAverageCost Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(Original_WAverageCost,String)
            End If
            If (Original_WLandingCost Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(Original_WLandingCost,String)
            End If
            If (Original_WLastCost Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(Original_WLastCost,String)
            End If
            If (Original_CompulsoryEmployeeSelect Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(Original_CompulsoryEmployeeSelect,String)
            End If
            If (Original_WSearchAvgCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WSearchAvgCost")
            Else
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(Original_WSearchAvgCost,String)
            End If
            If (Original_WSearchLandedCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WSearchLandedCost")
            Else
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(Original_WSearchLandedCost,String)
            End If
            If (Original_WSearchLastPCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WSearchLastPCost")
            Else
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(Original_WSearchLastPCost,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(344).Value = CType(VcSetID,Integer)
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
