Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class VoucherSettingTBLTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal WSearchLastPCost As String) As Integer
            If (VoucherType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(VoucherType,String)
            End If
            If (VoucherName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(VoucherName,String)
            End If
            If (VoucherBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(VoucherBranch,String)
            End If
            If (WSno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(WSno,String)
            End If
            If (WItem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(WItem,String)
            End If
            If (WDefLang Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(WDefLang,String)
            End If
            If (WItemCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(WItemCode,String)
            End If
            If (WBarCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(WBarCode,String)
            End If
            If (WMode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(WMode,String)
            End If
            If (WUnit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(WUnit,String)
            End If
            If (WCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(WCategory,String)
            End If
            If (WManufacurer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(WManufacurer,String)
            End If
            If (WRack Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(WRack,String)
            End If
            If (WBatchCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(WBatchCode,String)
            End If
            If (WExpDate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(WExpDate,String)
            End If
            If (WTaxClass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(WTaxClass,String)
            End If
            If (WTaxPer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(WTaxPer,String)
            End If
            If (WQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(WQty,String)
            End If
            If (WRate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(WRate,String)
            End If
            If (WDiscPerPerQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(WDiscPerPerQty,String)
            End If
            If (WDiscAmtPerQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(WDiscAmtPerQty,String)
            End If
            If (WTaxablePerQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(WTaxablePerQty,String)
            End If
            If (WTaxPerQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(WTaxPerQty,String)
            End If
            If (WWithTaxPerQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(WWithTaxPerQty,String)
            End If
            If (WSGSTPer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(WSGSTPer,String)
            End If
            If (WSGSTAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(WSGSTAmt,String)
            End If
            If (WCGSTPer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(WCGSTPer,String)
            End If
            If (WCGSTAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(WCGSTAmt,String)
            End If
            If (WIGSTPer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(WIGSTPer,String)
            End If
            If (WIGSTAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(WIGSTAmt,String)
            End If
            If (WCESSPer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(WCESSPer,String)
            End If
            If (WCESSAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(WCESSAmt,String)
            End If
            If (WGrandTotal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(WGrandTotal,String)
            End If
            If (WDiscTotal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(WDiscTotal,String)
            End If
            If (WTaxableTotal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(WTaxableTotal,String)
            End If
            If (WTaxTotal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(WTaxTotal,String)
            End If
            If (WNetAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(WNetAmt,String)
            End If
            If (PrintMode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(PrintMode,String)
            End If
            If (RestrictRePrint Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(RestrictRePrint,String)
            End If
            If (BillDiscount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(BillDiscount,String)
            End If
            If (ItemDiscountPer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ItemDiscountPer,String)
            End If
            If (ItemDiscountAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ItemDiscountAmt,String)
            End If
            If (ZeroValueVoucherProcess Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(ZeroValueVoucherProcess,String)
            End If
            If (ChaingeVCDateAndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(ChaingeVCDateAndTime,String)
            End If
            If (Costing Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Costing,String)
            End If
            If (SMSAction Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SMSAction,String)
            End If
            If (SMSText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(SMSText,String)
            End If
            If (PartySelection Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(PartySelection,String)
            End If
            If (DefaultItemSearchMode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DefaultItemSearchMode,String)
            End If
            If (EditRate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(EditRate,String)
            End If
            If (ZeroValueItemEntry Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(ZeroValueItemEntry,String)
            End If
            If (NegativeStockProcess Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(NegativeStockProcess,String)
            End If
            If (DefaultPrintTemplate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(DefaultPrintTemplate,String)
            End If
            If (VoucherHead Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(VoucherHead,String)
            End If
            If (VCToHead Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(VCToHead,String)
            End If
            If (VCNoHead Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(VCNoHead,String)
            End If
            If (Prefix Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Prefix,String)
            End If
            If (Suffix Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Suffix,String)
            End If
            If (LastINVNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(LastINVNo,String)
            End If
            If (TandC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(TandC,String)
            End If
            If (DefPriceList Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(DefPriceList,String)
            End If
            If (DefEmployee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(DefEmployee,String)
            End If
            If (DefMOP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(DefMOP,String)
            End If
            If (WSearchItemName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(WSearchItemName,String)
            End If
            If (WSearchDefLang Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(WSearchDefLang,String)
            End If
            If (WSearchItemCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(WSearchItemCode,String)
            End If
            If (WSearchBarcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(WSearchBarcode,String)
            End If
            If (WSearchCost Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(WSearchCost,String)
            End If
            If (WSearchRetail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(WSearchRetail,String)
            End If
            If (WSearchWholeSale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(WSearchWholeSale,String)
            End If
            If (WSearchMRP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(WSearchMRP,String)
            End If
            If (LastVcNoB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(LastVcNoB,String)
            End If
            If (TaxCalcMode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(TaxCalcMode,String)
            End If
            If (WItemDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(WItemDescription,String)
            End If
            If (WImportingReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(WImportingReference,String)
            End If
            If (WPartyItemReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(WPartyItemReference,String)
            End If
            If (WWarranty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(WWarranty,String)
            End If
            If (WCountryOfOrigin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(WCountryOfOrigin,String)
            End If
            If (WCustomize1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(WCustomize1,String)
            End If
            If (WCustomize2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(WCustomize2,String)
            End If
            If (WCustomize3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(WCustomize3,String)
            End If
            If (DefaultStkLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(DefaultStkLocation,String)
            End If
            If (MinMaxPriceVouchers Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(MinMaxPriceVouchers,String)
            End If
            If (SMSSendingMode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(SMSSendingMode,String)
            End If
            If (DefTAXCatShortNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(DefTAXCatShortNo,String)
            End If
            If (SMSTemplateID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(SMSTemplateID,String)
            End If
            If (WUpdMRPAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(WUpdMRPAmt,String)
            End If
            If (WUpdMRPPer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(WUpdMRPPer,String)
            End If
            If (WUpdRetailPriceAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(WUpdRetailPriceAmt,String)
            End If
            If (WUpdRetailPricePer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(WUpdRetailPricePer,String)
            End If
            If (WUpdWholesalePriceAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(WUpdWholesalePriceAmt,String)
            End If
            If (WUpdWholesalePricePer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(WUpdWholesalePricePer,String)
            End If
            If (VoucherQRcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(VoucherQRcode,Byte())
            End If
            If (DefaultSearchFocus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(DefaultSearchFocus,String)
            End If
            If (PageSizeTemplate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(PageSizeTemplate,String)
            End If
            If (PrintHeight Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(PrintHeight,String)
            End If
            If (PrintPageSize Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(PrintPageSize,String)
            End If
            If (PrintWidth Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(PrintWidth,String)
            End If
            If (AutoSalesPriceUpdate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(AutoSalesPriceUpdate,String)
            End If
            If (PriceListSelection Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(PriceListSelection,String)
            End If
            If (WCostRate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(WCostRate,String)
            End If
            If (WFreeAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(WFreeAmt,String)
            End If
            If (WFreeQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(WFreeQty,String)
            End If
            If (HoldTransaction Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(HoldTransaction,String)
            End If
            If (WCostPlusTax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(WCostPlusTax,String)
            End If
            If (ItemwisePrintSelection Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(ItemwisePrintSelection,String)
            End If
            If (WEmployee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(WEmployee,String)
            End If
            If (WLineDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(WLineDescription,String)
            End If
            If (SummarizeItemsOnBarcodeScan Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(SummarizeItemsOnBarcodeScan,String)
            End If
            If (WStockLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(WStockLocation,String)
            End If
            If (WPicture Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(WPicture,String)
            End If
            If (WAverageCost Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(WAverageCost,String)
            End If
            If (WLandingCost Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(WLandingCost,String)
            End If
            If (WLastCost Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(WLastCost,String)
            End If
            If (CompulsoryEmployeeSelect Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(CompulsoryEmployeeSelect,String)
            End If
            If (WSearchAvgCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WSearchAvgCost")
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(WSearchAvgCost,String)
            End If
            If (WSearchLandedCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WSearchLandedCost")
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(WSearchLandedCost,String)
            End If
            If (WSearchLastPCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WSearchLastPCost")
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(WSearchLastPCost,String)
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
