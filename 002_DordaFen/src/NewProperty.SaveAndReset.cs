/*
 * Saves a new property item entered on this form, then rebuilds the form so the next item can be
 * entered. saveandnew_Click first normalizes and validates the form's fields and returns early,
 * with a message and before any database write, whenever a check fails. It then makes sure the
 * item code and barcode are not already taken, inserts one ItemHeadTbl row and, for some item
 * modes, a matching LedgerHeadTbl row. After that it advances the code and barcode serials,
 * refills the item lists of other open forms and recreates every control. The connection and
 * command fields (con2, con3, con31, con372 and their commands) are reused on every click and are
 * opened and closed within each step.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using System.Windows.Forms;
using Microsoft.VisualBasic;

namespace DordaFen
{
    public partial class NewProperty : System.Windows.Forms.Form
    {
        /// <summary>
        /// Every step runs in order on the UI thread, so the wait cursor and disabled buttons only
        /// matter while the inserts are running.
        /// </summary>
        private void saveandnew_Click(object sender, EventArgs e)
        {
            // The mode is set before any check, so the required-field check below never fails on
            // an empty mode.
            ItemModeCmb.Text = "PROPERTY";

            // Validate rates
            if (MinMaxStatusCmb.Text == "Enabled" & (Conversion.Val(MaxRateTxt.Text) == 0d | Conversion.Val(MinRateTxt.Text) == 0d))
            {
                // Reached only when min/max rates are enabled and either rate reads as zero.
                // Conversion.Val reads the leading number, so a blank or non-numeric entry counts
                // as zero: MinRate "5" with MaxRate "" gets Val("") = 0 and is rejected.
                Interaction.MsgBox("Please Enter Minium Rate Or Maximum Rate", MsgBoxStyle.OkOnly, null);
                return;
            }

            // Remove special chars in code if needed
            if (ItemCodeAvoidSpecialCharTextBox.Text == "Reject Special Characters")
            {
                // Each character in this set is removed from the item code. The code keeps
                // letters, digits and any characters not listed here.
                string specialChars = "!@#$%^&*()_+=~`*-[{]}|\\;:'<,>.?/";
                char[] codeChars = ItemCodeTxt.Text.ToCharArray();
                // Marked characters become spaces first, and the Replace below then removes all
                // spaces at once. Spaces the user typed are dropped too, so "AB-12 X" becomes
                // "AB12X".
                for (int index = 0; index < codeChars.Length; index++)
                {
                    if (specialChars.IndexOf(codeChars[index]) >= 0)
                        codeChars[index] = ' ';
                }
                // Writing the cleaned code back to ItemCodeTxt means the space check, the
                // duplicate check and the insert all see the cleaned value. In this mode the code
                // can no longer fail the space check.
                ItemCodeTxt.Text = new string(codeChars);
                ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "");
            }

            // Reject leading or trailing spaces in name, code and barcode
            if (HasOuterSpace(ItemNameTxt.Text) | HasOuterSpace(ItemNameDefLangTxt.Text) | HasOuterSpace(ItemCodeTxt.Text) | HasOuterSpace(BarCodeTxt.Text))
            {
                // The single | evaluates all four HasOuterSpace calls. Any one leading or trailing
                // space in the name, the other-language name, the code or the barcode opens the
                // ErrorUnwantedSpaces dialog and stops the save.
                My.MyProject.Forms.ErrorUnwantedSpaces.ShowDialog();
                return;
            }

            // Blank numeric fields default to "0" and blank expiry defaults to "Disabled", so
            // these fields pass the completeness check below and are stored as zero or Disabled.
            if (CostRateTxt.Text == "") CostRateTxt.Text = "0";
            if (SalesRateTxt.Text == "") SalesRateTxt.Text = "0";
            if (WholeSaleRateTxt.Text == "") WholeSaleRateTxt.Text = "0";
            if (MRPTxt.Text == "") MRPTxt.Text = "0";
            if (ReOrderLevelTxt.Text == "") ReOrderLevelTxt.Text = "0";
            if (DiscountPerTxt.Text == "") DiscountPerTxt.Text = "0";
            if (ExpiryCmb.Text == "") ExpiryCmb.Text = "Disabled";
            // A blank reminder-day count turns the reminder off and clears the checkbox, which the
            // next line then reads.
            if (SrvReminderTxt.Text == "")
            {
                SrvReminderTxt.Text = "0";
                SrvRemindercmb.Text = "Disabled";
                ReminderChk.Checked = false;
            }
            // The checkbox decides the stored reminder status. The combo value set above is
            // replaced here in every case.
            SrvRemindercmb.Text = ReminderChk.Checked ? "Enabled" : "Disabled";

            // Validate item name and code, barcodes
            if (ItemNameTxt.Text == "" | ItemNameDefLangTxt.Text == "" | ItemCodeTxt.Text == "" | BarCodeTxt.Text == ""
                | ItemModeCmb.Text == "" | UnitCmb.Text == "" | CategoryCmb.Text == "" | ManufactCmb.Text == ""
                | RackCmb.Text == "" | TaxClassCmb.Text == "" | CostRateTxt.Text == "" | SalesRateTxt.Text == ""
                | WholeSaleRateTxt.Text == "" | MRPTxt.Text == "" | ReOrderLevelTxt.Text == "" | DiscountPerTxt.Text == ""
                | ExpiryCmb.Text == "")
            {
                // Each listed field must hold text. The defaults applied above mean only the name,
                // code, barcode, mode, unit, category, manufacturer, rack and tax class can still
                // be blank at this point.
                Interaction.MsgBox("Please Fill Compleatly", MsgBoxStyle.OkOnly, null);
                return;
            }

            // This runs before the duplicate checks, so it has already run even when one of those
            // checks rejects the save.
            SaveLastValue_Click(sender, e);

            // Uniqueness of the item code
            string existingCode = null;
            // The lookup reads the connection string from Form1's DTConText text box.
            con2.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            if (con2.State == ConnectionState.Open) con2.Close();
            con2.Open();
            cmd2 = con2.CreateCommand();
            cmd2.CommandType = CommandType.Text;
            cmd2.CommandText = "Select ItemCode FROM ItemHeadTbl WHERE ItemCode = @ItemCode";
            cmd2.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
            cmd2.ExecuteNonQuery();
            SqlDataReader codeReader = cmd2.ExecuteReader();
            // A returned row means the code exists. With no row, existingCode stays null.
            if (codeReader.Read()) existingCode = codeReader[0].ToString();
            con2.Close();
            // With no match, null becomes "", and this never equals the code because the
            // completeness check already rejected an empty code. Without that earlier check, an
            // empty code would be reported as a duplicate.
            if (ItemCodeTxt.Text == (existingCode ?? ""))
            {
                Interaction.MsgBox("Item Code already exist", MsgBoxStyle.OkOnly, null);
                return;
            }

            // Uniqueness of the barcode
            string existingBarcode = null;
            // Same lookup pattern as the code check, but it matches the barcode against the
            // ItemBarcode values of existing items.
            con3.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            if (con3.State == ConnectionState.Open) con3.Close();
            con3.Open();
            cmd3 = con3.CreateCommand();
            cmd3.CommandType = CommandType.Text;
            cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode";
            cmd3.Parameters.Add("@ItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text;
            cmd3.ExecuteNonQuery();
            SqlDataReader barcodeReader = cmd3.ExecuteReader();
            if (barcodeReader.Read()) existingBarcode = barcodeReader[0].ToString();
            con3.Close();
            // As with the code, a missing row becomes "", and the barcode was already checked to
            // be non-empty.
            if (BarCodeTxt.Text == (existingBarcode ?? ""))
            {
                Interaction.MsgBox("Barcode already exist", MsgBoxStyle.OkOnly, null);
                return;
            }

            // Uniqueness of the barcode in unit conversions
            string existingConvBarcode = null;
            // The barcode must also differ from every conversion barcode in UnitConvertionHead, so
            // one scanned value cannot point to both an item and a unit conversion.
            con31.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            if (con31.State == ConnectionState.Open) con31.Close();
            con31.Open();
            cmd31 = con31.CreateCommand();
            cmd31.CommandType = CommandType.Text;
            cmd31.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode";
            cmd31.Parameters.Add("@ConvBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text;
            cmd31.ExecuteNonQuery();
            SqlDataReader convReader = cmd31.ExecuteReader();
            if (convReader.Read()) existingConvBarcode = convReader[0].ToString();
            con31.Close();
            // Matches the barcode checks above: the save stops only when a row with the same value
            // was read.
            if (BarCodeTxt.Text == (existingConvBarcode ?? ""))
            {
                Interaction.MsgBox("Barcode Already Exist in Unit Conversions.", MsgBoxStyle.OkOnly, null);
                return;
            }

            // The wait cursor and both save buttons stay this way until after the ledger step,
            // when they are reset just before the serials advance.
            this.Cursor = Cursors.WaitCursor;
            SaveBtn2.Enabled = false;
            saveandnew.Enabled = false;

            // Save to ItemHeadTbl
            SqlConnection itemConnection = new SqlConnection(My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
            // The item insert runs on its own connection built from MdiMainFrm's DTConText text
            // plus Persist Security Info. The duplicate checks used Form1's text box instead.
            SqlCommand itemCommand = new SqlCommand(@"insert into ItemHeadTbl
(ItemName,
ItemNameOthLang,
ItemCode,
ItemBarcode,
ItemMode,
ItemUnit,
ItemUnitConv,
ItemCategory,
ItemManufacturer,
ItemRack,
ItemTAXClass,
ItemPurchaseVatPer,
ItemSalesVatPer,
ItemSGSTPer,
ItemCGSTPer,
ItemIGSTPer,
ItemCESSPer,
ItemCostRate,
ItemSaleRate,
ItemWholesaleRate,
ItemMRPRate,
ItemReOrderLevel,
ItemDiscountPer,
ItemDescription,
ItemBatchStatus,
ItemMinRate,
ItemMaxRate,
ItemMinMaxStatus,
ItemSection,
ItemServiceReminder,
ItemServiceRemindDays,
ItemDueTittle,
PropertyAvailability,
PropertyPayScheme)
values(
@IItemName,
@IItemNameOthLang,
@IItemCode,
@IItemBarcode,
@IItemMode,
@IItemUnit,
@IItemUnitConv,
@IItemCategory,
@IItemManufacturer,
@IItemRack,
@IItemTAXClass,
@IItemPurchaseVatPer,
@IItemSalesVatPer,
@IItemSGSTPer,
@IItemCGSTPer,
@IItemIGSTPer,
@IItemCESSPer,
@IItemCostRate,
@IItemSaleRate,
@IItemWholesaleRate,
@IItemMRPRate,
@IItemReOrderLevel,
@IItemDiscountPer,
@IItemDescription,
@IItemBatchStatus,
@IItemMinRate,
@IItemMaxRate,
@IItemMinMaxStatus,
@IItemSection,
@IItemServiceReminder,
@IItemServiceRemindDays,
@IItemDueTittle,
@IPropertyAvailability,
@IPropertyPayScheme)", itemConnection);
            itemCommand.Parameters.Add("@IItemName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
            itemCommand.Parameters.Add("@IItemNameOthLang", SqlDbType.VarChar).Value = ItemNameDefLangTxt.Text;
            itemCommand.Parameters.Add("@IItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
            itemCommand.Parameters.Add("@IItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text;
            itemCommand.Parameters.Add("@IItemMode", SqlDbType.VarChar).Value = ItemModeCmb.Text;
            itemCommand.Parameters.Add("@IItemUnit", SqlDbType.VarChar).Value = UnitCmb.Text;
            // Derived from the unit choice: the unit "Unit Conversion" stores "Conversion
            // Enabled", and every other unit stores "Conversion Disabled".
            itemCommand.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value =
                UnitCmb.Text == "Unit Conversion" ? "Conversion Enabled" : "Conversion Disabled";
            itemCommand.Parameters.Add("@IItemCategory", SqlDbType.VarChar).Value = CategoryCmb.Text;
            itemCommand.Parameters.Add("@IItemManufacturer", SqlDbType.VarChar).Value = ManufactCmb.Text;
            itemCommand.Parameters.Add("@IItemRack", SqlDbType.VarChar).Value = RackCmb.Text;
            itemCommand.Parameters.Add("@IItemTAXClass", SqlDbType.VarChar).Value = TaxClassCmb.Text;
            // Percentages and rates are parsed with Conversion.Val into doubles for the Money
            // parameters. A value such as "12.5%" is stored as 12.5, and unparsable text is stored
            // as 0.
            itemCommand.Parameters.Add("@IItemPurchaseVatPer", SqlDbType.Money).Value = Conversion.Val(PurchaseVATPerTextBox.Text);
            itemCommand.Parameters.Add("@IItemSalesVatPer", SqlDbType.Money).Value = Conversion.Val(SalesVatPerTextBox.Text);
            itemCommand.Parameters.Add("@IItemSGSTPer", SqlDbType.Money).Value = Conversion.Val(SGSTPerTextBox.Text);
            itemCommand.Parameters.Add("@IItemCGSTPer", SqlDbType.Money).Value = Conversion.Val(CGSTPerTextBox.Text);
            itemCommand.Parameters.Add("@IItemIGSTPer", SqlDbType.Money).Value = Conversion.Val(IGSTPerTextBox.Text);
            itemCommand.Parameters.Add("@IItemCESSPer", SqlDbType.Money).Value = Conversion.Val(CessPerTextBox.Text);
            itemCommand.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Conversion.Val(CostRateTxt.Text);
            itemCommand.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Conversion.Val(SalesRateTxt.Text);
            itemCommand.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Conversion.Val(WholeSaleRateTxt.Text);
            itemCommand.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Conversion.Val(MRPTxt.Text);
            itemCommand.Parameters.Add("@IItemReOrderLevel", SqlDbType.Money).Value = Conversion.Val(ReOrderLevelTxt.Text);
            itemCommand.Parameters.Add("@IItemDiscountPer", SqlDbType.Money).Value = Conversion.Val(DiscountPerTxt.Text);
            itemCommand.Parameters.Add("@IItemDescription", SqlDbType.VarChar).Value = DescriptionTxt.Text;
            itemCommand.Parameters.Add("@IItemBatchStatus", SqlDbType.VarChar).Value = ExpiryCmb.Text;
            itemCommand.Parameters.Add("@IItemMinRate", SqlDbType.Money).Value = Conversion.Val(MinRateTxt.Text);
            itemCommand.Parameters.Add("@IItemMaxRate", SqlDbType.Money).Value = Conversion.Val(MaxRateTxt.Text);
            itemCommand.Parameters.Add("@IItemMinMaxStatus", SqlDbType.VarChar).Value = MinMaxStatusCmb.Text;
            itemCommand.Parameters.Add("@IItemSection", SqlDbType.VarChar).Value = SectionCmb.Text;
            itemCommand.Parameters.Add("@IItemServiceReminder", SqlDbType.VarChar).Value = SrvRemindercmb.Text;
            itemCommand.Parameters.Add("@IItemServiceRemindDays", SqlDbType.VarChar).Value = SrvReminderTxt.Text;
            itemCommand.Parameters.Add("@IItemDueTittle", SqlDbType.VarChar).Value = DueTittleCmb.Text;
            // Every new property row starts with the availability "Vacant". The pay scheme comes
            // from payschemecombo as typed.
            itemCommand.Parameters.Add("@IPropertyAvailability", SqlDbType.VarChar).Value = "Vacant";
            itemCommand.Parameters.Add("@IPropertyPayScheme", SqlDbType.VarChar).Value = payschemecombo.Text;
            if (itemConnection.State == ConnectionState.Open) itemConnection.Close();
            itemConnection.Open();
            // If the affected-row count is not 1, only an "Error" message is shown. The method
            // goes on to the ledger step, the serials and the reset in either case.
            if (itemCommand.ExecuteNonQuery() != 1)
                Interaction.MsgBox("Error", MsgBoxStyle.OkOnly, null);
            itemConnection.Close();

            // If dealing with FIXED ASSET, also save to LedgerHeadTbl
            if (ItemModeCmb.Text == "FIXED ASSET")
            {
                // Runs only when the mode text is "FIXED ASSET". It checks for a ledger whose
                // LedName equals the item name, using the same null-to-empty comparison as the
                // code check.
                string existingLedger = null;
                con372.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con372.State == ConnectionState.Open) con372.Close();
                con372.Open();
                cmd372 = con372.CreateCommand();
                cmd372.CommandType = CommandType.Text;
                cmd372.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @LedName";
                cmd372.Parameters.Add("@LedName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
                cmd372.ExecuteNonQuery();
                SqlDataReader ledgerReader = cmd372.ExecuteReader();
                if (ledgerReader.Read()) existingLedger = ledgerReader[0].ToString();
                con372.Close();
                // A ledger is inserted only when no ledger with this exact name was found. An
                // existing ledger of the same name is left as it is, and no second one is created.
                if ((existingLedger ?? "") != ItemNameTxt.Text)
                {
                    SqlConnection ledgerConnection = new SqlConnection(My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True");
                    // Fills LedgerInsertSql. The ledger takes the item name as both its display
                    // name and its name, and the item code as LedgID. Contact, tax and default
                    // fields get the placeholder "Nill", and the amounts get zero.
                    SqlCommand ledgerCommand = new SqlCommand(LedgerInsertSql, ledgerConnection);
                    ledgerCommand.Parameters.Add("@LLedDisplayName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
                    ledgerCommand.Parameters.Add("@LLedName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
                    ledgerCommand.Parameters.Add("@LLedgID", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                    ledgerCommand.Parameters.Add("@LLedTaxReg", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedMobNo", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedAddress", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedDescription", SqlDbType.VarChar).Value = "";
                    ledgerCommand.Parameters.Add("@LLedCreditLimitAmt", SqlDbType.Money).Value = 0d;
                    ledgerCommand.Parameters.Add("@LLedCreditLimitAmtPermission", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedCreditDaysLimit", SqlDbType.Int).Value = 0d;
                    ledgerCommand.Parameters.Add("@LLedCreditDaysPermission", SqlDbType.VarChar).Value = "Nill";
                    // A fixed-asset item becomes a "Fixed Assets" ledger under "Assets" with a
                    // debit ("Dr") account type and the "FIXED ASSETS" dashboard entry.
                    ledgerCommand.Parameters.Add("@LLedLedgerType", SqlDbType.VarChar).Value = "Fixed Assets";
                    ledgerCommand.Parameters.Add("@LLedgerUnder", SqlDbType.VarChar).Value = "Assets";
                    ledgerCommand.Parameters.Add("@LLedDashboardDisplay", SqlDbType.VarChar).Value = "FIXED ASSETS";
                    ledgerCommand.Parameters.Add("@LLedAct", SqlDbType.VarChar).Value = "Dr";
                    ledgerCommand.Parameters.Add("@LLedState", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedStateID", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedAccountSpecific", SqlDbType.VarChar).Value = "Normal";
                    ledgerCommand.Parameters.Add("@LLedArea", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedEmail", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedDefaultPricelist", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedDefaultMOP", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedDefaultDiscPer", SqlDbType.Money).Value = 0d;
                    ledgerCommand.Parameters.Add("@LDefTAXCatShortNo", SqlDbType.VarChar).Value = "Nill";
                    if (ledgerConnection.State == ConnectionState.Open) ledgerConnection.Close();
                    ledgerConnection.Open();
                    if (ledgerCommand.ExecuteNonQuery() != 1)
                        Interaction.MsgBox("Error", MsgBoxStyle.OkOnly, null);
                    ledgerConnection.Close();
                }
            }

            // If dealing with CONSUMABLES, also save to LedgerHeadTbl
            if (ItemModeCmb.Text == "CONSUMABLES")
            {
                // Same lookup and insert as the fixed-asset branch, but it runs when the mode text
                // is "CONSUMABLES", and it reuses con372 and cmd372.
                string existingLedger = null;
                con372.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con372.State == ConnectionState.Open) con372.Close();
                con372.Open();
                cmd372 = con372.CreateCommand();
                cmd372.CommandType = CommandType.Text;
                cmd372.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @LedName";
                cmd372.Parameters.Add("@LedName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
                cmd372.ExecuteNonQuery();
                SqlDataReader ledgerReader = cmd372.ExecuteReader();
                if (ledgerReader.Read()) existingLedger = ledgerReader[0].ToString();
                con372.Close();
                if ((existingLedger ?? "") != ItemNameTxt.Text)
                {
                    SqlConnection ledgerConnection = new SqlConnection(My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True");
                    SqlCommand ledgerCommand = new SqlCommand(LedgerInsertSql, ledgerConnection);
                    ledgerCommand.Parameters.Add("@LLedDisplayName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
                    ledgerCommand.Parameters.Add("@LLedName", SqlDbType.VarChar).Value = ItemNameTxt.Text;
                    ledgerCommand.Parameters.Add("@LLedgID", SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                    ledgerCommand.Parameters.Add("@LLedTaxReg", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedMobNo", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedAddress", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedDescription", SqlDbType.VarChar).Value = "";
                    ledgerCommand.Parameters.Add("@LLedCreditLimitAmt", SqlDbType.Money).Value = 0d;
                    ledgerCommand.Parameters.Add("@LLedCreditLimitAmtPermission", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedCreditDaysLimit", SqlDbType.Int).Value = 0d;
                    ledgerCommand.Parameters.Add("@LLedCreditDaysPermission", SqlDbType.VarChar).Value = "Nill";
                    // A consumable becomes an "Expenses" ledger under "Indirect Expenses" with no
                    // dashboard entry ("NONE"). All other values match the fixed-asset ledger.
                    ledgerCommand.Parameters.Add("@LLedLedgerType", SqlDbType.VarChar).Value = "Expenses";
                    ledgerCommand.Parameters.Add("@LLedgerUnder", SqlDbType.VarChar).Value = "Indirect Expenses";
                    ledgerCommand.Parameters.Add("@LLedDashboardDisplay", SqlDbType.VarChar).Value = "NONE";
                    ledgerCommand.Parameters.Add("@LLedAct", SqlDbType.VarChar).Value = "Dr";
                    ledgerCommand.Parameters.Add("@LLedState", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedStateID", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedAccountSpecific", SqlDbType.VarChar).Value = "Normal";
                    ledgerCommand.Parameters.Add("@LLedArea", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedEmail", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedDefaultPricelist", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedDefaultMOP", SqlDbType.VarChar).Value = "Nill";
                    ledgerCommand.Parameters.Add("@LLedDefaultDiscPer", SqlDbType.Money).Value = 0d;
                    ledgerCommand.Parameters.Add("@LDefTAXCatShortNo", SqlDbType.VarChar).Value = "Nill";
                    if (ledgerConnection.State == ConnectionState.Open) ledgerConnection.Close();
                    ledgerConnection.Open();
                    if (ledgerCommand.ExecuteNonQuery() != 1)
                        Interaction.MsgBox("Error", MsgBoxStyle.OkOnly, null);
                    ledgerConnection.Close();
                }
            }

            // Restored before the serial update and the form reset, which recreates the buttons
            // anyway.
            this.Cursor = Cursors.Default;
            SaveBtn2.Enabled = true;
            saveandnew.Enabled = true;

            // Advance the item code and barcode serials
            if (ItemCodeStatusTextBox.Text == "Enable")
            {
                // The next item-code serial is the current number plus one: "1005" becomes "1006".
                // Text with no leading digits reads as 0 and becomes "1".
                ItemCodeStartingTextBox.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Conversion.Val(ItemCodeStartingTextBox.Text) + 1d);
                // Validate and EndEdit commit the pending edit on SerialsTBLBindingSource, so that
                // TableAdapter.Update writes the changed DordaFenDBDataSet rows to the database.
                this.Validate();
                SerialsTBLBindingSource.EndEdit();
                SerialsTBLTableAdapter.Update(this.DordaFenDBDataSet);
            }
            if (BarcodeStatusTextBox.Text == "Enable")
            {
                // The barcode serial advances the same way and is written through the same binding
                // source and adapter.
                BarcodeStaringTextBox.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Conversion.Val(BarcodeStaringTextBox.Text) + 1d);
                this.Validate();
                SerialsTBLBindingSource.EndEdit();
                SerialsTBLTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Refill open item lists
            if (My.MyProject.Forms.MainTransaction2.Visible)
            {
                // Each open list form has its adapter pointed at Form1's connection string and
                // then refilled, so the new item shows in its ItemHeadTbl without reopening the
                // form. Forms that are not visible are skipped.
                My.MyProject.Forms.MainTransaction2.ItemHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                My.MyProject.Forms.MainTransaction2.ItemHeadTblTableAdapter.Fill(My.MyProject.Forms.MainTransaction2.DordaFenDBDataSet.ItemHeadTbl);
            }
            if (My.MyProject.Forms.ProductListFrm.Visible)
            {
                My.MyProject.Forms.ProductListFrm.ItemHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                My.MyProject.Forms.ProductListFrm.ItemHeadTblTableAdapter.Fill(My.MyProject.Forms.ProductListFrm.DordaFenDBDataSet.ItemHeadTbl);
            }

            // Reset form
            this.Controls.Clear();
            // After Controls.Clear, InitializeComponent creates a fresh set of controls and
            // assigns them to the form's fields, so every entry starts blank again.
            InitializeComponent();
            // The load handler is called directly so the new controls get their data as on first
            // opening. The event args object is passed as the sender.
            NewItemFrm_Load(e, e);
            // The recreated RectangleShape2 is stretched to cover the whole form, starting at its
            // top-left corner.
            RectangleShape2.Width = this.Width;
            RectangleShape2.Height = this.Height;
            RectangleShape2.Left = 0;
            RectangleShape2.Top = 0;
        }

        /// <summary>
        /// Returns true when the text starts or ends with an ordinary space character, compared
        /// ordinally. Tabs and other whitespace are not caught, and an empty string returns false.
        /// </summary>
        private static bool HasOuterSpace(string text)
        {
            return text.StartsWith(" ", StringComparison.Ordinal) || text.EndsWith(" ", StringComparison.Ordinal);
        }

        private const string LedgerInsertSql = @"insert into LedgerHeadTbl
(LedDisplayName,
LedName,
LedgID,
LedTaxReg,
LedMobNo,
LedAddress,
LedDescription,
LedCreditLimitAmt,
LedCreditLimitAmtPermission,
LedCreditDaysLimit,
LedCreditDaysPermission,
LedLedgerType,
LedgerUnder,
LedDashboardDisplay,
LedAct,
LedState,
LedStateID,
LedAccountSpecific,
LedArea,
LedEmail,
LedDefaultPricelist,
LedDefaultMOP,
LedDefaultDiscPer,
DefTAXCatShortNo)
values(
@LLedDisplayName,
@LLedName,
@LLedgID,
@LLedTaxReg,
@LLedMobNo,
@LLedAddress,
@LLedDescription,
@LLedCreditLimitAmt,
@LLedCreditLimitAmtPermission,
@LLedCreditDaysLimit,
@LLedCreditDaysPermission,
@LLedLedgerType,
@LLedgerUnder,
@LLedDashboardDisplay,
@LLedAct,
@LLedState,
@LLedStateID,
@LLedAccountSpecific,
@LLedArea,
@LLedEmail,
@LLedDefaultPricelist,
@LLedDefaultMOP,
@LLedDefaultDiscPer,
@LDefTAXCatShortNo)";
    }
}
