Option Strict Off
Option Explicit On

Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class ItemHeadTblTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal ItemName As String,  _
                    ByVal ItemNameOthLang As String,  _
                    ByVal ItemCode As String,  _
                    ByVal ItemBarcode As String,  _
                    ByVal ItemMode As String,  _
                    ByVal ItemUnit As String,  _
                    ByVal ItemUnitConv As String,  _
                    ByVal ItemCategory As String,  _
                    ByVal ItemManufacturer As String,  _
                    ByVal ItemRack As String,  _
                    ByVal ItemCostRate As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemSaleRate As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemWholesaleRate As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemMRPRate As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemTAXClass As String,  _
                    ByVal ItemTotalVatPer As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemPurchaseVatPer As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemSalesVatPer As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemSGSTPer As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemCGSTPer As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemIGSTPer As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemCESSPer As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemImage() As Byte,  _
                    ByVal ItemDescription As String,  _
                    ByVal ItemReOrderLevel As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemDeActive As String,  _
                    ByVal ItemDiscountPer As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemFollowUp As String,  _
                    ByVal ItemBatchStatus As String,  _
                    ByVal ItemAvailableQty As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemStockValue As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemWarranty As String,  _
                    ByVal ItemCountryOfOrigin As String,  _
                    ByVal ItemMinMaxStatus As String,  _
                    ByVal ItemMinRate As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemMaxRate As Global.System.Nullable(Of Decimal),  _
                    ByVal ReOrderCalc As String,  _
                    ByVal StockIN As Global.System.Nullable(Of Decimal),  _
                    ByVal StockOUT As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemSection As String,  _
                    ByVal ItemServiceRemindDays As String,  _
                    ByVal ItemServiceReminder As String,  _
                    ByVal ItemDueTittle As String,  _
                    ByVal PriceList01 As Global.System.Nullable(Of Decimal),  _
                    ByVal PriceList02 As Global.System.Nullable(Of Decimal),  _
                    ByVal PriceList03 As Global.System.Nullable(Of Decimal),  _
                    ByVal PriceList04 As Global.System.Nullable(Of Decimal),  _
                    ByVal PriceList05 As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemRetailPlusTax As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemContinuation As String,  _
                    ByVal ExpiryDate As Global.System.Nullable(Of Date),  _
                    ByVal ProductionDate As Global.System.Nullable(Of Date),  _
                    ByVal ItemAddons As String,  _
                    ByVal ItemAnywareSearch As String,  _
                    ByVal ItemRebatePer As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemSupplier As String,  _
                    ByVal ItemAverageCost As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemLandingCost As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemLastCost As Global.System.Nullable(Of Decimal),  _
                    ByVal FakeCost As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemSort As Global.System.Nullable(Of Decimal),  _
                    ByVal CurrentPeriodInQty As Global.System.Nullable(Of Decimal),  _
                    ByVal CurrentPeriodInValue As Global.System.Nullable(Of Decimal),  _
                    ByVal CurrentPeriodOutQty As Global.System.Nullable(Of Decimal),  _
                    ByVal CurrentPeriodOutValue As Global.System.Nullable(Of Decimal),  _
                    ByVal CurrentPeriodQty As Global.System.Nullable(Of Decimal),  _
                    ByVal CurrentPeriodValue As Global.System.Nullable(Of Decimal),  _
                    ByVal OpeningInQty As Global.System.Nullable(Of Decimal),  _
                    ByVal OpeningInValue As Global.System.Nullable(Of Decimal),  _
                    ByVal OpeningOutQty As Global.System.Nullable(Of Decimal),  _
                    ByVal OpeningOutValue As Global.System.Nullable(Of Decimal),  _
                    ByVal OpeningQty As Global.System.Nullable(Of Decimal),  _
                    ByVal OpeningValue As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalInQty As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalInValue As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalOutQty As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalOutValue As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalQty As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalValue As Global.System.Nullable(Of Decimal),  _
                    ByVal CurrentPeriodPendingInQty As Global.System.Nullable(Of Decimal),  _
                    ByVal CurrentPeriodPendingInValue As Global.System.Nullable(Of Decimal),  _
                    ByVal CurrentPeriodPendingOutQty As Global.System.Nullable(Of Decimal),  _
                    ByVal CurrentPeriodPendingOutValue As Global.System.Nullable(Of Decimal),  _
                    ByVal CurrentPeriodPendingQty As Global.System.Nullable(Of Decimal),  _
                    ByVal CurrentPeriodPendingValue As Global.System.Nullable(Of Decimal),  _
                    ByVal OpeningPendingInQty As Global.System.Nullable(Of Decimal),  _
                    ByVal OpeningPendingInValue As Global.System.Nullable(Of Decimal),  _
                    ByVal OpeningPendingOutQty As Global.System.Nullable(Of Decimal),  _
                    ByVal OpeningPendingOutValue As Global.System.Nullable(Of Decimal),  _
                    ByVal OpeningPendingQty As Global.System.Nullable(Of Decimal),  _
                    ByVal OpeningPendingValue As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalPendingInQty As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalPendingInValue As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalPendingOutQty As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalPendingOutValue As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalPendingQty As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalPendingValue As Global.System.Nullable(Of Decimal)) As Integer
            If (ItemName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ItemName,String)
            End If
            If (ItemNameOthLang Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ItemNameOthLang,String)
            End If
            If (ItemCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ItemCode,String)
            End If
            If (ItemBarcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ItemBarcode,String)
            End If
            If (ItemMode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ItemMode,String)
            End If
            If (ItemUnit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ItemUnit,String)
            End If
            If (ItemUnitConv Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ItemUnitConv,String)
            End If
            If (ItemCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ItemCategory,String)
            End If
            If (ItemManufacturer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ItemManufacturer,String)
            End If
            If (ItemRack Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ItemRack,String)
            End If
            If (ItemCostRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ItemCostRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (ItemSaleRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ItemSaleRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ItemWholesaleRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ItemWholesaleRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ItemMRPRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ItemMRPRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ItemTAXClass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ItemTAXClass,String)
            End If
            If (ItemTotalVatPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ItemTotalVatPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (ItemPurchaseVatPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ItemPurchaseVatPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ItemSalesVatPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ItemSalesVatPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ItemSGSTPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ItemSGSTPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ItemCGSTPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ItemCGSTPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ItemIGSTPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ItemIGSTPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ItemCESSPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ItemCESSPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ItemImage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(ItemImage,Byte())
            End If
            If (ItemDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ItemDescription,String)
            End If
            If (ItemReOrderLevel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ItemReOrderLevel.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ItemDeActive Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ItemDeActive,String)
            End If
            If (ItemDiscountPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(ItemDiscountPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ItemFollowUp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ItemFollowUp,String)
            End If
            If (ItemBatchStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ItemBatchStatus,String)
            End If
            If (ItemAvailableQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ItemAvailableQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (ItemStockValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ItemStockValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ItemWarranty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ItemWarranty,String)
            End If
            If (ItemCountryOfOrigin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ItemCountryOfOrigin,String)
            End If
            If (ItemMinMaxStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ItemMinMaxStatus,String)
            End If
            If (ItemMinRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ItemMinRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ItemMaxRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ItemMaxRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ReOrderCalc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ReOrderCalc,String)
            End If
            If (StockIN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(StockIN.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (StockOUT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(StockOUT.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ItemSection Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ItemSection,String)
            End If
            If (ItemServiceRemindDays Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ItemServiceRemindDays,String)
            End If
            If (ItemServiceReminder Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ItemServiceReminder,String)
            End If
            If (ItemDueTittle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(ItemDueTittle,String)
            End If
            If (PriceList01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(PriceList01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (PriceList02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(PriceList02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (PriceList03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(PriceList03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (PriceList04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(PriceList04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PriceList05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(PriceList05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ItemRetailPlusTax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ItemRetailPlusTax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (ItemContinuation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(ItemContinuation,String)
            End If
            If (ExpiryDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(ExpiryDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ProductionDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ProductionDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ItemAddons Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ItemAddons,String)
            End If
            If (ItemAnywareSearch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(ItemAnywareSearch,String)
            End If
            If (ItemRebatePer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(ItemRebatePer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ItemSupplier Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(ItemSupplier,String)
            End If
            If (ItemAverageCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(ItemAverageCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (ItemLandingCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ItemLandingCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ItemLastCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(ItemLastCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (FakeCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(FakeCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ItemSort.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ItemSort.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (CurrentPeriodInQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(CurrentPeriodInQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (CurrentPeriodInValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(CurrentPeriodInValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (CurrentPeriodOutQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(CurrentPeriodOutQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (CurrentPeriodOutValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(CurrentPeriodOutValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (CurrentPeriodQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(CurrentPeriodQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (CurrentPeriodValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(CurrentPeriodValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (OpeningInQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(OpeningInQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (OpeningInValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(OpeningInValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (OpeningOutQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(OpeningOutQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (OpeningOutValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(OpeningOutValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (OpeningQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(OpeningQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (OpeningValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(OpeningValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (TotalInQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(TotalInQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (TotalInValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(TotalInValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (TotalOutQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(TotalOutQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (TotalOutValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(TotalOutValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (TotalQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(TotalQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (TotalValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(TotalValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (CurrentPeriodPendingInQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(CurrentPeriodPendingInQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (CurrentPeriodPendingInValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(CurrentPeriodPendingInValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (CurrentPeriodPendingOutQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(CurrentPeriodPendingOutQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (CurrentPeriodPendingOutValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(CurrentPeriodPendingOutValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (CurrentPeriodPendingQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(CurrentPeriodPendingQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (CurrentPeriodPendingValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(CurrentPeriodPendingValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (OpeningPendingInQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(OpeningPendingInQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (OpeningPendingInValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(OpeningPendingInValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (OpeningPendingOutQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(OpeningPendingOutQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (OpeningPendingOutValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(OpeningPendingOutValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (OpeningPendingQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(OpeningPendingQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (OpeningPendingValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(OpeningPendingValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (TotalPendingInQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(TotalPendingInQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (TotalPendingInValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(TotalPendingInValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (TotalPendingOutQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(TotalPendingOutQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (TotalPendingOutValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(TotalPendingOutValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (TotalPendingQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(TotalPendingQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (TotalPendingValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(TotalPendingValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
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
