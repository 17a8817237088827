Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemHeadTblDataTable
        Inherits Global.System.Data.TypedTableBase(Of ItemHeadTblRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ItemHeadTblRowDeleting As ItemHeadTblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ItemHeadTblRowDeleted As ItemHeadTblRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddItemHeadTblRow(ByVal row As ItemHeadTblRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddItemHeadTblRow( _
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
                    ByVal ItemCostRate As Decimal,  _
                    ByVal ItemSaleRate As Decimal,  _
                    ByVal ItemWholesaleRate As Decimal,  _
                    ByVal ItemMRPRate As Decimal,  _
                    ByVal ItemTAXClass As String,  _
                    ByVal ItemTotalVatPer As Decimal,  _
                    ByVal ItemPurchaseVatPer As Decimal,  _
                    ByVal ItemSalesVatPer As Decimal,  _
                    ByVal ItemSGSTPer As Decimal,  _
                    ByVal ItemCGSTPer As Decimal,  _
                    ByVal ItemIGSTPer As Decimal,  _
                    ByVal ItemCESSPer As Decimal,  _
                    ByVal ItemImage() As Byte,  _
                    ByVal ItemDescription As String,  _
                    ByVal ItemReOrderLevel As Decimal,  _
                    ByVal ItemDeActive As String,  _
                    ByVal ItemDiscountPer As Decimal,  _
                    ByVal ItemFollowUp As String,  _
                    ByVal ItemBatchStatus As String,  _
                    ByVal ItemAvailableQty As Decimal,  _
                    ByVal ItemStockValue As Decimal,  _
                    ByVal ItemWarranty As String,  _
                    ByVal ItemCountryOfOrigin As String,  _
                    ByVal ItemMinMaxStatus As String,  _
                    ByVal ItemMinRate As Decimal,  _
                    ByVal ItemMaxRate As Decimal,  _
                    ByVal ReOrderCalc As String,  _
                    ByVal StockIN As Decimal,  _
                    ByVal StockOUT As Decimal,  _
                    ByVal ItemSection As String,  _
                    ByVal ItemServiceReminder As String,  _
                    ByVal ItemServiceRemindDays As String,  _
                    ByVal ItemDueTittle As String,  _
                    ByVal PriceList01 As Decimal,  _
                    ByVal PriceList02 As Decimal,  _
                    ByVal PriceList03 As Decimal,  _
                    ByVal PriceList04 As Decimal,  _
                    ByVal PriceList05 As Decimal,  _
                    ByVal ItemRetailPlusTax As Decimal,  _
                    ByVal ItemContinuation As String,  _
                    ByVal ProductionDate As Date,  _
                    ByVal ExpiryDate As Date,  _
                    ByVal ItemAddons As String,  _
                    ByVal ItemAnywareSearch As String,  _
                    ByVal ItemSupplier As String,  _
                    ByVal ItemRebatePer As Decimal,  _
                    ByVal ItemLastCost As Decimal,  _
                    ByVal ItemAverageCost As Decimal,  _
                    ByVal ItemLandingCost As Decimal,  _
                    ByVal FakeCost As Decimal,  _
                    ByVal ItemSort As Decimal,  _
                    ByVal OpeningInQty As Decimal,  _
                    ByVal OpeningOutQty As Decimal,  _
                    ByVal OpeningQty As Decimal,  _
                    ByVal OpeningInValue As Decimal,  _
                    ByVal OpeningOutValue As Decimal,  _
                    ByVal OpeningValue As Decimal,  _
                    ByVal CurrentPeriodInQty As Decimal,  _
                    ByVal CurrentPeriodOutQty As Decimal,  _
                    ByVal CurrentPeriodQty As Decimal,  _
                    ByVal CurrentPeriodInValue As Decimal,  _
                    ByVal CurrentPeriodOutValue As Decimal,  _
                    ByVal CurrentPeriodValue As Decimal,  _
                    ByVal TotalInQty As Decimal,  _
                    ByVal TotalOutQty As Decimal,  _
                    ByVal TotalQty As Decimal,  _
                    ByVal TotalInValue As Decimal,  _
                    ByVal TotalOutValue As Decimal,  _
                    ByVal TotalValue As Decimal,  _
                    ByVal OpeningPendingInQty As Decimal,  _
                    ByVal OpeningPendingOutQty As Decimal,  _
                    ByVal OpeningPendingQty As Decimal,  _
                    ByVal OpeningPendingInValue As Decimal,  _
                    ByVal OpeningPendingOutValue As Decimal,  _
                    ByVal OpeningPendingValue As Decimal,  _
                    ByVal CurrentPeriodPendingInQty As Decimal,  _
                    ByVal CurrentPeriodPendingOutQty As Decimal,  _
                    ByVal CurrentPeriodPendingQty As Decimal,  _
                    ByVal CurrentPeriodPendingInValue As Decimal,  _
                    ByVal CurrentPeriodPendingOutValue As Decimal,  _
                    ByVal CurrentPeriodPendingValue As Decimal,  _
                    ByVal TotalPendingInQty As Decimal,  _
                    ByVal TotalPendingOutQty As Decimal,  _
                    ByVal TotalPendingQty As Decimal,  _
                    ByVal TotalPendingInValue As Decimal,  _
                    ByVal TotalPendingOutValue As Decimal,  _
                    ByVal TotalPendingValue As Decimal) As ItemHeadTblRow
            Dim rowItemHeadTblRow As ItemHeadTblRow = CType(Me.NewRow,ItemHeadTblRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchaseVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, ItemImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemFollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCountryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN, StockOUT, ItemSection, ItemServiceReminder, ItemServiceRemindDays, ItemDueTittle, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailPlusTax, ItemContinuation, ProductionDate, ExpiryDate, ItemAddons, ItemAnywareSearch, ItemSupplier, ItemRebatePer, ItemLastCost, ItemAverageCost, ItemLandingCost, FakeCost, ItemSort, OpeningInQty, OpeningOutQty, OpeningQty, OpeningInValue, OpeningOutValue, OpeningValue, CurrentPeriodInQty, CurrentPeriodOutQty, CurrentPeriodQty, CurrentPeriodInValue, CurrentPeriodOutValue, CurrentPeriodValue, TotalInQty, TotalOutQty, TotalQty, TotalInValue, TotalOutValue, TotalValue, OpeningPendingInQty, OpeningPendingOutQty, OpeningPendingQty, OpeningPendingInValue, OpeningPendingOutValue, OpeningPendingValue, CurrentPeriodPendingInQty, CurrentPeriodPendingOutQty, CurrentPeriodPendingQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutValue, CurrentPeriodPendingValue, TotalPendingInQty, TotalPendingOutQty, TotalPendingQty, TotalPendingInValue, TotalPendingOutValue, TotalPendingValue}
            rowItemHeadTblRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItemHeadTblRow)
            Return rowItemHeadTblRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByItemID(ByVal ItemID As Integer) As ItemHeadTblRow
            Return CType(Me.Rows.Find(New Object() {ItemID}),ItemHeadTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItemHeadTblDataTable = CType(MyBase.Clone,ItemHeadTblDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItemHeadTblDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnItemName = MyBase.Columns("ItemName")
            Me.columnItemNameOthLang = MyBase.Columns("ItemNameOthLang")
            Me.columnItemCode = MyBase.Columns("ItemCode")
            Me.columnItemBarcode = MyBase.Columns("ItemBarcode")
            Me.columnItemMode = MyBase.Columns("ItemMode")
            Me.columnItemUnit = MyBase.Columns("ItemUnit")
            Me.columnItemUnitConv = MyBase.Columns("ItemUnitConv")
            Me.columnItemCategory = MyBase.Columns("ItemCategory")
            Me.columnItemManufacturer = MyBase.Columns("ItemManufacturer")
            Me.columnItemRack = MyBase.Columns("ItemRack")
            Me.columnItemCostRate = MyBase.Columns("ItemCostRate")
            Me.columnItemSaleRate = MyBase.Columns("ItemSaleRate")
            Me.columnItemWholesaleRate = MyBase.Columns("ItemWholesaleRate")
            Me.columnItemMRPRate = MyBase.Columns("ItemMRPRate")
            Me.columnItemTAXClass = MyBase.Columns("ItemTAXClass")
            Me.columnItemTotalVatPer = MyBase.Columns("ItemTotalVatPer")
            Me.columnItemPurchaseVatPer = MyBase.Columns("ItemPurchaseVatPer")
            Me.columnItemSalesVatPer = MyBase.Columns("ItemSalesVatPer")
            Me.columnItemSGSTPer = MyBase.Columns("ItemSGSTPer")
            Me.columnItemCGSTPer = MyBase.Columns("ItemCGSTPer")
            Me.columnItemIGSTPer = MyBase.Columns("ItemIGSTPer")
            Me.columnItemCESSPer = MyBase.Columns("ItemCESSPer")
            Me.columnItemImage = MyBase.Columns("ItemImage")
            Me.columnItemDescription = MyBase.Columns("ItemDescription")
            Me.columnItemReOrderLevel = MyBase.Columns("ItemReOrderLevel")
            Me.columnItemDeActive = MyBase.Columns("ItemDeActive")
            Me.columnItemDiscountPer = MyBase.Columns("ItemDiscountPer")
            Me.columnItemFollowUp = MyBase.Columns("ItemFollowUp")
            Me.columnItemBatchStatus = MyBase.Columns("ItemBatchStatus")
            Me.columnItemAvailableQty = MyBase.Columns("ItemAvailableQty")
            Me.columnItemStockValue = MyBase.Columns("ItemStockValue")
            Me.columnItemWarranty = MyBase.Columns("ItemWarranty")
            Me.columnItemCountryOfOrigin = MyBase.Columns("ItemCountryOfOrigin")
            Me.columnItemMinMaxStatus = MyBase.Columns("ItemMinMaxStatus")
            Me.columnItemMinRate = MyBase.Columns("ItemMinRate")
            Me.columnItemMaxRate = MyBase.Columns("ItemMaxRate")
            Me.columnReOrderCalc = MyBase.Columns("ReOrderCalc")
            Me.columnStockIN = MyBase.Columns("StockIN")
            Me.columnStockOUT = MyBase.Columns("StockOUT")
            Me.columnItemSection = MyBase.Columns("ItemSection")
            Me.columnItemServiceReminder = MyBase.Columns("ItemServiceReminder")
            Me.columnItemServiceRemindDays = MyBase.Columns("ItemServiceRemindDays")
            Me.columnItemDueTittle = MyBase.Columns("ItemDueTittle")
            Me.columnPriceList01 = MyBase.Columns("PriceList01")
            Me.columnPriceList02 = MyBase.Columns("PriceList02")
            Me.columnPriceList03 = MyBase.Columns("PriceList03")
            Me.columnPriceList04 = MyBase.Columns("PriceList04")
            Me.columnPriceList05 = MyBase.Columns("PriceList05")
            Me.columnItemRetailPlusTax = MyBase.Columns("ItemRetailPlusTax")
            Me.columnItemContinuation = MyBase.Columns("ItemContinuation")
            Me.columnProductionDate = MyBase.Columns("ProductionDate")
            Me.columnExpiryDate = MyBase.Columns("ExpiryDate")
            Me.columnItemAddons = MyBase.Columns("ItemAddons")
            Me.columnItemAnywareSearch = MyBase.Columns("ItemAnywareSearch")
            Me.columnItemSupplier = MyBase.Columns("ItemSupplier")
            Me.columnItemRebatePer = MyBase.Columns("ItemRebatePer")
            Me.columnItemLastCost = MyBase.Columns("ItemLastCost")
            Me.columnItemAverageCost = MyBase.Columns("ItemAverageCost")
            Me.columnItemLandingCost = MyBase.Columns("ItemLandingCost")
            Me.columnFakeCost = MyBase.Columns("FakeCost")
            Me.columnItemSort = MyBase.Columns("ItemSort")
            Me.columnOpeningInQty = MyBase.Columns("OpeningInQty")
            Me.columnOpeningOutQty = MyBase.Columns("OpeningOutQty")
            Me.columnOpeningQty = MyBase.Columns("OpeningQty")
            Me.columnOpeningInValue = MyBase.Columns("OpeningInValue")
            Me.columnOpeningOutValue = MyBase.Columns("OpeningOutValue")
            Me.columnOpeningValue = MyBase.Columns("OpeningValue")
            Me.columnCurrentPeriodInQty = MyBase.Columns("CurrentPeriodInQty")
            Me.columnCurrentPeriodOutQty = MyBase.Columns("CurrentPeriodOutQty")
            Me.columnCurrentPeriodQty = MyBase.Columns("CurrentPeriodQty")
            Me.columnCurrentPeriodInValue = MyBase.Columns("CurrentPeriodInValue")
            Me.columnCurrentPeriodOutValue = MyBase.Columns("CurrentPeriodOutValue")
            Me.columnCurrentPeriodValue = MyBase.Columns("CurrentPeriodValue")
            Me.columnTotalInQty = MyBase.Columns("TotalInQty")
            Me.columnTotalOutQty = MyBase.Columns("TotalOutQty")
            Me.columnTotalQty = MyBase.Columns("TotalQty")
            Me.columnTotalInValue = MyBase.Columns("TotalInValue")
            Me.columnTotalOutValue = MyBase.Columns("TotalOutValue")
            Me.columnTotalValue = MyBase.Columns("TotalValue")
            Me.columnOpeningPendingInQty = MyBase.Columns("OpeningPendingInQty")
            Me.columnOpeningPendingOutQty = MyBase.Columns("OpeningPendingOutQty")
            Me.columnOpeningPendingQty = MyBase.Columns("OpeningPendingQty")
            Me.columnOpeningPendingInValue = MyBase.Columns("OpeningPendingInValue")
            Me.columnOpeningPendingOutValue = MyBase.Columns("OpeningPendingOutValue")
            Me.columnOpeningPendingValue = MyBase.Columns("OpeningPendingValue")
            Me.columnCurrentPeriodPendingInQty = MyBase.Columns("CurrentPeriodPendingInQty")
            Me.columnCurrentPeriodPendingOutQty = MyBase.Columns("CurrentPeriodPendingOutQty")
            Me.columnCurrentPeriodPendingQty = MyBase.Columns("CurrentPeriodPendingQty")
            Me.columnCurrentPeriodPendingInValue = MyBase.Columns("CurrentPeriodPendingInValue")
            Me.columnCurrentPeriodPendingOutValue = MyBase.Columns("CurrentPeriodPendingOutValue")
            Me.columnCurrentPeriodPendingValue = MyBase.Columns("CurrentPeriodPendingValue")
            Me.columnTotalPendingInQty = MyBase.Columns("TotalPendingInQty")
            Me.columnTotalPendingOutQty = MyBase.Columns("TotalPendingOutQty")
            Me.columnTotalPendingQty = MyBase.Columns("TotalPendingQty")
            Me.columnTotalPendingInValue = MyBase.Columns("TotalPendingInValue")
            Me.columnTotalPendingOutValue = MyBase.Columns("TotalPendingOutValue")
            Me.columnTotalPendingValue = MyBase.Columns("TotalPendingValue")
        End Sub
        
    End Class
    
End Class
