namespace DordaFen.DordaFenDBDataSetTableAdapters {
    using System;
    using System.Data;
    
    public partial class ItemHeadTblTableAdapter : global::System.ComponentModel.Component {

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.DataObjectMethodAttribute(global::System.ComponentModel.DataObjectMethodType.Insert, true)]
        [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
        public virtual int Insert(string ItemName, string ItemNameOthLang, string ItemCode, string ItemBarcode, string ItemMode, string ItemUnit, string ItemUnitConv, string ItemCategory, string ItemManufacturer, string ItemRack, global::System.Nullable<decimal> ItemCostRate, global::System.Nullable<decimal> ItemSaleRate, global::System.Nullable<decimal> ItemWholesaleRate, global::System.Nullable<decimal> ItemMRPRate, string ItemTAXClass, global::System.Nullable<decimal> ItemTotalVatPer, global::System.Nullable<decimal> ItemPurchaseVatPer, global::System.Nullable<decimal> ItemSalesVatPer, global::System.Nullable<decimal> ItemSGSTPer, global::System.Nullable<decimal> ItemCGSTPer, global::System.Nullable<decimal> ItemIGSTPer, global::System.Nullable<decimal> ItemCESSPer, byte[] ItemImage, string ItemDescription, global::System.Nullable<decimal> ItemReOrderLevel, string ItemDeActive, global::System.Nullable<decimal> ItemDiscountPer, string ItemFollowUp, string ItemBatchStatus, global::System.Nullable<decimal> ItemAvailableQty, global::System.Nullable<decimal> ItemStockValue, string ItemWarranty, string ItemCountryOfOrigin, string ItemMinMaxStatus, global::System.Nullable<decimal> ItemMinRate, global::System.Nullable<decimal> ItemMaxRate, string ReOrderCalc, global::System.Nullable<decimal> StockIN, global::System.Nullable<decimal> StockOUT, string ItemSection, string ItemServiceRemindDays, string ItemServiceReminder, string ItemDueTittle, global::System.Nullable<decimal> PriceList01, global::System.Nullable<decimal> PriceList02, global::System.Nullable<decimal> PriceList03, global::System.Nullable<decimal> PriceList04, global::System.Nullable<decimal> PriceList05, global::System.Nullable<decimal> ItemRetailPlusTax, string ItemContinuation, global::System.Nullable<global::System.DateTime> ExpiryDate, global::System.Nullable<global::System.DateTime> ProductionDate, string ItemAddons, string ItemAnywareSearch, global::System.Nullable<decimal> ItemRebatePer, string ItemSupplier, global::System.Nullable<decimal> ItemAverageCost, global::System.Nullable<decimal> ItemLandingCost, global::System.Nullable<decimal> ItemLastCost) {
            if ((ItemName == null)) {
                this.Adapter.InsertCommand.Parameters[0].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[0].Value = ((string)(ItemName));
            }
            if ((ItemNameOthLang == null)) {
                this.Adapter.InsertCommand.Parameters[1].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[1].Value = ((string)(ItemNameOthLang));
            }
            if ((ItemCode == null)) {
                this.Adapter.InsertCommand.Parameters[2].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[2].Value = ((string)(ItemCode));
            }
            if ((ItemBarcode == null)) {
                this.Adapter.InsertCommand.Parameters[3].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[3].Value = ((string)(ItemBarcode));
            }
            if ((ItemMode == null)) {
                this.Adapter.InsertCommand.Parameters[4].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[4].Value = ((string)(ItemMode));
            }
            if ((ItemUnit == null)) {
                this.Adapter.InsertCommand.Parameters[5].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[5].Value = ((string)(ItemUnit));
            }
            if ((ItemUnitConv == null)) {
                this.Adapter.InsertCommand.Parameters[6].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[6].Value = ((string)(ItemUnitConv));
            }
            if ((ItemCategory == null)) {
                this.Adapter.InsertCommand.Parameters[7].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[7].Value = ((string)(ItemCategory));
            }
            if ((ItemManufacturer == null)) {
                this.Adapter.InsertCommand.Parameters[8].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[8].Value = ((string)(ItemManufacturer));
            }
            if ((ItemRack == null)) {
                this.Adapter.InsertCommand.Parameters[9].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[9].Value = ((string)(ItemRack));
            }
            if ((ItemCostRate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[10].Value = ((decimal)(ItemCostRate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[10].Value = global::System.DBNull.Value;
            }
            if ((ItemSaleRate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[11].Value = ((decimal)(ItemSaleRate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[11].Value = global::System.DBNull.Value;
            }
            if ((ItemWholesaleRate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[12].Value = ((decimal)(ItemWholesaleRate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[12].Value = global::System.DBNull.Value;
            }
            if ((ItemMRPRate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[13].Value = ((decimal)(ItemMRPRate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[13].Value = global::System.DBNull.Value;
            }
            if ((ItemTAXClass == null)) {
                this.Adapter.InsertCommand.Parameters[14].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[14].Value = ((string)(ItemTAXClass));
            }
            if ((ItemTotalVatPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[15].Value = ((decimal)(ItemTotalVatPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[15].Value = global::System.DBNull.Value;
            }
            if ((ItemPurchaseVatPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[16].Value = ((decimal)(ItemPurchaseVatPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[16].Value = global::System.DBNull.Value;
            }
            if ((ItemSalesVatPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[17].Value = ((decimal)(ItemSalesVatPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[17].Value = global::System.DBNull.Value;
            }
            if ((ItemSGSTPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[18].Value = ((decimal)(ItemSGSTPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[18].Value = global::System.DBNull.Value;
            }
            if ((ItemCGSTPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[19].Value = ((decimal)(ItemCGSTPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[19].Value = global::System.DBNull.Value;
            }
            if ((ItemIGSTPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[20].Value = ((decimal)(ItemIGSTPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[20].Value = global::System.DBNull.Value;
            }
            if ((ItemCESSPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[21].Value = ((decimal)(ItemCESSPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[21].Value = global::System.DBNull.Value;
            }
            if ((ItemImage == null)) {
                this.Adapter.InsertCommand.Parameters[22].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[22].Value = ((byte[])(ItemImage));
            }
            if ((ItemDescription == null)) {
                this.Adapter.InsertCommand.Parameters[23].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[23].Value = ((string)(ItemDescription));
            }
            if ((ItemReOrderLevel.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[24].Value = ((decimal)(ItemReOrderLevel.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[24].Value = global::System.DBNull.Value;
            }
            if ((ItemDeActive == null)) {
                this.Adapter.InsertCommand.Parameters[25].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[25].Value = ((string)(ItemDeActive));
            }
            if ((ItemDiscountPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[26].Value = ((decimal)(ItemDiscountPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[26].Value = global::System.DBNull.Value;
            }
            if ((ItemFollowUp == null)) {
                this.Adapter.InsertCommand.Parameters[27].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[27].Value = ((string)(ItemFollowUp));
            }
            if ((ItemBatchStatus == null)) {
                this.Adapter.InsertCommand.Parameters[28].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[28].Value = ((string)(ItemBatchStatus));
            }
            if ((ItemAvailableQty.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[29].Value = ((decimal)(ItemAvailableQty.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[29].Value = global::System.DBNull.Value;
            }
            if ((ItemStockValue.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[30].Value = ((decimal)(ItemStockValue.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[30].Value = global::System.DBNull.Value;
            }
            if ((ItemWarranty == null)) {
                this.Adapter.InsertCommand.Parameters[31].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[31].Value = ((string)(ItemWarranty));
            }
            if ((ItemCountryOfOrigin == null)) {
                this.Adapter.InsertCommand.Parameters[32].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[32].Value = ((string)(ItemCountryOfOrigin));
            }
            if ((ItemMinMaxStatus == null)) {
                this.Adapter.InsertCommand.Parameters[33].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[33].Value = ((string)(ItemMinMaxStatus));
            }
            if ((ItemMinRate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[34].Value = ((decimal)(ItemMinRate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[34].Value = global::System.DBNull.Value;
            }
            if ((ItemMaxRate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[35].Value = ((decimal)(ItemMaxRate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[35].Value = global::System.DBNull.Value;
            }
            if ((ReOrderCalc == null)) {
                this.Adapter.InsertCommand.Parameters[36].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[36].Value = ((string)(ReOrderCalc));
            }
            if ((StockIN.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[37].Value = ((decimal)(StockIN.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[37].Value = global::System.DBNull.Value;
            }
            if ((StockOUT.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[38].Value = ((decimal)(StockOUT.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[38].Value = global::System.DBNull.Value;
            }
            if ((ItemSection == null)) {
                this.Adapter.InsertCommand.Parameters[39].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[39].Value = ((string)(ItemSection));
            }
            if ((ItemServiceRemindDays == null)) {
                this.Adapter.InsertCommand.Parameters[40].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[40].Value = ((string)(ItemServiceRemindDays));
            }
            if ((ItemServiceReminder == null)) {
                this.Adapter.InsertCommand.Parameters[41].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[41].Value = ((string)(ItemServiceReminder));
            }
            if ((ItemDueTittle == null)) {
                this.Adapter.InsertCommand.Parameters[42].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[42].Value = ((string)(ItemDueTittle));
            }
            if ((PriceList01.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[43].Value = ((decimal)(PriceList01.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[43].Value = global::System.DBNull.Value;
            }
            if ((PriceList02.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[44].Value = ((decimal)(PriceList02.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[44].Value = global::System.DBNull.Value;
            }
            if ((PriceList03.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[45].Value = ((decimal)(PriceList03.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[45].Value = global::System.DBNull.Value;
            }
            if ((PriceList04.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[46].Value = ((decimal)(PriceList04.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[46].Value = global::System.DBNull.Value;
            }
            if ((PriceList05.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[47].Value = ((decimal)(PriceList05.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[47].Value = global::System.DBNull.Value;
            }
            if ((ItemRetailPlusTax.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[48].Value = ((decimal)(ItemRetailPlusTax.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[48].Value = global::System.DBNull.Value;
            }
            if ((ItemContinuation == null)) {
                this.Adapter.InsertCommand.Parameters[49].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[49].Value = ((string)(ItemContinuation));
            }
            if ((ExpiryDate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[50].Value = ((System.DateTime)(ExpiryDate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[50].Value = global::System.DBNull.Value;
            }
            if ((ProductionDate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[51].Value = ((System.DateTime)(ProductionDate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[51].Value = global::System.DBNull.Value;
            }
            if ((ItemAddons == null)) {
                this.Adapter.InsertCommand.Parameters[52].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[52].Value = ((string)(ItemAddons));
            }
            if ((ItemAnywareSearch == null)) {
                this.Adapter.InsertCommand.Parameters[53].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[53].Value = ((string)(ItemAnywareSearch));
            }
            if ((ItemRebatePer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[54].Value = ((decimal)(ItemRebatePer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[54].Value = global::System.DBNull.Value;
            }
            if ((ItemSupplier == null)) {
                this.Adapter.InsertCommand.Parameters[55].Value = ((object)(global::System.DBNull.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[55].Value = ((string)(ItemSupplier));
            }
            if ((ItemAverageCost.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[56].Value = ((decimal)(ItemAverageCost.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[56].Value = global::System.DBNull.Value;
            }
            if ((ItemLandingCost.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[57].Value = ((decimal)(ItemLandingCost.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[57].Value = global::System.DBNull.Value;
            }
            if ((ItemLastCost.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[58].Value = ((decimal)(ItemLastCost.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[58].Value = global::System.DBNull.Value;
            }
            global::System.Data.ConnectionState previousConnectionState = this.Adapter.InsertCommand.Connection.State;
            if (((this.Adapter.InsertCommand.Connection.State & global::System.Data.ConnectionState.Open) 
                        != global::System.Data.ConnectionState.Open)) {
                this.Adapter.InsertCommand.Connection.Open();
            }
            int returnValue;
            try {
                returnValue = this.Adapter.InsertCommand.ExecuteNonQuery();
            }
            finally {
                if ((previousConnectionState == global::System.Data.ConnectionState.Closed)) {
                    this.Adapter.InsertCommand.Connection.Close();
                }
            }
            return returnValue;
        }
    }
}
