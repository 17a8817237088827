Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemHeadTblDataTable
        Inherits Global.System.Data.TypedTableBase(Of ItemHeadTblRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnItemName = New Global.System.Data.DataColumn("ItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName)
            Me.columnItemNameOthLang = New Global.System.Data.DataColumn("ItemNameOthLang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNameOthLang)
            Me.columnItemCode = New Global.System.Data.DataColumn("ItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCode)
            Me.columnItemBarcode = New Global.System.Data.DataColumn("ItemBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemBarcode)
            Me.columnItemMode = New Global.System.Data.DataColumn("ItemMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemMode)
            Me.columnItemUnit = New Global.System.Data.DataColumn("ItemUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemUnit)
            Me.columnItemUnitConv = New Global.System.Data.DataColumn("ItemUnitConv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemUnitConv)
            Me.columnItemCategory = New Global.System.Data.DataColumn("ItemCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCategory)
            Me.columnItemManufacturer = New Global.System.Data.DataColumn("ItemManufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemManufacturer)
            Me.columnItemRack = New Global.System.Data.DataColumn("ItemRack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRack)
            Me.columnItemCostRate = New Global.System.Data.DataColumn("ItemCostRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCostRate)
            Me.columnItemSaleRate = New Global.System.Data.DataColumn("ItemSaleRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSaleRate)
            Me.columnItemWholesaleRate = New Global.System.Data.DataColumn("ItemWholesaleRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemWholesaleRate)
            Me.columnItemMRPRate = New Global.System.Data.DataColumn("ItemMRPRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemMRPRate)
            Me.columnItemTAXClass = New Global.System.Data.DataColumn("ItemTAXClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTAXClass)
            Me.columnItemTotalVatPer = New Global.System.Data.DataColumn("ItemTotalVatPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalVatPer)
            Me.columnItemPurchaseVatPer = New Global.System.Data.DataColumn("ItemPurchaseVatPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemPurchaseVatPer)
            Me.columnItemSalesVatPer = New Global.System.Data.DataColumn("ItemSalesVatPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSalesVatPer)
            Me.columnItemSGSTPer = New Global.System.Data.DataColumn("ItemSGSTPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSGSTPer)
            Me.columnItemCGSTPer = New Global.System.Data.DataColumn("ItemCGSTPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCGSTPer)
            Me.columnItemIGSTPer = New Global.System.Data.DataColumn("ItemIGSTPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIGSTPer)
            Me.columnItemCESSPer = New Global.System.Data.DataColumn("ItemCESSPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCESSPer)
            Me.columnItemImage = New Global.System.Data.DataColumn("ItemImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemImage)
            Me.columnItemDescription = New Global.System.Data.DataColumn("ItemDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDescription)
            Me.columnItemReOrderLevel = New Global.System.Data.DataColumn("ItemReOrderLevel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemReOrderLevel)
            Me.columnItemDeActive = New Global.System.Data.DataColumn("ItemDeActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDeActive)
            Me.columnItemDiscountPer = New Global.System.Data.DataColumn("ItemDiscountPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountPer)
            Me.columnItemFollowUp = New Global.System.Data.DataColumn("ItemFollowUp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemFollowUp)
            Me.columnItemBatchStatus = New Global.System.Data.DataColumn("ItemBatchStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemBatchStatus)
            Me.columnItemAvailableQty = New Global.System.Data.DataColumn("ItemAvailableQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAvailableQty)
            Me.columnItemStockValue = New Global.System.Data.DataColumn("ItemStockValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemStockValue)
            Me.columnItemWarranty = New Global.System.Data.DataColumn("ItemWarranty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemWarranty)
            Me.columnItemCountryOfOrigin = New Global.System.Data.DataColumn("ItemCountryOfOrigin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCountryOfOrigin)
            Me.columnItemMinMaxStatus = New Global.System.Data.DataColumn("ItemMinMaxStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemMinMaxStatus)
            Me.columnItemMinRate = New Global.System.Data.DataColumn("ItemMinRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemMinRate)
            Me.columnItemMaxRate = New Global.System.Data.DataColumn("ItemMaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemMaxRate)
            Me.columnReOrderCalc = New Global.System.Data.DataColumn("ReOrderCalc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReOrderCalc)
            Me.columnStockIN = New Global.System.Data.DataColumn("StockIN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIN)
            Me.columnStockOUT = New Global.System.Data.DataColumn("StockOUT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockOUT)
            Me.columnItemSection = New Global.System.Data.DataColumn("ItemSection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSection)
            Me.columnItemServiceReminder = New Global.System.Data.DataColumn("ItemServiceReminder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemServiceReminder)
            Me.columnItemServiceRemindDays = New Global.System.Data.DataColumn("ItemServiceRemindDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemServiceRemindDays)
            Me.columnItemDueTittle = New Global.System.Data.DataColumn("ItemDueTittle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDueTittle)
            Me.columnPriceList01 = New Global.System.Data.DataColumn("PriceList01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceList01)
            Me.columnPriceList02 = New Global.System.Data.DataColumn("PriceList02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceList02)
            Me.columnPriceList03 = New Global.System.Data.DataColumn("PriceList03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceList03)
            Me.columnPriceList04 = New Global.System.Data.DataColumn("PriceList04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceList04)
            Me.columnPriceList05 = New Global.System.Data.DataColumn("PriceList05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceList05)
            Me.columnItemRetailPlusTax = New Global.System.Data.DataColumn("ItemRetailPlusTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRetailPlusTax)
            Me.columnItemContinuation = New Global.System.Data.DataColumn("ItemContinuation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemContinuation)
            Me.columnProductionDate = New Global.System.Data.DataColumn("ProductionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductionDate)
            Me.columnExpiryDate = New Global.System.Data.DataColumn("ExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryDate)
            Me.columnItemAddons = New Global.System.Data.DataColumn("ItemAddons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAddons)
            Me.columnItemAnywareSearch = New Global.System.Data.DataColumn("ItemAnywareSearch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAnywareSearch)
            Me.columnItemSupplier = New Global.System.Data.DataColumn("ItemSupplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSupplier)
            Me.columnItemRebatePer = New Global.System.Data.DataColumn("ItemRebatePer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRebatePer)
            Me.columnItemLastCost = New Global.System.Data.DataColumn("ItemLastCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLastCost)
            Me.columnItemAverageCost = New Global.System.Data.DataColumn("ItemAverageCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAverageCost)
            Me.columnItemLandingCost = New Global.System.Data.DataColumn("ItemLandingCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLandingCost)
            Me.columnFakeCost = New Global.System.Data.DataColumn("FakeCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakeCost)
            Me.columnItemSort = New Global.System.Data.DataColumn("ItemSort", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSort)
            Me.columnOpeningInQty = New Global.System.Data.DataColumn("OpeningInQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningInQty)
            Me.columnOpeningOutQty = New Global.System.Data.DataColumn("OpeningOutQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningOutQty)
            Me.columnOpeningQty = New Global.System.Data.DataColumn("OpeningQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningQty)
            Me.columnOpeningInValue = New Global.System.Data.DataColumn("OpeningInValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningInValue)
            Me.columnOpeningOutValue = New Global.System.Data.DataColumn("OpeningOutValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningOutValue)
            Me.columnOpeningValue = New Global.System.Data.DataColumn("OpeningValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningValue)
            Me.columnCurrentPeriodInQty = New Global.System.Data.DataColumn("CurrentPeriodInQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentPeriodInQty)
            Me.columnCurrentPeriodOutQty = New Global.System.Data.DataColumn("CurrentPeriodOutQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentPeriodOutQty)
            Me.columnCurrentPeriodQty = New Global.System.Data.DataColumn("CurrentPeriodQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentPeriodQty)
            Me.columnCurrentPeriodInValue = New Global.System.Data.DataColumn("CurrentPeriodInValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentPeriodInValue)
            Me.columnCurrentPeriodOutValue = New Global.System.Data.DataColumn("CurrentPeriodOutValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentPeriodOutValue)
            Me.columnCurrentPeriodValue = New Global.System.Data.DataColumn("CurrentPeriodValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentPeriodValue)
            Me.columnTotalInQty = New Global.System.Data.DataColumn("TotalInQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalInQty)
            Me.columnTotalOutQty = New Global.System.Data.DataColumn("TotalOutQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalOutQty)
            Me.columnTotalQty = New Global.System.Data.DataColumn("TotalQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalQty)
            Me.columnTotalInValue = New Global.System.Data.DataColumn("TotalInValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalInValue)
            Me.columnTotalOutValue = New Global.System.Data.DataColumn("TotalOutValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalOutValue)
            Me.columnTotalValue = New Global.System.Data.DataColumn("TotalValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalValue)
            Me.columnOpeningPendingInQty = New Global.System.Data.DataColumn("OpeningPendingInQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningPendingInQty)
            Me.columnOpeningPendingOutQty = New Global.System.Data.DataColumn("OpeningPendingOutQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningPendingOutQty)
            Me.columnOpeningPendingQty = New Global.System.Data.DataColumn("OpeningPendingQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningPendingQty)
            Me.columnOpeningPendingInValue = New Global.System.Data.DataColumn("OpeningPendingInValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningPendingInValue)
            Me.columnOpeningPendingOutValue = New Global.System.Data.DataColumn("OpeningPendingOutValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningPendingOutValue)
            Me.columnOpeningPendingValue = New Global.System.Data.DataColumn("OpeningPendingValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningPendingValue)
            Me.columnCurrentPeriodPendingInQty = New Global.System.Data.DataColumn("CurrentPeriodPendingInQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentPeriodPendingInQty)
            Me.columnCurrentPeriodPendingOutQty = New Global.System.Data.DataColumn("CurrentPeriodPendingOutQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentPeriodPendingOutQty)
            Me.columnCurrentPeriodPendingQty = New Global.System.Data.DataColumn("CurrentPeriodPendingQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentPeriodPendingQty)
            Me.columnCurrentPeriodPendingInValue = New Global.System.Data.DataColumn("CurrentPeriodPendingInValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentPeriodPendingInValue)
            Me.columnCurrentPeriodPendingOutValue = New Global.System.Data.DataColumn("CurrentPeriodPendingOutValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentPeriodPendingOutValue)
            Me.columnCurrentPeriodPendingValue = New Global.System.Data.DataColumn("CurrentPeriodPendingValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentPeriodPendingValue)
            Me.columnTotalPendingInQty = New Global.System.Data.DataColumn("TotalPendingInQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPendingInQty)
            Me.columnTotalPendingOutQty = New Global.System.Data.DataColumn("TotalPendingOutQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPendingOutQty)
            Me.columnTotalPendingQty = New Global.System.Data.DataColumn("TotalPendingQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPendingQty)
            Me.columnTotalPendingInValue = New Global.System.Data.DataColumn("TotalPendingInValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPendingInValue)
            Me.columnTotalPendingOutValue = New Global.System.Data.DataColumn("TotalPendingOutValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPendingOutValue)
            Me.columnTotalPendingValue = New Global.System.Data.DataColumn("TotalPendingValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPendingValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnItemID}, true))
            Me.columnItemID.AutoIncrement = true
            Me.columnItemID.AutoIncrementSeed = -1
            Me.columnItemID.AutoIncrementStep = -1
            Me.columnItemID.AllowDBNull = false
            Me.columnItemID.ReadOnly = true
            Me.columnItemID.Unique = true
            Me.columnItemName.MaxLength = 2147483647
            Me.columnItemNameOthLang.MaxLength = 2147483647
            Me.columnItemCode.MaxLength = 100
            Me.columnItemBarcode.MaxLength = 100
            Me.columnItemMode.MaxLength = 50
            Me.columnItemUnit.MaxLength = 50
            Me.columnItemUnitConv.MaxLength = 50
            Me.columnItemCategory.MaxLength = 50
            Me.columnItemManufacturer.MaxLength = 50
            Me.columnItemRack.MaxLength = 50
            Me.columnItemTAXClass.MaxLength = 50
            Me.columnItemDescription.MaxLength = 2147483647
            Me.columnItemDeActive.MaxLength = 50
            Me.columnItemFollowUp.MaxLength = 50
            Me.columnItemBatchStatus.MaxLength = 50
            Me.columnItemWarranty.MaxLength = 100
            Me.columnItemCountryOfOrigin.MaxLength = 100
            Me.columnItemMinMaxStatus.MaxLength = 50
            Me.columnReOrderCalc.MaxLength = 100
            Me.columnItemSection.MaxLength = 50
            Me.columnItemServiceReminder.MaxLength = 50
            Me.columnItemServiceRemindDays.MaxLength = 50
            Me.columnItemDueTittle.MaxLength = 50
            Me.columnItemContinuation.MaxLength = 50
            Me.columnItemAddons.MaxLength = 50
            Me.columnItemAnywareSearch.MaxLength = 2147483647
            Me.columnItemSupplier.MaxLength = 250
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewItemHeadTblRow() As ItemHeadTblRow
            Return CType(Me.NewRow,ItemHeadTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItemHeadTblRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItemHeadTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ItemHeadTblRowChanged(Me, New ItemHeadTblRowChangeEvent(CType(e.Row,ItemHeadTblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ItemHeadTblRowChanging(Me, New ItemHeadTblRowChangeEvent(CType(e.Row,ItemHeadTblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ItemHeadTblRowDeleted(Me, New ItemHeadTblRowChangeEvent(CType(e.Row,ItemHeadTblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ItemHeadTblRowDeleting(Me, New ItemHeadTblRowChangeEvent(CType(e.Row,ItemHeadTblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveItemHeadTblRow(ByVal row As ItemHeadTblRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DordaFenDBDataSet = New DordaFenDBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ItemHeadTblDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
