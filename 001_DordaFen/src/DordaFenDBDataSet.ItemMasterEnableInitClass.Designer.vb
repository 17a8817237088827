Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemMasterEnableDataTable
        Inherits Global.System.Data.TypedTableBase(Of ItemMasterEnableRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddItemMasterEnableRow(ByVal row As ItemMasterEnableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddItemMasterEnableRow( _
                    ByVal ItemName As String,  _
                    ByVal ItemNameOthLang As String,  _
                    ByVal ItemCode As String,  _
                    ByVal ItemBarcode As String,  _
                    ByVal ItemMode As String,  _
                    ByVal ItemUnit As String,  _
                    ByVal ItemCategory As String,  _
                    ByVal ItemManufacturer As String,  _
                    ByVal ItemRack As String,  _
                    ByVal ItemCostRate As String,  _
                    ByVal ItemSaleRate As String,  _
                    ByVal ItemWholesaleRate As String,  _
                    ByVal ItemMRPRate As String,  _
                    ByVal ItemTAXClass As String,  _
                    ByVal ItemDescription As String,  _
                    ByVal ItemReOrderLevel As String,  _
                    ByVal ItemBatchStatus As String,  _
                    ByVal ItemCountryOfOrigin As String,  _
                    ByVal ItemMinMaxStatus As String,  _
                    ByVal ItemMinRate As String,  _
                    ByVal ItemMaxRate As String,  _
                    ByVal ItemSection As String,  _
                    ByVal PriceList01 As String,  _
                    ByVal PriceList02 As String,  _
                    ByVal PriceList03 As String,  _
                    ByVal PriceList04 As String,  _
                    ByVal PriceList05 As String,  _
                    ByVal ItemRetailPlusTax As String,  _
                    ByVal ItemAddons As String,  _
                    ByVal ItemSupplier As String,  _
                    ByVal ItemRebatePer As String,  _
                    ByVal ItemLastCost As String,  _
                    ByVal ItemAverageCost As String,  _
                    ByVal ItemLandingCost As String) As ItemMasterEnableRow
            Dim rowItemMasterEnableRow As ItemMasterEnableRow = CType(Me.NewRow,ItemMasterEnableRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemDescription, ItemReOrderLevel, ItemBatchStatus, ItemCountryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ItemSection, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailPlusTax, ItemAddons, ItemSupplier, ItemRebatePer, ItemLastCost, ItemAverageCost, ItemLandingCost}
            rowItemMasterEnableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItemMasterEnableRow)
            Return rowItemMasterEnableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBySN(ByVal SN As Integer) As ItemMasterEnableRow
            Return CType(Me.Rows.Find(New Object() {SN}),ItemMasterEnableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItemMasterEnableDataTable = CType(MyBase.Clone,ItemMasterEnableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItemMasterEnableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSN = MyBase.Columns("SN")
            Me.columnItemName = MyBase.Columns("ItemName")
            Me.columnItemNameOthLang = MyBase.Columns("ItemNameOthLang")
            Me.columnItemCode = MyBase.Columns("ItemCode")
            Me.columnItemBarcode = MyBase.Columns("ItemBarcode")
            Me.columnItemMode = MyBase.Columns("ItemMode")
            Me.columnItemUnit = MyBase.Columns("ItemUnit")
            Me.columnItemCategory = MyBase.Columns("ItemCategory")
            Me.columnItemManufacturer = MyBase.Columns("ItemManufacturer")
            Me.columnItemRack = MyBase.Columns("ItemRack")
            Me.columnItemCostRate = MyBase.Columns("ItemCostRate")
            Me.columnItemSaleRate = MyBase.Columns("ItemSaleRate")
            Me.columnItemWholesaleRate = MyBase.Columns("ItemWholesaleRate")
            Me.columnItemMRPRate = MyBase.Columns("ItemMRPRate")
            Me.columnItemTAXClass = MyBase.Columns("ItemTAXClass")
            Me.columnItemDescription = MyBase.Columns("ItemDescription")
            Me.columnItemReOrderLevel = MyBase.Columns("ItemReOrderLevel")
            Me.columnItemBatchStatus = MyBase.Columns("ItemBatchStatus")
            Me.columnItemCountryOfOrigin = MyBase.Columns("ItemCountryOfOrigin")
            Me.columnItemMinMaxStatus = MyBase.Columns("ItemMinMaxStatus")
            Me.columnItemMinRate = MyBase.Columns("ItemMinRate")
            Me.columnItemMaxRate = MyBase.Columns("ItemMaxRate")
            Me.columnItemSection = MyBase.Columns("ItemSection")
            Me.columnPriceList01 = MyBase.Columns("PriceList01")
            Me.columnPriceList02 = MyBase.Columns("PriceList02")
            Me.columnPriceList03 = MyBase.Columns("PriceList03")
            Me.columnPriceList04 = MyBase.Columns("PriceList04")
            Me.columnPriceList05 = MyBase.Columns("PriceList05")
            Me.columnItemRetailPlusTax = MyBase.Columns("ItemRetailPlusTax")
            Me.columnItemAddons = MyBase.Columns("ItemAddons")
            Me.columnItemSupplier = MyBase.Columns("ItemSupplier")
            Me.columnItemRebatePer = MyBase.Columns("ItemRebatePer")
            Me.columnItemLastCost = MyBase.Columns("ItemLastCost")
            Me.columnItemAverageCost = MyBase.Columns("ItemAverageCost")
            Me.columnItemLandingCost = MyBase.Columns("ItemLandingCost")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSN = New Global.System.Data.DataColumn("SN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSN)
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
            Me.columnItemCategory = New Global.System.Data.DataColumn("ItemCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCategory)
            Me.columnItemManufacturer = New Global.System.Data.DataColumn("ItemManufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemManufacturer)
            Me.columnItemRack = New Global.System.Data.DataColumn("ItemRack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRack)
            Me.columnItemCostRate = New Global.System.Data.DataColumn("ItemCostRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCostRate)
            Me.columnItemSaleRate = New Global.System.Data.DataColumn("ItemSaleRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSaleRate)
            Me.columnItemWholesaleRate = New Global.System.Data.DataColumn("ItemWholesaleRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemWholesaleRate)
            Me.columnItemMRPRate = New Global.System.Data.DataColumn("ItemMRPRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemMRPRate)
            Me.columnItemTAXClass = New Global.System.Data.DataColumn("ItemTAXClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTAXClass)
            Me.columnItemDescription = New Global.System.Data.DataColumn("ItemDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDescription)
            Me.columnItemReOrderLevel = New Global.System.Data.DataColumn("ItemReOrderLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemReOrderLevel)
            Me.columnItemBatchStatus = New Global.System.Data.DataColumn("ItemBatchStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemBatchStatus)
            Me.columnItemCountryOfOrigin = New Global.System.Data.DataColumn("ItemCountryOfOrigin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCountryOfOrigin)
            Me.columnItemMinMaxStatus = New Global.System.Data.DataColumn("ItemMinMaxStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemMinMaxStatus)
            Me.columnItemMinRate = New Global.System.Data.DataColumn("ItemMinRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemMinRate)
            Me.columnItemMaxRate = New Global.System.Data.DataColumn("ItemMaxRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemMaxRate)
            Me.columnItemSection = New Global.System.Data.DataColumn("ItemSection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSection)
            Me.columnPriceList01 = New Global.System.Data.DataColumn("PriceList01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceList01)
            Me.columnPriceList02 = New Global.System.Data.DataColumn("PriceList02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceList02)
            Me.columnPriceList03 = New Global.System.Data.DataColumn("PriceList03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceList03)
            Me.columnPriceList04 = New Global.System.Data.DataColumn("PriceList04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceList04)
            Me.columnPriceList05 = New Global.System.Data.DataColumn("PriceList05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceList05)
            Me.columnItemRetailPlusTax = New Global.System.Data.DataColumn("ItemRetailPlusTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRetailPlusTax)
            Me.columnItemAddons = New Global.System.Data.DataColumn("ItemAddons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAddons)
            Me.columnItemSupplier = New Global.System.Data.DataColumn("ItemSupplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSupplier)
            Me.columnItemRebatePer = New Global.System.Data.DataColumn("ItemRebatePer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRebatePer)
            Me.columnItemLastCost = New Global.System.Data.DataColumn("ItemLastCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLastCost)
            Me.columnItemAverageCost = New Global.System.Data.DataColumn("ItemAverageCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAverageCost)
            Me.columnItemLandingCost = New Global.System.Data.DataColumn("ItemLandingCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLandingCost)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSN}, true))
            Me.columnSN.AutoIncrement = true
            Me.columnSN.AutoIncrementSeed = -1
            Me.columnSN.AutoIncrementStep = -1
            Me.columnSN.AllowDBNull = false
            Me.columnSN.ReadOnly = true
            Me.columnSN.Unique = true
            Me.columnItemName.AllowDBNull = false
            Me.columnItemName.MaxLength = 20
            Me.columnItemNameOthLang.AllowDBNull = false
            Me.columnItemNameOthLang.MaxLength = 20
            Me.columnItemCode.AllowDBNull = false
            Me.columnItemCode.MaxLength = 20
            Me.columnItemBarcode.AllowDBNull = false
            Me.columnItemBarcode.MaxLength = 20
            Me.columnItemMode.AllowDBNull = false
            Me.columnItemMode.MaxLength = 20
            Me.columnItemUnit.AllowDBNull = false
            Me.columnItemUnit.MaxLength = 20
            Me.columnItemCategory.AllowDBNull = false
            Me.columnItemCategory.MaxLength = 20
            Me.columnItemManufacturer.AllowDBNull = false
            Me.columnItemManufacturer.MaxLength = 20
            Me.columnItemRack.AllowDBNull = false
            Me.columnItemRack.MaxLength = 20
            Me.columnItemCostRate.AllowDBNull = false
            Me.columnItemCostRate.MaxLength = 20
            Me.columnItemSaleRate.AllowDBNull = false
            Me.columnItemSaleRate.MaxLength = 20
            Me.columnItemWholesaleRate.AllowDBNull = false
            Me.columnItemWholesaleRate.MaxLength = 20
            Me.columnItemMRPRate.AllowDBNull = false
            Me.columnItemMRPRate.MaxLength = 20
            Me.columnItemTAXClass.AllowDBNull = false
            Me.columnItemTAXClass.MaxLength = 20
            Me.columnItemDescription.AllowDBNull = false
            Me.columnItemDescription.MaxLength = 20
            Me.columnItemReOrderLevel.AllowDBNull = false
            Me.columnItemReOrderLevel.MaxLength = 20
            Me.columnItemBatchStatus.AllowDBNull = false
            Me.columnItemBatchStatus.MaxLength = 20
            Me.columnItemCountryOfOrigin.AllowDBNull = false
            Me.columnItemCountryOfOrigin.MaxLength = 20
            Me.columnItemMinMaxStatus.AllowDBNull = false
            Me.columnItemMinMaxStatus.MaxLength = 20
            Me.columnItemMinRate.AllowDBNull = false
            Me.columnItemMinRate.MaxLength = 20
            Me.columnItemMaxRate.AllowDBNull = false
            Me.columnItemMaxRate.MaxLength = 20
            Me.columnItemSection.AllowDBNull = false
            Me.columnItemSection.MaxLength = 20
            Me.columnPriceList01.AllowDBNull = false
            Me.columnPriceList01.MaxLength = 20
            Me.columnPriceList02.AllowDBNull = false
            Me.columnPriceList02.MaxLength = 20
            Me.columnPriceList03.AllowDBNull = false
            Me.columnPriceList03.MaxLength = 20
            Me.columnPriceList04.AllowDBNull = false
            Me.columnPriceList04.MaxLength = 20
            Me.columnPriceList05.AllowDBNull = false
            Me.columnPriceList05.MaxLength = 20
            Me.columnItemRetailPlusTax.AllowDBNull = false
            Me.columnItemRetailPlusTax.MaxLength = 20
            Me.columnItemAddons.AllowDBNull = false
            Me.columnItemAddons.MaxLength = 20
            Me.columnItemSupplier.AllowDBNull = false
            Me.columnItemSupplier.MaxLength = 20
            Me.columnItemRebatePer.AllowDBNull = false
            Me.columnItemRebatePer.MaxLength = 20
            Me.columnItemLastCost.AllowDBNull = false
            Me.columnItemLastCost.MaxLength = 20
            Me.columnItemAverageCost.AllowDBNull = false
            Me.columnItemAverageCost.MaxLength = 20
            Me.columnItemLandingCost.AllowDBNull = false
            Me.columnItemLandingCost.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewItemMasterEnableRow() As ItemMasterEnableRow
            Return CType(Me.NewRow,ItemMasterEnableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItemMasterEnableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItemMasterEnableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ItemMasterEnableRowChangedEvent) Is Nothing) Then
                RaiseEvent ItemMasterEnableRowChanged(Me, New ItemMasterEnableRowChangeEvent(CType(e.Row,ItemMasterEnableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ItemMasterEnableRowChangingEvent) Is Nothing) Then
                RaiseEvent ItemMasterEnableRowChanging(Me, New ItemMasterEnableRowChangeEvent(CType(e.Row,ItemMasterEnableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ItemMasterEnableRowDeletedEvent) Is Nothing) Then
                RaiseEvent ItemMasterEnableRowDeleted(Me, New ItemMasterEnableRowChangeEvent(CType(e.Row,ItemMasterEnableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ItemMasterEnableRowDeletingEvent) Is Nothing) Then
                RaiseEvent ItemMasterEnableRowDeleting(Me, New ItemMasterEnableRowChangeEvent(CType(e.Row,ItemMasterEnableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveItemMasterEnableRow(ByVal row As ItemMasterEnableRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
