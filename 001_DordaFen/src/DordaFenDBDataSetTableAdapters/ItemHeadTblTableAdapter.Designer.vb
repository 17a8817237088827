Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class ItemHeadTblTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(19) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemBarcode = @ItemBarcode) AND (ItemContinuation = @Ite"& _ 
                "mContinuation)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBarcode", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBarcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemContinuation", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemContinuation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemBarcode LIKE '%' + @ItemBarcode + '%') AND (ItemCont"& _ 
                "inuation = @ItemContinuation)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBarcode", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBarcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemContinuation", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemContinuation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemCode = @ItemCode) AND (ItemContinuation = @ItemConti"& _ 
                "nuation)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCode", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemContinuation", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemContinuation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemBarcode = @ItemBarcode)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBarcode", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBarcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemBarcode LIKE '%' + @ItemBarcode + '%')"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBarcode", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBarcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemBatchStatus = @ItemBatchStatus)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBatchStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBatchStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemCategory = @ItemCategory)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCategory", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCategory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemCode = @ItemCode)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCode", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemCode LIKE '%' + @ItemCode + '%')"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCode", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMo"& _ 
                "de, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostR"& _ 
                "ate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer"& _ 
                ", ItemPurchaseVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, It"& _ 
                "emCESSPer, ItemImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDisco"& _ 
                "untPer, ItemFollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWar"& _ 
                "ranty, ItemCountryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderC"& _ 
                "alc, StockIN, StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder,"& _ 
                " ItemDueTittle, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05,"& _ 
                " ItemRetailPlusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, It"& _ 
                "emAnywareSearch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, "& _ 
                "ItemLastCost, FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, Curr"& _ 
                "entPeriodOutQty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, Op"& _ 
                "eningInQty, OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningV"& _ 
                "alue, TotalInQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue"& _ 
                ", CurrentPeriodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOu"& _ 
                "tQty, CurrentPeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendin"& _ 
                "gValue, OpeningPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, Opening"& _ 
                "PendingOutValue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, Total"& _ 
                "PendingInValue, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalP"& _ 
                "endingValue FROM ItemHeadTbl WHERE (ItemCode LIKE '%' + @ItemCo"& _ 
                "de + '%') AND (ItemContinuation = @ItemContinuation)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCode", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemContinuation", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemContinuation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemContinuation = @ItemContinuation)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemContinuation", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemContinuation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemManufacturer = @ItemManufacturer)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemManufacturer", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemManufacturer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemName LIKE '%' + @ItemName + '%')"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemName", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemName LIKE '%' + @ItemName + '%') AND (ItemContinuati"& _ 
                "on = @ItemContinuation)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemName", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemContinuation", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemContinuation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemRack = @ItemRack)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemRack", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemRack", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemSection = @ItemSection)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemSection", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemSection", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemTAXClass LIKE '%' + @ItemTAXClass + '%')"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemTAXClass", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemTAXClass", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemUnit = @ItemUnit)"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemUnit", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit"& _ 
                ", ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSale"& _ 
                "Rate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchas"& _ 
                "eVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, It"& _ 
                "emImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemF"& _ 
                "ollowUp, ItemBatchStatus, ItemAvailableQty, ItemStockValue, ItemWarranty, ItemCo"& _ 
                "untryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ReOrderCalc, StockIN,"& _ 
                " StockOUT, ItemSection, ItemServiceRemindDays, ItemServiceReminder, ItemDueTitt"& _ 
                "le, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailP"& _ 
                "lusTax, ItemContinuation, ExpiryDate, ProductionDate, ItemAddons, ItemAnywareSea"& _ 
                "rch, ItemRebatePer, ItemSupplier, ItemAverageCost, ItemLandingCost, ItemLastCost"& _ 
                ", FakeCost, ItemSort, CurrentPeriodInQty, CurrentPeriodInValue, CurrentPeriodOut"& _ 
                "Qty, CurrentPeriodOutValue, CurrentPeriodQty, CurrentPeriodValue, OpeningInQty, "& _ 
                "OpeningInValue, OpeningOutQty, OpeningOutValue, OpeningQty, OpeningValue, TotalI"& _ 
                "nQty, TotalInValue, TotalOutQty, TotalOutValue, TotalQty, TotalValue, CurrentPer"& _ 
                "iodPendingInQty, CurrentPeriodPendingInValue, CurrentPeriodPendingOutQty, Current"& _ 
                "PeriodPendingOutValue, CurrentPeriodPendingQty, CurrentPeriodPendingValue, Openin"& _ 
                "gPendingInQty, OpeningPendingInValue, OpeningPendingOutQty, OpeningPendingOutVal"& _ 
                "ue, OpeningPendingQty, OpeningPendingValue, TotalPendingInQty, TotalPendingInValu"& _ 
                "e, TotalPendingOutQty, TotalPendingOutValue, TotalPendingQty, TotalPendingValue "& _ 
                "FROM ItemHeadTbl WHERE (ItemTAXClass LIKE '%' + @ItemTAXClass + '%') AND (ItemCo"& _ 
                "ntinuation = @ItemContinuation)"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemTAXClass", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemTAXClass", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemContinuation", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemContinuation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
