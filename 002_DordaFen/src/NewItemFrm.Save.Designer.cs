using System;
using System.Data;
using System.Data.SqlClient;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class NewItemFrm : System.Windows.Forms.Form
    {
        private void SaveBtn2_Click(object sender, EventArgs e)
        {
            if (UnitCmb.Text ==  "Unit Conversion") {
                CostRateTxt.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text));
            }
            if (ItemModeCmb.Text ==  "FINISHED GOODS" & UnitCmb.Text ==  "Unit Conversion") {
                Interaction.MsgBox("Error, FINISHED GOODS and Unit Conversion will not connet at the same time");
            }
            else {
                if (ItemModeCmb.Text ==  "GROUP ITEMS" & UnitCmb.Text ==  "Unit Conversion") {
                    Interaction.MsgBox("Error, GROUP ITEMS and Unit Conversion will not connet at the same time");
                }
                else {
                    if (MinMaxStatusCmb.Text ==  "Enabled" & (Conversion.Val(MaxRateTxt.Text) == 0d | Conversion.Val(MinRateTxt.Text) == 0d)) {
                        Interaction.MsgBox("Please Enter Minium Rate Or Maximum Rate");
                    }
                    else {
                        string ItemNameTextRight, OItemNameDefLangText;
                        string ItemNameTextLeft, OItemNameDefLangTextLeft;
                        string ItemCodeTextLeft;
                        string ItemCodeTextRight;
                        string ItemBarCodeLeft;
                        string ItemBarCodeRight;
                        if (ItemCodeAvoidSpecialCharTextBox.Text ==  "Reject Special Characters") {
                            string NewStr;
                            string SpecSring = "!@#$%^&*()_+=~`*-[{]}|\\;:'<,>.?/";
                            int i, iLen;
                            NewStr = ItemCodeTxt.Text;
                            iLen = NewStr.Length;
                            for (i = 1; i <= iLen; i++) {
                                if (Strings.InStr(SpecSring, Strings.Mid(NewStr, i, 1)) != 0)
                                    NewStr = NewStr.Remove(i - 1, 1).Insert(i - 1, " ");
                            }

                            ItemCodeTxt.Text = NewStr;
                            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "");
                        }

                        string ItemNameTextData = ItemNameTxt.Text;
                        ItemNameTextLeft = Strings.Left(ItemNameTextData, 1);
                        string ItemNameTextDataRight = ItemNameTxt.Text;
                        ItemNameTextRight = Strings.Right(ItemNameTextDataRight, 1);
                        string ItemNameDefLangTextLeft1 = ItemNameDefLangTxt.Text;
                        OItemNameDefLangText = Strings.Left(ItemNameDefLangTextLeft1, 1);
                        string OItemNameDefLangTextLeft1 = ItemNameDefLangTxt.Text;
                        OItemNameDefLangTextLeft = Strings.Right(OItemNameDefLangTextLeft1, 1);
                        string ItemCodeTxtLeft1 = ItemCodeTxt.Text;
                        ItemCodeTextLeft = Strings.Left(ItemCodeTxtLeft1, 1);
                        string ItemCodeTextRight1 = ItemCodeTxt.Text;
                        ItemCodeTextRight = Strings.Right(ItemCodeTextRight1, 1);
                        string BarCodeTextRight1 = BarCodeTxt.Text;
                        ItemBarCodeLeft = Strings.Left(BarCodeTextRight1, 1);
                        string BarCodeTextLeft1 = BarCodeTxt.Text;
                        ItemBarCodeRight = Strings.Right(BarCodeTextLeft1, 1);
                        if (ItemNameTextLeft ==  " " | ItemNameTextRight ==  " " | OItemNameDefLangText ==  " " | OItemNameDefLangTextLeft ==  " " | ItemCodeTextLeft ==  " " | ItemCodeTextRight ==  " " | ItemBarCodeLeft ==  " " | ItemBarCodeRight ==  " ") {
                            DordaFen.My.MyProject.Forms.ErrorUnwantedSpaces.ShowDialog();
                        }
                        else {
                            if (CostRateTxt.Text ==  "") {
                                CostRateTxt.Text = "0";
                            }

                            if (SalesRateTxt.Text ==  "") {
                                SalesRateTxt.Text = "0";
                            }

                            if (WholeSaleRateTxt.Text ==  "") {
                                WholeSaleRateTxt.Text = "0";
                            }

                            if (MRPTxt.Text ==  "") {
                                MRPTxt.Text = "0";
                            }

                            if (ReOrderLevelTxt.Text ==  "") {
                                ReOrderLevelTxt.Text = "0";
                            }

                            if (DiscountPerTxt.Text ==  "") {
                                DiscountPerTxt.Text = "0";
                            }

                            if (ExpiryCmb.Text ==  "") {
                                ExpiryCmb.Text = "Disabled";
                            }

                            if (SrvReminderTxt.Text ==  "") {
                                SrvReminderTxt.Text = "0";
                                SrvRemindercmb.Text = "Disabled";
                                ReminderChk.Checked = false;
                            }

                            if (ReminderChk.Checked) {
                                SrvRemindercmb.Text = "Enabled";
                            }
                            else {
                                SrvRemindercmb.Text = "Disabled";
                            }

                            if (RebatePer.Text ==  "") {
                                RebatePer.Text = "0";
                            }

                            if (ItemNameTxt.Text ==  "" | ItemNameDefLangTxt.Text ==  "" | ItemCodeTxt.Text ==  "" | BarCodeTxt.Text ==  "" | ItemModeCmb.Text ==  "" | UnitCmb.Text ==  "" | CategoryCmb.Text ==  "" | ManufactCmb.Text ==  "" | RackCmb.Text ==  "" | TaxClassCmb.Text ==  "" | CostRateTxt.Text ==  "" | SalesRateTxt.Text ==  "" | WholeSaleRateTxt.Text ==  "" | MRPTxt.Text ==  "" | ReOrderLevelTxt.Text ==  "" | DiscountPerTxt.Text ==  "" | ExpiryCmb.Text ==  "") {
                                Interaction.MsgBox("Please Fill Compleatly");
                            }
                            else {
                                SaveLastValue_Click(sender, e);
                                // Code to check Item Code existance
                                con2.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                                if (con2.State == System.Data.ConnectionState.Open)
                                    con2.Close();
                                con2.Open();
                                cmd2 = con2.CreateCommand();
                                cmd2.CommandType = System.Data.CommandType.Text;
                                cmd2.CommandText = "Select ItemCode FROM ItemHeadTbl WHERE ItemCode = @ItemCode";
                                cmd2.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                                cmd2.ExecuteNonQuery();
                                SqlDataReader dr2 = cmd2.ExecuteReader();
                                string ItemCodes = "";
                                if (dr2.Read()) {
                                    ItemCodes = dr2[0].ToString();
                                }

                                con2.Close();
                                if (ItemCodeTxt.Text ==  ItemCodes) {
                                    Interaction.MsgBox("Item Code already exist");
                                }
                                else {
                                    // Code to check Item Barcode existance
                                    con3.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con3.State == System.Data.ConnectionState.Open)
                                        con3.Close();
                                    con3.Open();
                                    cmd3 = con3.CreateCommand();
                                    cmd3.CommandType = System.Data.CommandType.Text;
                                    cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode";
                                    cmd3.Parameters.Add("@ItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text;
                                    cmd3.ExecuteNonQuery();
                                    SqlDataReader dr3 = cmd3.ExecuteReader();
                                    string ItemBarcodes = "";
                                    if (dr3.Read()) {
                                        ItemBarcodes = dr3[0].ToString();
                                    }

                                    con3.Close();
                                    if (BarCodeTxt.Text ==  ItemBarcodes) {
                                        Interaction.MsgBox("Barcode already exist");
                                    }
                                    else {
                                        // Code to check Item Barcode existance in Unit Conversion Head
                                        con31.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                                        if (con31.State == System.Data.ConnectionState.Open)
                                            con31.Close();
                                        con31.Open();
                                        cmd31 = con31.CreateCommand();
                                        cmd31.CommandType = System.Data.CommandType.Text;
                                        cmd31.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode";
                                        cmd31.Parameters.Add("@ConvBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text;
                                        cmd31.ExecuteNonQuery();
                                        SqlDataReader dr31 = cmd31.ExecuteReader();
                                        string ItemBarcode3 = "";
                                        if (dr31.Read()) {
                                            ItemBarcode3 = dr31[0].ToString();
                                        }

                                        con31.Close();
                                        if (BarCodeTxt.Text ==  ItemBarcode3) {
                                            Interaction.MsgBox("Barcode Already Exist in Unit Conversions.");
                                        }
                                        else {
                                // Check existance code end
                                            this.Cursor = System.Windows.Forms.Cursors.WaitCursor;
                                            SaveBtn2.Enabled = false;
                                            saveandnew.Enabled = false;
                                            SqlConnection conSave = new SqlConnection(DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
                                            SqlCommand cmdSave = new SqlCommand("insert into ItemHeadTbl\r\n(ItemName,\r\nItemNameOthLang,\r\nItemCode,\r\nItemBarcode,\r\nItemMode,\r\nItemUnit,\r\nItemUnitConv,\r\nItemCategory,\r\nItemManufacturer,\r\nItemRack,\r\nItemTAXClass,\r\nItemPurchaseVatPer,\r\nItemSalesVatPer,\r\nItemSGSTPer,\r\nItemCGSTPer,\r\nItemIGSTPer,\r\nItemCESSPer,\r\nItemCostRate,\r\nItemSaleRate,\r\nItemWholesaleRate,\r\nItemMRPRate,\r\nItemReOrderLevel,\r\nItemDiscountPer,\r\nItemDescription,\r\nItemBatchStatus,\r\nItemMinRate,\r\nItemMaxRate,\r\nItemMinMaxStatus,\r\nItemSection,\r\nItemServiceReminder,\r\nItemServiceRemindDays,\r\nItemDueTittle,\r\nItemCountryOfOrigin,\r\nItemContinuation,\r\nItemAddons,\r\nItemAnywareSearch,\r\nItemSupplier,\r\nItemRebatePer,\r\nItemLastCost,\r\nItemAverageCost,\r\nItemLandingCost)\r\n\r\n\r\n\r\nvalues(\r\n\r\n\r\n\r\n@IItemName,\r\n@IItemNameOthLang,\r\n@IItemCode,\r\n@IItemBarcode,\r\n@IItemMode,\r\n@IItemUnit,\r\n@IItemUnitConv,\r\n@IItemCategory,\r\n@IItemManufacturer,\r\n@IItemRack,\r\n@IItemTAXClass,\r\n@IItemPurchaseVatPer,\r\n@IItemSalesVatPer,\r\n@IItemSGSTPer,\r\n@IItemCGSTPer,\r\n@IItemIGSTPer,\r\n@IItemCESSPer,\r\n@IItemCostRate,\r\n@IItemSaleRate,\r\n@IItemWholesaleRate,\r\n@IItemMRPRate,\r\n@IItemReOrderLevel,\r\n@IItemDiscountPer,\r\n@IItemDescription,\r\n@IItemBatchStatus,\r\n@IItemMinRate,\r\n@IItemMaxRate,\r\n@IItemMinMaxStatus,\r\n@IItemSection,\r\n@IItemServiceReminder,\r\n@IItemServiceRemindDays,\r\n@IItemDueTittle,\r\n@IItemCountryOfOrigin,\r\n@IItemContinuation,\r\n@IItemAddons,\r\n@IItemAnywareSearch,\r\n@IItemSupplier,\r\n@IItemRebatePer,\r\n@IItemLastCost,\r\n@IItemAverageCost,\r\n@IItemLandingCost)", conSave);
                                            cmdSave.Parameters.Add("@IItemName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
                                            cmdSave.Parameters.Add("@IItemNameOthLang", SqlDbType.VarChar).Value = ItemNameDefLangTxt.Text;
                                            cmdSave.Parameters.Add("@IItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                                            cmdSave.Parameters.Add("@IItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text;
                                            cmdSave.Parameters.Add("@IItemMode", SqlDbType.VarChar).Value = ItemModeCmb.Text;
                                            cmdSave.Parameters.Add("@IItemUnit", SqlDbType.VarChar).Value = UnitCmb.Text;
                                            if (UnitCmb.Text ==  "Unit Conversion") {
                                                cmdSave.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Enabled";
                                            }
                                            else {
                                                cmdSave.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Disabled";
                                            }

                                            cmdSave.Parameters.Add("@IItemCategory", SqlDbType.VarChar).Value = CategoryCmb.Text;
                                            cmdSave.Parameters.Add("@IItemManufacturer", SqlDbType.VarChar).Value = ManufactCmb.Text;
                                            cmdSave.Parameters.Add("@IItemRack", SqlDbType.VarChar).Value = RackCmb.Text;
                                            cmdSave.Parameters.Add("@IItemTAXClass", SqlDbType.VarChar).Value = TaxClassCmb.Text;
                                            cmdSave.Parameters.Add("@IItemPurchaseVatPer", SqlDbType.Money).Value = Conversion.Val(PurchaseVATPerTextBox.Text);
                                            cmdSave.Parameters.Add("@IItemSalesVatPer", SqlDbType.Money).Value = Conversion.Val(SalesVatPerTextBox.Text);
                                            cmdSave.Parameters.Add("@IItemSGSTPer", SqlDbType.Money).Value = Conversion.Val(SGSTPerTextBox.Text);
                                            cmdSave.Parameters.Add("@IItemCGSTPer", SqlDbType.Money).Value = Conversion.Val(CGSTPerTextBox.Text);
                                            cmdSave.Parameters.Add("@IItemIGSTPer", SqlDbType.Money).Value = Conversion.Val(IGSTPerTextBox.Text);
                                            cmdSave.Parameters.Add("@IItemCESSPer", SqlDbType.Money).Value = Conversion.Val(CessPerTextBox.Text);
                                            if (UnitCmb.Text !=  "Unit Conversion") {
                                                cmdSave.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Conversion.Val(CostRateTxt.Text);
                                                cmdSave.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Conversion.Val(SalesRateTxt.Text);
                                                cmdSave.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Conversion.Val(WholeSaleRateTxt.Text);
                                                cmdSave.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Conversion.Val(MRPTxt.Text);
                                            }
                                            else {
                                                if (!MoreConverChk.Checked) {
                                                    cmdSave.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Conversion.Val(Cost2nd.Text);
                                                    cmdSave.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Conversion.Val(RetailAmt2nd.Text);
                                                    cmdSave.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Conversion.Val(WholeSale2nd.Text);
                                                    cmdSave.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Conversion.Val(MRPPrice2nd.Text);
                                                }

                                                if (MoreConverChk.Checked & UnitName4th.Text ==  "") {
                                                    cmdSave.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Conversion.Val(Cost3rd.Text);
                                                    cmdSave.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Conversion.Val(RetailAmt3rd.Text);
                                                    cmdSave.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Conversion.Val(WholeSale3rd.Text);
                                                    cmdSave.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Conversion.Val(MRPPrice3rd.Text);
                                                }

                                                if (MoreConverChk.Checked & UnitName4th.Text !=  "") {
                                                    cmdSave.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Conversion.Val(Cost4th.Text);
                                                    cmdSave.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Conversion.Val(RetailAmt4th.Text);
                                                    cmdSave.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Conversion.Val(WholeSale4th.Text);
                                                    cmdSave.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Conversion.Val(MRPPrice4th.Text);
                                                }
                                            }

                                            cmdSave.Parameters.Add("@IItemReOrderLevel", SqlDbType.Money).Value = Conversion.Val(ReOrderLevelTxt.Text);
                                            cmdSave.Parameters.Add("@IItemDiscountPer", SqlDbType.Money).Value = Conversion.Val(DiscountPerTxt.Text);
                                            cmdSave.Parameters.Add("@IItemDescription", SqlDbType.VarChar).Value = DescriptionTxt.Text;
                                            cmdSave.Parameters.Add("@IItemBatchStatus", SqlDbType.VarChar).Value = ExpiryCmb.Text;
                                            cmdSave.Parameters.Add("@IItemMinRate", SqlDbType.Money).Value = Conversion.Val(MinRateTxt.Text);
                                            cmdSave.Parameters.Add("@IItemMaxRate", SqlDbType.Money).Value = Conversion.Val(MaxRateTxt.Text);
                                            cmdSave.Parameters.Add("@IItemMinMaxStatus", SqlDbType.VarChar).Value = MinMaxStatusCmb.Text;
                                            cmdSave.Parameters.Add("@IItemSection", SqlDbType.VarChar).Value = SectionCmb.Text;
                                            cmdSave.Parameters.Add("@IItemServiceReminder", SqlDbType.VarChar).Value = SrvRemindercmb.Text;
                                            cmdSave.Parameters.Add("@IItemServiceRemindDays", SqlDbType.VarChar).Value = SrvReminderTxt.Text;
                                            cmdSave.Parameters.Add("@IItemDueTittle", SqlDbType.VarChar).Value = DueTittleCmb.Text;
                                            cmdSave.Parameters.Add("@IItemCountryOfOrigin", SqlDbType.VarChar).Value = CountryofOrgintxt.Text;
                                            cmdSave.Parameters.Add("@IItemContinuation", SqlDbType.VarChar).Value = "Continue";
                                            cmdSave.Parameters.Add("@IItemAddons", SqlDbType.VarChar).Value = "Disable";
                                            cmdSave.Parameters.Add("@IItemAnywareSearch", SqlDbType.VarChar).Value = ItemNameTxt.Text + " " + ItemCodeTxt.Text + " " + BarCodeTxt.Text + " " + DescriptionTxt.Text;
                                            cmdSave.Parameters.Add("@IItemSupplier", SqlDbType.VarChar).Value = SupplierCMB.Text;
                                            cmdSave.Parameters.Add("@IItemRebatePer", SqlDbType.Money).Value = Conversion.Val(RebatePer.Text);
                                            cmdSave.Parameters.Add("@IItemLastCost", SqlDbType.Money).Value = Conversion.Val(CostRateTxt.Text);
                                            cmdSave.Parameters.Add("@IItemAverageCost", SqlDbType.Money).Value = Conversion.Val(CostRateTxt.Text);
                                            cmdSave.Parameters.Add("@IItemLandingCost", SqlDbType.Money).Value = Conversion.Val(CostRateTxt.Text);
                                            if (conSave.State == System.Data.ConnectionState.Open)
                                                conSave.Close();
                                            conSave.Open();
                                            if (cmdSave.ExecuteNonQuery() == 1)
                                            {
                                            }
                                            else
                                            {
                                                Interaction.MsgBox("Error");
                                            }

                                            conSave.Close();
                                            // Code to update Unicode UTF-16 text
                                            conu.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                                            if (conu.State == System.Data.ConnectionState.Open)
                                                conu.Close();
                                            conu.Open();
                                            cmdu = conu.CreateCommand();
                                            cmdu.CommandType = System.Data.CommandType.Text;
                                            cmdu.CommandText = "Update ItemHeadTbl SET ItemNameOthLang = @ItemNameOthLang where ItemCode = @ItemCode";
                                            cmdu.Parameters.Add("@ItemNameOthLang", SqlDbType.NVarChar).Value = ItemNameDefLangTxt.Text;
                                            cmdu.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                                            cmdu.ExecuteNonQuery();
                                            conu.Close();
                                            // End Code to update Unicode UTF-16 text
                                            if (UnitCmb.Text ==  "Unit Conversion") {
                                                if (ItemCodeTxt.Text !=  "" & UnitNameBigger.Text !=  "" & QtyBigger.Text !=  "" & ConvUnitBigger.Text !=  "" & CostBigger.Text !=  "" & RetailAmtBigger.Text !=  "" & WholeSaleBigger.Text !=  "" & MRPPriceBigger.Text !=  "" & BarcodeBigger.Text !=  "" & ItemNameBigger.Text !=  "") {
                                                    SqlConnection conSave2 = new SqlConnection(DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
                                                    SqlCommand cmdSave2 = new SqlCommand("insert into UnitConvertionHead\r\n(ConvItemCode,\r\nConvMainUnit,\r\nConvtedUnit,\r\nConvUnitOfMessure,\r\nConvCostPrice,\r\nConvRetailPrice,\r\nConvWholesalePrice,\r\nConvMRP,\r\nConvBarcode,\r\nConvItemName,\r\nConvLastCost,\r\nConvAverageCost,\r\nConvLandingCost)\r\n\r\n\r\nvalues(\r\n\r\n\r\n@CConvItemCode,\r\n@CConvMainUnit,\r\n@CConvtedUnit,\r\n@CConvUnitOfMessure,\r\n@CConvCostPrice,\r\n@CConvRetailPrice,\r\n@CConvWholesalePrice,\r\n@CConvMRP,\r\n@CConvBarcode,\r\n@CConvItemName,\r\n@CConvLastCost,\r\n@CConvAverageCost,\r\n@CConvLandingCost)", conSave2);
                                                    cmdSave2.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                                                    cmdSave2.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitNameBigger.Text;
                                                    cmdSave2.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = QtyBigger.Text;
                                                    cmdSave2.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnitBigger.Text;
                                                    cmdSave2.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = CostBigger.Text;
                                                    cmdSave2.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmtBigger.Text;
                                                    cmdSave2.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSaleBigger.Text;
                                                    cmdSave2.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPriceBigger.Text;
                                                    cmdSave2.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = BarcodeBigger.Text;
                                                    cmdSave2.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemNameBigger.Text;
                                                    cmdSave2.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = CostBigger.Text;
                                                    cmdSave2.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = CostBigger.Text;
                                                    cmdSave2.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = CostBigger.Text;
                                                    if (conSave2.State == System.Data.ConnectionState.Open)
                                                        conSave2.Close();
                                                    conSave2.Open();
                                                    if (cmdSave2.ExecuteNonQuery() == 1)
                                                    {
                                                    }
                                                    else
                                                    {
                                                        Interaction.MsgBox("Error");
                                                    }

                                                    conSave2.Close();
                                                }

                                                if (ItemCodeTxt.Text !=  "" & UnitName2nd.Text !=  "" & Qty2nd.Text !=  "" & ConvUnit2nd.Text !=  "" & Cost2nd.Text !=  "" & RetailAmt2nd.Text !=  "" & WholeSale2nd.Text !=  "" & MRPPrice2nd.Text !=  "" & Barcode2nd.Text !=  "" & ItemName2nd.Text !=  "") {
                                                    SqlConnection conSave3 = new SqlConnection(DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
                                                    SqlCommand cmdSave3 = new SqlCommand("insert into UnitConvertionHead\r\n(ConvItemCode,\r\nConvMainUnit,\r\nConvtedUnit,\r\nConvUnitOfMessure,\r\nConvCostPrice,\r\nConvRetailPrice,\r\nConvWholesalePrice,\r\nConvMRP,\r\nConvBarcode,\r\nConvItemName,\r\nConvLastCost,\r\nConvAverageCost,\r\nConvLandingCost)\r\n\r\n\r\nvalues(\r\n\r\n\r\n@CConvItemCode,\r\n@CConvMainUnit,\r\n@CConvtedUnit,\r\n@CConvUnitOfMessure,\r\n@CConvCostPrice,\r\n@CConvRetailPrice,\r\n@CConvWholesalePrice,\r\n@CConvMRP,\r\n@CConvBarcode,\r\n@CConvItemName,\r\n@CConvLastCost,\r\n@CConvAverageCost,\r\n@CConvLandingCost)", conSave3);
                                                    cmdSave3.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                                                    cmdSave3.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName2nd.Text;
                                                    cmdSave3.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty2nd.Text;
                                                    cmdSave3.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit2nd.Text;
                                                    cmdSave3.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost2nd.Text;
                                                    cmdSave3.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt2nd.Text;
                                                    cmdSave3.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale2nd.Text;
                                                    cmdSave3.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice2nd.Text;
                                                    cmdSave3.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode2nd.Text;
                                                    cmdSave3.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName2nd.Text;
                                                    cmdSave3.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost2nd.Text;
                                                    cmdSave3.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = Cost2nd.Text;
                                                    cmdSave3.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = Cost2nd.Text;
                                                    if (conSave3.State == System.Data.ConnectionState.Open)
                                                        conSave3.Close();
                                                    conSave3.Open();
                                                    if (cmdSave3.ExecuteNonQuery() == 1)
                                                    {
                                                    }
                                                    else
                                                    {
                                                        Interaction.MsgBox("Error");
                                                    }

                                                    conSave3.Close();
                                                }

                                                if (ItemCodeTxt.Text !=  "" & UnitName3rd.Text !=  "" & Qty3rd.Text !=  "" & ConvUnit3rd.Text !=  "" & Cost3rd.Text !=  "" & RetailAmt3rd.Text !=  "" & WholeSale3rd.Text !=  "" & MRPPrice3rd.Text !=  "" & Barcode3rd.Text !=  "" & ItemName3rd.Text !=  "") {
                                                    SqlConnection conSave4 = new SqlConnection(DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
                                                    SqlCommand cmdSave4 = new SqlCommand("insert into UnitConvertionHead\r\n(ConvItemCode,\r\nConvMainUnit,\r\nConvtedUnit,\r\nConvUnitOfMessure,\r\nConvCostPrice,\r\nConvRetailPrice,\r\nConvWholesalePrice,\r\nConvMRP,\r\nConvBarcode,\r\nConvItemName,\r\nConvLastCost,\r\nConvAverageCost,\r\nConvLandingCost)\r\n\r\n\r\n\r\nvalues(\r\n\r\n\r\n@CConvItemCode,\r\n@CConvMainUnit,\r\n@CConvtedUnit,\r\n@CConvUnitOfMessure,\r\n@CConvCostPrice,\r\n@CConvRetailPrice,\r\n@CConvWholesalePrice,\r\n@CConvMRP,\r\n@CConvBarcode,\r\n@CConvItemName,\r\n@CConvLastCost,\r\n@CConvAverageCost,\r\n@CConvLandingCost)", conSave4);
                                                    cmdSave4.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                                                    cmdSave4.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName3rd.Text;
                                                    cmdSave4.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty3rd.Text;
                                                    cmdSave4.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit3rd.Text;
                                                    cmdSave4.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost3rd.Text;
                                                    cmdSave4.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt3rd.Text;
                                                    cmdSave4.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale3rd.Text;
                                                    cmdSave4.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice3rd.Text;
                                                    cmdSave4.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode3rd.Text;
                                                    cmdSave4.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName3rd.Text;
                                                    cmdSave4.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost3rd.Text;
                                                    cmdSave4.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = Cost3rd.Text;
                                                    cmdSave4.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = Cost3rd.Text;
                                                    if (conSave4.State == System.Data.ConnectionState.Open)
                                                        conSave4.Close();
                                                    conSave4.Open();
                                                    if (cmdSave4.ExecuteNonQuery() == 1)
                                                    {
                                                    }
                                                    else
                                                    {
                                                        Interaction.MsgBox("Error");
                                                    }

                                                    conSave4.Close();
                                                }

                                                if (ItemCodeTxt.Text !=  "" & UnitName4th.Text !=  "" & Qty4th.Text !=  "" & ConvUnit4th.Text !=  "" & Cost4th.Text !=  "" & RetailAmt4th.Text !=  "" & WholeSale4th.Text !=  "" & MRPPrice4th.Text !=  "" & Barcode4th.Text !=  "" & ItemName4th.Text !=  "") {
                                                    SqlConnection conSave5 = new SqlConnection(DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
                                                    SqlCommand cmdSave5 = new SqlCommand("insert into UnitConvertionHead\r\n(ConvItemCode,\r\nConvMainUnit,\r\nConvtedUnit,\r\nConvUnitOfMessure,\r\nConvCostPrice,\r\nConvRetailPrice,\r\nConvWholesalePrice,\r\nConvMRP,\r\nConvBarcode,\r\nConvItemName,\r\nConvLastCost,\r\nConvAverageCost,\r\nConvLandingCost)\r\n\r\n\r\n\r\nvalues(\r\n\r\n\r\n@CConvItemCode,\r\n@CConvMainUnit,\r\n@CConvtedUnit,\r\n@CConvUnitOfMessure,\r\n@CConvCostPrice,\r\n@CConvRetailPrice,\r\n@CConvWholesalePrice,\r\n@CConvMRP,\r\n@CConvBarcode,\r\n@CConvItemName,\r\n@CConvLastCost,\r\n@CConvAverageCost,\r\n@CConvLandingCost)", conSave5);
                                                    cmdSave5.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                                                    cmdSave5.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName4th.Text;
                                                    cmdSave5.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty4th.Text;
                                                    cmdSave5.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit4th.Text;
                                                    cmdSave5.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost4th.Text;
                                                    cmdSave5.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt4th.Text;
                                                    cmdSave5.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale4th.Text;
                                                    cmdSave5.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice4th.Text;
                                                    cmdSave5.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode4th.Text;
                                                    cmdSave5.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName4th.Text;
                                                    cmdSave5.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost4th.Text;
                                                    cmdSave5.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = Cost4th.Text;
                                                    cmdSave5.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = Cost4th.Text;
                                                    if (conSave5.State == System.Data.ConnectionState.Open)
                                                        conSave5.Close();
                                                    conSave5.Open();
                                                    if (cmdSave5.ExecuteNonQuery() == 1)
                                                    {
                                                    }
                                                    else
                                                    {
                                                        Interaction.MsgBox("Error");
                                                    }

                                                    conSave5.Close();
                                                }
                                            }

                                            this.Cursor = System.Windows.Forms.Cursors.Default;
                                            SaveBtn2.Enabled = true;
                                            saveandnew.Enabled = true;
                                            if (ItemCodeStatusTextBox.Text ==  "Enable") {
                                                UpdateItemCodeAuto();
                                            }

                                            if (BarcodeStatusTextBox.Text ==  "Enable") {
                                                UpdateAutoBarcode();
                                            }

                                            if (DordaFen.My.MyProject.Forms.ProductListFrm.Visible) {
                                                DordaFen.My.MyProject.Forms.ProductListFrm.ItemHeadTblTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                                                DordaFen.My.MyProject.Forms.ProductListFrm.ItemHeadTblTableAdapter.Fill(DordaFen.My.MyProject.Forms.ProductListFrm.DordaFenDBDataSet.ItemHeadTbl);
                                                // Unit Convertion Table filling calling
                                                DordaFen.My.MyProject.Forms.ProductListFrm.UnitConvertionHeadTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text;
                                                DordaFen.My.MyProject.Forms.ProductListFrm.UnitConvertionHeadTableAdapter.Fill(DordaFen.My.MyProject.Forms.ProductListFrm.DordaFenDBDataSet.UnitConvertionHead);
                                            }

                                            if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible) {
                                                if (DordaFen.My.MyProject.Forms.MainTransaction2.HeavyItemListTxt.Text !=  "Manage Heavy Item List") {
                                                    DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text;
                                                    DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblTableAdapter.FillByItemContinuation(DordaFen.My.MyProject.Forms.MainTransaction2.DordaFenDBDataSet.ItemHeadTbl, "Continue");
                                                    // Unit Convertion Table filling calling
                                                    DordaFen.My.MyProject.Forms.MainTransaction2.UnitConvertionHeadTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text;
                                                    DordaFen.My.MyProject.Forms.MainTransaction2.UnitConvertionHeadTableAdapter.Fill(DordaFen.My.MyProject.Forms.MainTransaction2.DordaFenDBDataSet.UnitConvertionHead);
                                                }

                                                if (UnitCmb.Text !=  "Unit Conversion") {
                                                    DordaFen.My.MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search";
                                                    DordaFen.My.MyProject.Forms.MainTransaction2.SearchText2.Text = ItemCodeTxt.Text;
                                                    DordaFen.My.MyProject.Forms.MainTransaction2.AddClick();
                                                    ItemNameTxt.Text = "";
                                                    ItemNameDefLangTxt.Text = "";
                                                    ItemCodeTxt.Text = "";
                                                    BarCodeTxt.Text = "";
                                                    CostRateTxt.Text = "";
                                                    SalesRateTxt.Text = "";
                                                    WholeSaleRateTxt.Text = "";
                                                    MRPTxt.Text = "";
                                                    MinRateTxt.Text = "";
                                                    MaxRateTxt.Text = "";
                                                    ReOrderLevelTxt.Text = "";
                                                    DiscountPerTxt.Text = "";
                                                    DescriptionTxt.Text = "";
                                                    UnitNameBigger.Text = "";
                                                    QtyBigger.Text = "";
                                                    CostBigger.Text = "";
                                                    RetailPerBigger.Text = "";
                                                    RetailAmtBigger.Text = "";
                                                    WholePerBigger.Text = "";
                                                    WholeSaleBigger.Text = "";
                                                    MRPBPerBigger.Text = "";
                                                    MRPPriceBigger.Text = "";
                                                    BarcodeBigger.Text = "";
                                                    ItemNameBigger.Text = "";
                                                    UnitName2nd.Text = "";
                                                    Qty2nd.Text = "";
                                                    Cost2nd.Text = "";
                                                    RetailPer2nd.Text = "";
                                                    RetailAmt2nd.Text = "";
                                                    WholePer2nd.Text = "";
                                                    WholeSale2nd.Text = "";
                                                    MRPBPer2nd.Text = "";
                                                    MRPPrice2nd.Text = "";
                                                    Barcode2nd.Text = "";
                                                    ItemName2nd.Text = "";
                                                    UnitName3rd.Text = "";
                                                    Qty3rd.Text = "";
                                                    Cost3rd.Text = "";
                                                    RetailPer3rd.Text = "";
                                                    RetailAmt3rd.Text = "";
                                                    WholePer3rd.Text = "";
                                                    WholeSale3rd.Text = "";
                                                    MRPBPer3rd.Text = "";
                                                    MRPPrice3rd.Text = "";
                                                    Barcode3rd.Text = "";
                                                    ItemName3rd.Text = "";
                                                    UnitName4th.Text = "";
                                                    Qty4th.Text = "";
                                                    Cost4th.Text = "";
                                                    RetailPer4th.Text = "";
                                                    RetailAmt4th.Text = "";
                                                    WholePer4th.Text = "";
                                                    WholeSale4th.Text = "";
                                                    MRPBPer4th.Text = "";
                                                    MRPPrice4th.Text = "";
                                                    Barcode4th.Text = "";
                                                    ItemName4th.Text = "";
                                                    DordaFen.My.MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text = SearchModeTxt.Text;
                                                    DordaFen.My.MyProject.Forms.MainTransaction2.SearchText2.Text = "";
                                                    Close();
                                                    DordaFen.My.MyProject.Forms.MainTransaction2.FocusQty();
                                                }
                                                else {
                                                    if (DordaFen.My.MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text ==  "Item Name Search") {
                                                        DordaFen.My.MyProject.Forms.MainTransaction2.SearchText2.Text = ItemNameTxt.Text;
                                                    }

                                                    if (DordaFen.My.MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text ==  "Item Code Search") {
                                                        DordaFen.My.MyProject.Forms.MainTransaction2.SearchText2.Text = ItemCodeTxt.Text;
                                                    }

                                                    if (DordaFen.My.MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text ==  "Barcode Scan") {
                                                        DordaFen.My.MyProject.Forms.MainTransaction2.SearchText2.Text = BarCodeTxt.Text;
                                                    }

                                                    if (DordaFen.My.MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text ==  "Def Language Search") {
                                                        DordaFen.My.MyProject.Forms.MainTransaction2.SearchText2.Text = ItemNameDefLangTxt.Text;
                                                    }

                                                    DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Focus();
                                                    Close();
                                                }
                                            }

                                            ItemNameTxt.Text = "";
                                            ItemNameDefLangTxt.Text = "";
                                            ItemCodeTxt.Text = "";
                                            BarCodeTxt.Text = "";
                                            CostRateTxt.Text = "";
                                            SalesRateTxt.Text = "";
                                            WholeSaleRateTxt.Text = "";
                                            MRPTxt.Text = "";
                                            MinRateTxt.Text = "";
                                            MaxRateTxt.Text = "";
                                            ReOrderLevelTxt.Text = "";
                                            DiscountPerTxt.Text = "";
                                            DescriptionTxt.Text = "";
                                            UnitNameBigger.Text = "";
                                            QtyBigger.Text = "";
                                            CostBigger.Text = "";
                                            RetailPerBigger.Text = "";
                                            RetailAmtBigger.Text = "";
                                            WholePerBigger.Text = "";
                                            WholeSaleBigger.Text = "";
                                            MRPBPerBigger.Text = "";
                                            MRPPriceBigger.Text = "";
                                            BarcodeBigger.Text = "";
                                            ItemNameBigger.Text = "";
                                            UnitName2nd.Text = "";
                                            Qty2nd.Text = "";
                                            Cost2nd.Text = "";
                                            RetailPer2nd.Text = "";
                                            RetailAmt2nd.Text = "";
                                            WholePer2nd.Text = "";
                                            WholeSale2nd.Text = "";
                                            MRPBPer2nd.Text = "";
                                            MRPPrice2nd.Text = "";
                                            Barcode2nd.Text = "";
                                            ItemName2nd.Text = "";
                                            UnitName3rd.Text = "";
                                            Qty3rd.Text = "";
                                            Cost3rd.Text = "";
                                            RetailPer3rd.Text = "";
                                            RetailAmt3rd.Text = "";
                                            WholePer3rd.Text = "";
                                            WholeSale3rd.Text = "";
                                            MRPBPer3rd.Text = "";
                                            MRPPrice3rd.Text = "";
                                            Barcode3rd.Text = "";
                                            ItemName3rd.Text = "";
                                            UnitName4th.Text = "";
                                            Qty4th.Text = "";
                                            Cost4th.Text = "";
                                            RetailPer4th.Text = "";
                                            RetailAmt4th.Text = "";
                                            WholePer4th.Text = "";
                                            WholeSale4th.Text = "";
                                            MRPBPer4th.Text = "";
                                            MRPPrice4th.Text = "";
                                            Barcode4th.Text = "";
                                            ItemName4th.Text = "";
                                            Close();
                                        }
                                    }
                                }
                            }
                        }
                    }
                }
            }
        }
    }
}
