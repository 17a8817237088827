/*
 * Saves a new stock item from the form and then resets the form for the next entry. The single
 * handler validates and normalises the inputs, then checks the item code and barcode against the
 * item table and the conversion table. Only after every check passes does it write one item row
 * and, for unit-conversion items, up to four conversion rows. It then runs the optional
 * auto-numbering updates, refreshes any open transaction or product-list form, and rebuilds every
 * control from the designer. Each early return leaves the database untouched and the form's fields
 * as typed, apart from edits made by earlier steps such as code cleaning or zero defaults.
 */
namespace DordaFen;

using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;

public partial class NewItemFrm : Form
{
    /// <summary>
    /// Runs when the user saves and asks for a blank form. The order is fixed: cheap field checks
    /// first, then database lookups, then inserts, then the refreshes and the form rebuild. Any
    /// failed check shows a message and returns before the cursor or buttons change and before
    /// anything is written.
    /// </summary>
    private void saveandnew_Click(object sender, EventArgs e)
    {
        string itemNameFirst, itemNameLast, otherLangFirst, otherLangLast, itemCodeFirst, itemCodeLast, barcodeFirst, barcodeLast;
        string specialChars, cleanedCode;
        // These three start empty and stay empty when a lookup finds no row. Empty code and
        // barcode fields are rejected before the lookups, so an empty default can never equal the
        // typed value and report a false duplicate.
        string existingCode = "";
        string existingBarcode = "";
        string existingConvBarcode = "";

        // Unit conversion cannot be combined with the FINISHED GOODS or GROUP ITEMS modes, so
        // either pairing stops the save.
        if (ItemModeCmb.Text == "FINISHED GOODS" && UnitCmb.Text == "Unit Conversion")
        {
            Interaction.MsgBox("Error, FINISHED GOODS and Unit Conversion will not connet at the same time", MsgBoxStyle.OkOnly);
            return;
        }
        if (ItemModeCmb.Text == "GROUP ITEMS" && UnitCmb.Text == "Unit Conversion")
        {
            Interaction.MsgBox("Error, GROUP ITEMS and Unit Conversion will not connet at the same time", MsgBoxStyle.OkOnly);
            return;
        }
        // Conversion.Val reads the leading number of the text, so blank or non-numeric text counts
        // as 0. For example, "abc" gives 0 and is rejected, while "12abc" gives 12 and passes.
        // When min/max is enabled, both rates must be non-zero.
        if (MinMaxStatusCmb.Text == "Enabled" && (Conversion.Val(MaxRateTxt.Text) == 0d || Conversion.Val(MinRateTxt.Text) == 0d))
        {
            Interaction.MsgBox("Please Enter Minium Rate Or Maximum Rate", MsgBoxStyle.OkOnly);
            return;
        }

        // When this mode is on, every listed symbol in the code becomes a space and then all
        // spaces are removed. For example, "AB-12.5" becomes "AB 12 5" and then "AB125". Spaces
        // the user typed are removed as well. This runs before the edge-space check below, so a
        // cleaned code never fails that check.
        if (ItemCodeAvoidSpecialCharTextBox.Text == "Reject Special Characters")
        {
            cleanedCode = ItemCodeTxt.Text;
            specialChars = "!@#$%^&*()_+=~`*-[{]}|\\;:'<,>.?/";
            char[] codeChars = cleanedCode.ToCharArray();
            for (int i = 0; i < codeChars.Length; i++)
            {
                if (specialChars.IndexOf(codeChars[i]) >= 0)
                    codeChars[i] = ' ';
            }
            ItemCodeTxt.Text = new string(codeChars);
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "");
        }

        // Only the first and last characters are taken, to detect leading or trailing spaces.
        // Strings.Left and Strings.Right return "" for empty text, so an empty field passes here
        // and is caught by the fill check further down.
        itemNameFirst = Strings.Left(ItemNameTxt.Text, 1);
        itemNameLast = Strings.Right(ItemNameTxt.Text, 1);
        otherLangFirst = Strings.Left(ItemNameDefLangTxt.Text, 1);
        otherLangLast = Strings.Right(ItemNameDefLangTxt.Text, 1);
        itemCodeFirst = Strings.Left(ItemCodeTxt.Text, 1);
        itemCodeLast = Strings.Right(ItemCodeTxt.Text, 1);
        barcodeFirst = Strings.Left(BarCodeTxt.Text, 1);
        barcodeLast = Strings.Right(BarCodeTxt.Text, 1);

        if (itemNameFirst == " " || itemNameLast == " " || otherLangFirst == " " || otherLangLast == " "
            || itemCodeFirst == " " || itemCodeLast == " " || barcodeFirst == " " || barcodeLast == " ")
        {
            My.MyProject.Forms.ErrorUnwantedSpaces.ShowDialog();
            return;
        }

        // Blank numeric fields are set to "0" and a blank expiry to "Disabled" before the fill
        // check, so these fields can never trigger "Please Fill Compleatly". The zeros are also
        // written back into the visible boxes.
        if (CostRateTxt.Text == "") CostRateTxt.Text = "0";
        if (SalesRateTxt.Text == "") SalesRateTxt.Text = "0";
        if (WholeSaleRateTxt.Text == "") WholeSaleRateTxt.Text = "0";
        if (MRPTxt.Text == "") MRPTxt.Text = "0";
        if (ReOrderLevelTxt.Text == "") ReOrderLevelTxt.Text = "0";
        if (DiscountPerTxt.Text == "") DiscountPerTxt.Text = "0";
        if (RebatePer.Text == "") RebatePer.Text = "0";
        if (ExpiryCmb.Text == "") ExpiryCmb.Text = "Disabled";
        // With no reminder days, the days become 0 and the checkbox is cleared. The next line then
        // derives the reminder combo from the checkbox in every case, so it always ends up
        // "Disabled" here and the assignment inside this block is overwritten.
        if (SrvReminderTxt.Text == "")
        {
            SrvReminderTxt.Text = "0";
            SrvRemindercmb.Text = "Disabled";
            ReminderChk.Checked = false;
        }
        SrvRemindercmb.Text = ReminderChk.Checked ? "Enabled" : "Disabled";

        // This is the last check that needs no database. The fields defaulted just above are
        // listed too, but they can no longer be empty at this point.
        if (ItemNameTxt.Text == "" || ItemNameDefLangTxt.Text == "" || ItemCodeTxt.Text == "" || BarCodeTxt.Text == ""
            || ItemModeCmb.Text == "" || UnitCmb.Text == "" || CategoryCmb.Text == "" || ManufactCmb.Text == ""
            || RackCmb.Text == "" || TaxClassCmb.Text == "" || CostRateTxt.Text == "" || SalesRateTxt.Text == ""
            || WholeSaleRateTxt.Text == "" || MRPTxt.Text == "" || ReOrderLevelTxt.Text == "" || DiscountPerTxt.Text == ""
            || ExpiryCmb.Text == "")
        {
            Interaction.MsgBox("Please Fill Compleatly", MsgBoxStyle.OkOnly);
            return;
        }

        // Runs only after every field check has passed and before any lookup or write.
        SaveLastValue_Click(sender, e);

        // The lookups use form-level connections built from Form1's connection text. Each one is
        // closed first if it is still open, because calling Open on an already open SqlConnection
        // throws.
        con2.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
        if (con2.State == ConnectionState.Open) con2.Close();
        con2.Open();
        cmd2 = con2.CreateCommand();
        cmd2.CommandType = CommandType.Text;
        cmd2.CommandText = "Select ItemCode FROM ItemHeadTbl WHERE ItemCode = @ItemCode";
        cmd2.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
        cmd2.ExecuteNonQuery();
        SqlDataReader codeReader = cmd2.ExecuteReader();
        // Only the first matching row is read. The exact string comparison below decides whether
        // the code is a duplicate.
        if (codeReader.Read()) existingCode = codeReader[0].ToString();
        con2.Close();
        if (ItemCodeTxt.Text == existingCode)
        {
            Interaction.MsgBox("Item Code already exist", MsgBoxStyle.OkOnly);
            return;
        }

        con3.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
        if (con3.State == ConnectionState.Open) con3.Close();
        con3.Open();
        cmd3 = con3.CreateCommand();
        cmd3.CommandType = CommandType.Text;
        // The barcode must be new in the item table.
        cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode";
        cmd3.Parameters.Add("@ItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text;
        cmd3.ExecuteNonQuery();
        SqlDataReader barcodeReader = cmd3.ExecuteReader();
        if (barcodeReader.Read()) existingBarcode = barcodeReader[0].ToString();
        con3.Close();
        if (BarCodeTxt.Text == existingBarcode)
        {
            Interaction.MsgBox("Barcode already exist", MsgBoxStyle.OkOnly);
            return;
        }

        con31.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
        if (con31.State == ConnectionState.Open) con31.Close();
        con31.Open();
        cmd31 = con31.CreateCommand();
        cmd31.CommandType = CommandType.Text;
        // The same barcode is also checked against the conversion barcodes, so an item barcode
        // cannot clash with a barcode already used by a unit conversion.
        cmd31.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode";
        cmd31.Parameters.Add("@ConvBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text;
        cmd31.ExecuteNonQuery();
        SqlDataReader convReader = cmd31.ExecuteReader();
        if (convReader.Read()) existingConvBarcode = convReader[0].ToString();
        con31.Close();
        if (BarCodeTxt.Text == existingConvBarcode)
        {
            Interaction.MsgBox("Barcode Already Exist in Unit Conversions.", MsgBoxStyle.OkOnly);
            return;
        }

        this.Cursor = Cursors.WaitCursor;
        SaveBtn2.Enabled = false;
        saveandnew.Enabled = false;

        // The inserts use MdiMainFrm's connection text rather than Form1's, with Persist Security
        // Info=True appended. That setting lets the connection keep its password in
        // ConnectionString after it opens. The same text is reused for the conversion-row
        // connections.
        string connectionText = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";

        SqlConnection itemCon = new SqlConnection(connectionText);
        SqlCommand itemCmd = new SqlCommand(
            "insert into ItemHeadTbl (ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, " +
            "ItemCategory, ItemManufacturer, ItemRack, ItemTAXClass, ItemPurchaseVatPer, ItemSalesVatPer, ItemSGSTPer, " +
            "ItemCGSTPer, ItemIGSTPer, ItemCESSPer, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, " +
            "ItemReOrderLevel, ItemDiscountPer, ItemDescription, ItemBatchStatus, ItemMinRate, ItemMaxRate, " +
            "ItemMinMaxStatus, ItemSection, ItemServiceReminder, ItemServiceRemindDays, ItemDueTittle, " +
            "ItemCountryOfOrigin, ItemContinuation, ItemAddons, ItemAnywareSearch, ItemSupplier, ItemRebatePer, " +
            "ItemLastCost, ItemAverageCost, ItemLandingCost) " +
            "values (@IItemName, @IItemNameOthLang, @IItemCode, @IItemBarcode, @IItemMode, @IItemUnit, @IItemUnitConv, " +
            "@IItemCategory, @IItemManufacturer, @IItemRack, @IItemTAXClass, @IItemPurchaseVatPer, @IItemSalesVatPer, " +
            "@IItemSGSTPer, @IItemCGSTPer, @IItemIGSTPer, @IItemCESSPer, @IItemCostRate, @IItemSaleRate, " +
            "@IItemWholesaleRate, @IItemMRPRate, @IItemReOrderLevel, @IItemDiscountPer, @IItemDescription, " +
            "@IItemBatchStatus, @IItemMinRate, @IItemMaxRate, @IItemMinMaxStatus, @IItemSection, @IItemServiceReminder, " +
            "@IItemServiceRemindDays, @IItemDueTittle, @IItemCountryOfOrigin, @IItemContinuation, @IItemAddons, " +
            "@IItemAnywareSearch, @IItemSupplier, @IItemRebatePer, @IItemLastCost, @IItemAverageCost, @IItemLandingCost)",
            itemCon);
        itemCmd.Parameters.Add("@IItemName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
        itemCmd.Parameters.Add("@IItemNameOthLang", SqlDbType.VarChar).Value = ItemNameDefLangTxt.Text;
        itemCmd.Parameters.Add("@IItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
        itemCmd.Parameters.Add("@IItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text;
        itemCmd.Parameters.Add("@IItemMode", SqlDbType.VarChar).Value = ItemModeCmb.Text;
        itemCmd.Parameters.Add("@IItemUnit", SqlDbType.VarChar).Value = UnitCmb.Text;
        // This stored flag is derived only from the unit choice, so it always agrees with whether
        // conversion rows are written below.
        itemCmd.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value =
            UnitCmb.Text == "Unit Conversion" ? "Conversion Enabled" : "Conversion Disabled";
        itemCmd.Parameters.Add("@IItemCategory", SqlDbType.VarChar).Value = CategoryCmb.Text;
        itemCmd.Parameters.Add("@IItemManufacturer", SqlDbType.VarChar).Value = ManufactCmb.Text;
        itemCmd.Parameters.Add("@IItemRack", SqlDbType.VarChar).Value = RackCmb.Text;
        itemCmd.Parameters.Add("@IItemTAXClass", SqlDbType.VarChar).Value = TaxClassCmb.Text;
        // Tax percentages go through Conversion.Val, so blank or non-numeric boxes are stored as
        // 0.
        itemCmd.Parameters.Add("@IItemPurchaseVatPer", SqlDbType.Money).Value = Conversion.Val(PurchaseVATPerTextBox.Text);
        itemCmd.Parameters.Add("@IItemSalesVatPer", SqlDbType.Money).Value = Conversion.Val(SalesVatPerTextBox.Text);
        itemCmd.Parameters.Add("@IItemSGSTPer", SqlDbType.Money).Value = Conversion.Val(SGSTPerTextBox.Text);
        itemCmd.Parameters.Add("@IItemCGSTPer", SqlDbType.Money).Value = Conversion.Val(CGSTPerTextBox.Text);
        itemCmd.Parameters.Add("@IItemIGSTPer", SqlDbType.Money).Value = Conversion.Val(IGSTPerTextBox.Text);
        itemCmd.Parameters.Add("@IItemCESSPer", SqlDbType.Money).Value = Conversion.Val(CessPerTextBox.Text);
        // For a normal unit, the item's four rates come from the main rate boxes. For a
        // unit-conversion item, they come from exactly one conversion row, because the three
        // conditions below exclude each other and together cover every case.
        if (UnitCmb.Text != "Unit Conversion")
        {
            itemCmd.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Conversion.Val(CostRateTxt.Text);
            itemCmd.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Conversion.Val(SalesRateTxt.Text);
            itemCmd.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Conversion.Val(WholeSaleRateTxt.Text);
            itemCmd.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Conversion.Val(MRPTxt.Text);
        }
        else
        {
            // With MoreConverChk unchecked, the 2nd row's rates are used. With it checked and no
            // 4th unit name, the 3rd row's rates are used. With it checked and a 4th unit name,
            // the 4th row's rates are used. For example, checked with UnitName4th set to "BOX"
            // takes Cost4th and the other 4th-row boxes.
            if (!MoreConverChk.Checked)
            {
                itemCmd.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Conversion.Val(Cost2nd.Text);
                itemCmd.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Conversion.Val(RetailAmt2nd.Text);
                itemCmd.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Conversion.Val(WholeSale2nd.Text);
                itemCmd.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Conversion.Val(MRPPrice2nd.Text);
            }
            if (MoreConverChk.Checked && UnitName4th.Text == "")
            {
                itemCmd.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Conversion.Val(Cost3rd.Text);
                itemCmd.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Conversion.Val(RetailAmt3rd.Text);
                itemCmd.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Conversion.Val(WholeSale3rd.Text);
                itemCmd.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Conversion.Val(MRPPrice3rd.Text);
            }
            if (MoreConverChk.Checked && UnitName4th.Text != "")
            {
                itemCmd.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Conversion.Val(Cost4th.Text);
                itemCmd.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Conversion.Val(RetailAmt4th.Text);
                itemCmd.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Conversion.Val(WholeSale4th.Text);
                itemCmd.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Conversion.Val(MRPPrice4th.Text);
            }
        }
        itemCmd.Parameters.Add("@IItemReOrderLevel", SqlDbType.Money).Value = Conversion.Val(ReOrderLevelTxt.Text);
        itemCmd.Parameters.Add("@IItemDiscountPer", SqlDbType.Money).Value = Conversion.Val(DiscountPerTxt.Text);
        itemCmd.Parameters.Add("@IItemDescription", SqlDbType.VarChar).Value = DescriptionTxt.Text;
        itemCmd.Parameters.Add("@IItemBatchStatus", SqlDbType.VarChar).Value = ExpiryCmb.Text;
        itemCmd.Parameters.Add("@IItemMinRate", SqlDbType.Money).Value = Conversion.Val(MinRateTxt.Text);
        itemCmd.Parameters.Add("@IItemMaxRate", SqlDbType.Money).Value = Conversion.Val(MaxRateTxt.Text);
        itemCmd.Parameters.Add("@IItemMinMaxStatus", SqlDbType.VarChar).Value = MinMaxStatusCmb.Text;
        itemCmd.Parameters.Add("@IItemSection", SqlDbType.VarChar).Value = SectionCmb.Text;
        itemCmd.Parameters.Add("@IItemServiceReminder", SqlDbType.VarChar).Value = SrvRemindercmb.Text;
        itemCmd.Parameters.Add("@IItemServiceRemindDays", SqlDbType.VarChar).Value = SrvReminderTxt.Text;
        itemCmd.Parameters.Add("@IItemDueTittle", SqlDbType.VarChar).Value = DueTittleCmb.Text;
        itemCmd.Parameters.Add("@IItemCountryOfOrigin", SqlDbType.VarChar).Value = CountryofOrgintxt.Text;
        // Every new item is stored as "Continue". The transaction-form refresh near the end
        // filters on that same value, so the new item shows up there.
        itemCmd.Parameters.Add("@IItemContinuation", SqlDbType.VarChar).Value = "Continue";
        itemCmd.Parameters.Add("@IItemAddons", SqlDbType.VarChar).Value = "Disable";
        // A space-joined search string. For example, name "Rice", code "R1", barcode "111" and an
        // empty description give "Rice R1 111 " with a trailing space.
        itemCmd.Parameters.Add("@IItemAnywareSearch", SqlDbType.VarChar).Value =
            ItemNameTxt.Text + " " + ItemCodeTxt.Text + " " + BarCodeTxt.Text + " " + DescriptionTxt.Text;
        itemCmd.Parameters.Add("@IItemSupplier", SqlDbType.VarChar).Value = SupplierCMB.Text;
        itemCmd.Parameters.Add("@IItemRebatePer", SqlDbType.Money).Value = Conversion.Val(RebatePer.Text);
        // Last, average and landing cost all start from CostRateTxt in both unit modes, while
        // ItemCostRate may come from a conversion row.
        itemCmd.Parameters.Add("@IItemLastCost", SqlDbType.Money).Value = Conversion.Val(CostRateTxt.Text);
        itemCmd.Parameters.Add("@IItemAverageCost", SqlDbType.Money).Value = Conversion.Val(CostRateTxt.Text);
        itemCmd.Parameters.Add("@IItemLandingCost", SqlDbType.Money).Value = Conversion.Val(CostRateTxt.Text);
        if (itemCon.State == ConnectionState.Open) itemCon.Close();
        itemCon.Open();
        // A result other than exactly one affected row only shows "Error". Execution still
        // continues to the update and the conversion inserts.
        if (itemCmd.ExecuteNonQuery() != 1)
            Interaction.MsgBox("Error", MsgBoxStyle.OkOnly);
        itemCon.Close();

        conu.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
        if (conu.State == ConnectionState.Open) conu.Close();
        conu.Open();
        cmdu = conu.CreateCommand();
        cmdu.CommandType = CommandType.Text;
        // The insert sent the other-language name as VarChar. This rewrites it by item code with
        // an NVarChar parameter, so the column receives the Unicode text. It relies on the code
        // being unique, which the duplicate check above ensures.
        cmdu.CommandText = "Update ItemHeadTbl SET ItemNameOthLang = @OthLangName where ItemCode = @ItemCode";
        cmdu.Parameters.Add("@OthLangName", SqlDbType.NVarChar).Value = ItemNameDefLangTxt.Text;
        cmdu.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
        cmdu.ExecuteNonQuery();
        conu.Close();

        if (UnitCmb.Text == "Unit Conversion")
        {
            // One statement text is shared by all four conversion rows, and each row gets its own
            // connection and command. Prices are passed as the raw box text in VarChar parameters
            // rather than converted with Conversion.Val.
            const string convInsertSql =
                "insert into UnitConvertionHead (ConvItemCode, ConvMainUnit, ConvtedUnit, ConvUnitOfMessure, " +
                "ConvCostPrice, ConvRetailPrice, ConvWholesalePrice, ConvMRP, ConvBarcode, ConvItemName, " +
                "ConvLastCost, ConvAverageCost, ConvLandingCost) " +
                "values (@CConvItemCode, @CConvMainUnit, @CConvtedUnit, @CConvUnitOfMessure, @CConvCostPrice, " +
                "@CConvRetailPrice, @CConvWholesalePrice, @CConvMRP, @CConvBarcode, @CConvItemName, " +
                "@CConvLastCost, @CConvAverageCost, @CConvLandingCost)";

            // A conversion row is written only when all ten of its fields are non-empty. A partly
            // filled row is skipped with no message. Rows are inserted in order: bigger, 2nd, 3rd,
            // 4th.
            if (ItemCodeTxt.Text != "" && UnitNameBigger.Text != "" && QtyBigger.Text != "" && ConvUnitBigger.Text != ""
                && CostBigger.Text != "" && RetailAmtBigger.Text != "" && WholeSaleBigger.Text != ""
                && MRPPriceBigger.Text != "" && BarcodeBigger.Text != "" && ItemNameBigger.Text != "")
            {
                SqlConnection biggerCon = new SqlConnection(connectionText);
                SqlCommand biggerCmd = new SqlCommand(convInsertSql, biggerCon);
                biggerCmd.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                biggerCmd.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitNameBigger.Text;
                biggerCmd.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = QtyBigger.Text;
                biggerCmd.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnitBigger.Text;
                biggerCmd.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = CostBigger.Text;
                biggerCmd.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmtBigger.Text;
                biggerCmd.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSaleBigger.Text;
                biggerCmd.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPriceBigger.Text;
                biggerCmd.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = BarcodeBigger.Text;
                biggerCmd.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemNameBigger.Text;
                // The row's own cost text is reused for last, average and landing cost, just as
                // the item row reuses CostRateTxt.
                biggerCmd.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = CostBigger.Text;
                biggerCmd.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = CostBigger.Text;
                biggerCmd.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = CostBigger.Text;
                if (biggerCon.State == ConnectionState.Open) biggerCon.Close();
                biggerCon.Open();
                if (biggerCmd.ExecuteNonQuery() != 1)
                    Interaction.MsgBox("Error", MsgBoxStyle.OkOnly);
                biggerCon.Close();
            }

            // The 2nd row, under the same all-fields-filled rule.
            if (ItemCodeTxt.Text != "" && UnitName2nd.Text != "" && Qty2nd.Text != "" && ConvUnit2nd.Text != ""
                && Cost2nd.Text != "" && RetailAmt2nd.Text != "" && WholeSale2nd.Text != ""
                && MRPPrice2nd.Text != "" && Barcode2nd.Text != "" && ItemName2nd.Text != "")
            {
                SqlConnection secondCon = new SqlConnection(connectionText);
                SqlCommand secondCmd = new SqlCommand(convInsertSql, secondCon);
                secondCmd.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                secondCmd.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName2nd.Text;
                secondCmd.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty2nd.Text;
                secondCmd.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit2nd.Text;
                secondCmd.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost2nd.Text;
                secondCmd.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt2nd.Text;
                secondCmd.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale2nd.Text;
                secondCmd.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice2nd.Text;
                secondCmd.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode2nd.Text;
                secondCmd.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName2nd.Text;
                secondCmd.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost2nd.Text;
                secondCmd.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = Cost2nd.Text;
                secondCmd.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = Cost2nd.Text;
                if (secondCon.State == ConnectionState.Open) secondCon.Close();
                secondCon.Open();
                if (secondCmd.ExecuteNonQuery() != 1)
                    Interaction.MsgBox("Error", MsgBoxStyle.OkOnly);
                secondCon.Close();
            }

            // The 3rd row, under the same all-fields-filled rule.
            if (ItemCodeTxt.Text != "" && UnitName3rd.Text != "" && Qty3rd.Text != "" && ConvUnit3rd.Text != ""
                && Cost3rd.Text != "" && RetailAmt3rd.Text != "" && WholeSale3rd.Text != ""
                && MRPPrice3rd.Text != "" && Barcode3rd.Text != "" && ItemName3rd.Text != "")
            {
                SqlConnection thirdCon = new SqlConnection(connectionText);
                SqlCommand thirdCmd = new SqlCommand(convInsertSql, thirdCon);
                thirdCmd.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                thirdCmd.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName3rd.Text;
                thirdCmd.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty3rd.Text;
                thirdCmd.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit3rd.Text;
                thirdCmd.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost3rd.Text;
                thirdCmd.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt3rd.Text;
                thirdCmd.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale3rd.Text;
                thirdCmd.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice3rd.Text;
                thirdCmd.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode3rd.Text;
                thirdCmd.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName3rd.Text;
                thirdCmd.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost3rd.Text;
                thirdCmd.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = Cost3rd.Text;
                thirdCmd.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = Cost3rd.Text;
                if (thirdCon.State == ConnectionState.Open) thirdCon.Close();
                thirdCon.Open();
                if (thirdCmd.ExecuteNonQuery() != 1)
                    Interaction.MsgBox("Error", MsgBoxStyle.OkOnly);
                thirdCon.Close();
            }

            // The 4th row. Its unit name also chose the item rates above, so a named but
            // incomplete 4th row still sets the item's rates from the 4th-row boxes.
            if (ItemCodeTxt.Text != "" && UnitName4th.Text != "" && Qty4th.Text != "" && ConvUnit4th.Text != ""
                && Cost4th.Text != "" && RetailAmt4th.Text != "" && WholeSale4th.Text != ""
                && MRPPrice4th.Text != "" && Barcode4th.Text != "" && ItemName4th.Text != "")
            {
                SqlConnection fourthCon = new SqlConnection(connectionText);
                SqlCommand fourthCmd = new SqlCommand(convInsertSql, fourthCon);
                fourthCmd.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                fourthCmd.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName4th.Text;
                fourthCmd.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty4th.Text;
                fourthCmd.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit4th.Text;
                fourthCmd.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost4th.Text;
                fourthCmd.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt4th.Text;
                fourthCmd.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale4th.Text;
                fourthCmd.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice4th.Text;
                fourthCmd.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode4th.Text;
                fourthCmd.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName4th.Text;
                fourthCmd.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost4th.Text;
                fourthCmd.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = Cost4th.Text;
                fourthCmd.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = Cost4th.Text;
                if (fourthCon.State == ConnectionState.Open) fourthCon.Close();
                fourthCon.Open();
                if (fourthCmd.ExecuteNonQuery() != 1)
                    Interaction.MsgBox("Error", MsgBoxStyle.OkOnly);
                fourthCon.Close();
            }
        }

        // Restored once all writes are done, before the auto-numbering updates and refreshes run.
        this.Cursor = Cursors.Default;
        SaveBtn2.Enabled = true;
        saveandnew.Enabled = true;

        // The auto code and auto barcode updates run only when their status box reads exactly
        // "Enable", and only after the item has been saved.
        if (ItemCodeStatusTextBox.Text == "Enable") UpdateItemCodeAuto();
        if (BarcodeStatusTextBox.Text == "Enable") UpdateAutoBarcode();

        // An open transaction form is refreshed only when its heavy-item-list box does not show
        // "Manage Heavy Item List". The items are refilled with the "Continue" filter and the
        // conversion table is refilled in full, so the new item and its conversions become
        // available there.
        if (My.MyProject.Forms.MainTransaction2.Visible
            && My.MyProject.Forms.MainTransaction2.HeavyItemListTxt.Text != "Manage Heavy Item List")
        {
            My.MyProject.Forms.MainTransaction2.ItemHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            My.MyProject.Forms.MainTransaction2.ItemHeadTblTableAdapter.FillByItemContinuation(My.MyProject.Forms.MainTransaction2.DordaFenDBDataSet.ItemHeadTbl, "Continue");
            My.MyProject.Forms.MainTransaction2.UnitConvertionHeadTableAdapter.Connection.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            My.MyProject.Forms.MainTransaction2.UnitConvertionHeadTableAdapter.Fill(My.MyProject.Forms.MainTransaction2.DordaFenDBDataSet.UnitConvertionHead);
        }
        // An open product list is refilled with all items so the new row appears.
        if (My.MyProject.Forms.ProductListFrm.Visible)
        {
            My.MyProject.Forms.ProductListFrm.ItemHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            My.MyProject.Forms.ProductListFrm.ItemHeadTblTableAdapter.Fill(My.MyProject.Forms.ProductListFrm.DordaFenDBDataSet.ItemHeadTbl);
        }

        // The controls are removed and rebuilt from the designer, and the load handler runs again,
        // so every field returns to its starting state. The old controls are disposed once removed.
        Control[] oldControls = new Control[this.Controls.Count];
        // Copied into an array first, so the controls can be disposed after Clear without
        // iterating a collection that is being changed.
        this.Controls.CopyTo(oldControls, 0);
        this.Controls.Clear();
        foreach (Control oldControl in oldControls) oldControl.Dispose();
        InitializeComponent();
        // Reruns the load handler on the new controls to reapply its setup. The event args are
        // passed as both sender and args.
        NewItemFrm_Load(e, e);
        // The rebuilt shape is stretched to the form's current size and placed at the top-left
        // corner, so it covers the whole form.
        RectangleShape2.Width = this.Width;
        RectangleShape2.Height = this.Height;
        RectangleShape2.Left = 0;
        RectangleShape2.Top = 0;
    }
}
