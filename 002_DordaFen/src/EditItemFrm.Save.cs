/*
 * Validates and saves an edited stock item, then writes the changes into the item table and into
 * every table that keeps a copy of the item's name, barcode, section, category, supplier or code.
 * The Save click handler first runs a chain of checks on form fields and three lookup queries.
 * Each UPDATE is keyed by itemcodeedit, the code the form was loaded with, and the item code
 * itself is renamed to ItemCodeTxt only after those updates. The handler then deletes and rebuilds
 * the item's unit conversion rows from the four tier rows on the form, reloads the product list if
 * it is showing, and closes the form.
 */
namespace DordaFen
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class EditItemFrm : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// Saves the edited item. The checks run in a fixed order: unit/mode clash, min/max rates,
        /// stray spaces, duplicate code, duplicate barcode in items, duplicate barcode in
        /// conversions, then required fields. The first failing check shows a message, and nothing
        /// is written. Each statement after that opens, runs and closes on its own, with no
        /// transaction around them. If one statement throws, the ones before it stay saved.
        /// </summary>
        private void SaveBtn2_Click(object sender, global::System.EventArgs e)
        {
            // StrChk is a scratch variable used four times in turn. Str1 to Str8 hold the first
            // and last character of the item name, the second-language name, the item code and the
            // barcode, as pairs in that order. They exist only to feed the single stray-space test
            // and are not used after it.
            string StrChk;
            string Str1;
            string Str2;
            string Str3;
            string Str4;
            string Str5;
            string Str6;
            string Str7;
            string Str8;
            // ItmCodeChk, BarCodeChk and BarCodeChk1 start as empty strings and are assigned only
            // when their lookup returns a row. When no row comes back, that starting value is what
            // the duplicate tests compare against, so a non-empty entry can never match it.
            string ItmCodeChk = "";
            // MyReader, MyReader1 and MyReader2 each belong to one of the three lookups below.
            // Each is read at most once and is never closed on its own. It ends when the
            // connection it was opened on is closed.
            global::System.Data.SqlClient.SqlDataReader MyReader;
            string BarCodeChk = "";
            global::System.Data.SqlClient.SqlDataReader MyReader1;
            string BarCodeChk1 = "";
            global::System.Data.SqlClient.SqlDataReader MyReader2;
            // A conversion unit cannot be combined with the FINISHED GOODS or GROUP ITEMS modes.
            // The comparison is exact and case-sensitive, so it must match the combo text as
            // shown.
            if (ItemModeCmb.Text.CompareTo("FINISHED GOODS") == 0 && UnitCmb.Text.CompareTo("Unit Conversion") == 0)
            {
                // Only one message can show per click, because of the else-if chain. After any of
                // the three top messages the handler ends without a database call, and the fields
                // keep what the user typed.
                global::Microsoft.VisualBasic.Interaction.MsgBox("Error, FINISHED GOODS and Unit Conversion will not connet at the same time", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
            }
            else if (ItemModeCmb.Text.CompareTo("GROUP ITEMS") == 0 && UnitCmb.Text.CompareTo("Unit Conversion") == 0)
            {
                // GROUP ITEMS follows the same rule as FINISHED GOODS. Any other mode, including
                // FIXED ASSET and CONSUMABLES, which get extra ledger steps later, may be paired
                // with Unit Conversion and passes this check.
                global::Microsoft.VisualBasic.Interaction.MsgBox("Error, GROUP ITEMS and Unit Conversion will not connet at the same time", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
            }
            else if (MinMaxStatusCmb.Text.CompareTo("Enabled") == 0 && (global::Microsoft.VisualBasic.Conversion.Val(MaxRateTxt.Text) == 0d || global::Microsoft.VisualBasic.Conversion.Val(MinRateTxt.Text) == 0d))
            {
                // Val returns 0 for empty text and for text that does not start with a number. For
                // example, MinRate "5" and MaxRate "" give 5 and 0, so this message shows. "abc"
                // in either box also counts as 0. The test applies only when the status combo
                // reads exactly "Enabled". The two rates are not compared with each other.
                global::Microsoft.VisualBasic.Interaction.MsgBox("Please Enter Minium Rate Or Maximum Rate", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
            }
            else
            {
                // Each of the four checked fields is copied into StrChk before its first and last
                // character are taken. Using Math.Min as the length keeps Substring in range for
                // an empty field, where a fixed length of 1 would throw
                // ArgumentOutOfRangeException.
                StrChk = ItemNameTxt.Text;
                // Takes the first and last character of each text, or "" when the text is empty.
                // For example, "Rice " gives Str1 "R" and Str2 " ", which trips the space check.
                // Empty fields pass this test and are caught by the required-field check further
                // down.
                Str1 = StrChk.Substring(0, global::System.Math.Min(1, StrChk.Length));
                // Strings.Right returns "" for empty text and the whole text when it is shorter
                // than the count. A one-character name such as "A" therefore gives "A" in both
                // slots.
                Str2 = global::Microsoft.VisualBasic.Strings.Right(StrChk, 1);
                // The second-language name is checked the same way. Its first character goes to
                // Str3 and its last to Str4.
                StrChk = ItemNameDefLangTxt.Text;
                Str3 = StrChk.Substring(0, global::System.Math.Min(1, StrChk.Length));
                Str4 = global::Microsoft.VisualBasic.Strings.Right(StrChk, 1);
                // The item code goes through the same test. A code with a space at either end
                // never reaches the duplicate lookup, so "A1 " cannot be saved as a separate code
                // from "A1".
                StrChk = ItemCodeTxt.Text;
                Str5 = StrChk.Substring(0, global::System.Math.Min(1, StrChk.Length));
                Str6 = global::Microsoft.VisualBasic.Strings.Right(StrChk, 1);
                // The barcode is the last field checked. Fields outside these four, such as the
                // description, the tier fields and the rates, are saved with any leading or
                // trailing spaces they carry.
                StrChk = BarCodeTxt.Text;
                Str7 = StrChk.Substring(0, global::System.Math.Min(1, StrChk.Length));
                Str8 = global::Microsoft.VisualBasic.Strings.Right(StrChk, 1);
                // Only a plain space at either end counts. Tabs and spaces inside the text are not
                // checked.
                if (Str1.CompareTo(" ") == 0 || Str2.CompareTo(" ") == 0 || Str3.CompareTo(" ") == 0 || Str4.CompareTo(" ") == 0 || Str5.CompareTo(" ") == 0 || Str6.CompareTo(" ") == 0 || Str7.CompareTo(" ") == 0 || Str8.CompareTo(" ") == 0)
                {
                    // ShowDialog blocks until the space warning form is closed, and then the
                    // handler ends with nothing written. The fields keep their text, so the user
                    // can trim them and press Save again.
                    My.MyProject.Forms.ErrorUnwantedSpaces.ShowDialog();
                }
                else
                {
                    // Blank rates, reorder level, discount and expiry get defaults before the
                    // required-field check. Because of this, those fields can never make that
                    // check fail.
                    if (CostRateTxt.Text.CompareTo("") == 0)
                        CostRateTxt.Text = "0";
                    // Each default is written back into its text box, not just into the value sent
                    // to the database. If a later duplicate check stops the save, the form shows 0
                    // in the boxes that were blank, and the next Save sends those zeros.
                    if (SalesRateTxt.Text.CompareTo("") == 0)
                        SalesRateTxt.Text = "0";
                    // The wholesale rate gets the same "0" default as the cost and sales rates.
                    // These three rates and MRP are the values stored on the item when the unit is
                    // not Unit Conversion.
                    if (WholeSaleRateTxt.Text.CompareTo("") == 0)
                        WholeSaleRateTxt.Text = "0";
                    // MRP defaults to "0" in the same way. In the conversion case, the stored MRP
                    // comes from a tier field that gets no such default.
                    if (MRPTxt.Text.CompareTo("") == 0)
                        MRPTxt.Text = "0";
                    // The reorder level defaults to "0". It is written to ItemReOrderLevel later,
                    // exactly as it stands in the box.
                    if (ReOrderLevelTxt.Text.CompareTo("") == 0)
                        ReOrderLevelTxt.Text = "0";
                    // The discount percentage defaults to "0". It is later stored in
                    // ItemDiscountPer.
                    if (DiscountPerTxt.Text.CompareTo("") == 0)
                        DiscountPerTxt.Text = "0";
                    // An empty expiry combo becomes Disabled. This is the value later stored as
                    // ItemBatchStatus, so that column is never written blank by this save.
                    if (ExpiryCmb.Text.CompareTo("") == 0)
                        ExpiryCmb.Text = "Disabled";
                    // Blank reminder days means no reminder: the days become 0 and the box is
                    // unchecked. The check just below then sets the status to Disabled.
                    if (SrvReminderTxt.Text.CompareTo("") == 0)
                    {
                        // These three assignments change the form itself, so the 0, the Disabled
                        // text and the cleared checkbox stay on screen if a later check stops the
                        // save.
                        SrvReminderTxt.Text = "0";
                        SrvRemindercmb.Text = "Disabled";
                        // Clearing the checkbox here is what makes the status test just below
                        // choose Disabled.
                        ReminderChk.Checked = false;
                    }

                    // The status stored with the item always follows the checkbox, whatever the
                    // combo showed before.
                    if (ReminderChk.Checked)
                        SrvRemindercmb.Text = "Enabled";
                    else
                    {
                        // When the box is unchecked, the status is Disabled even if days were
                        // typed. For example, days "30" with the box unchecked stores status
                        // Disabled and days "30".
                        SrvRemindercmb.Text = "Disabled";
                    }

                    // ========================TO CHECK DUPLICATION ENTRY OF ITEM CODE==========================

                    con2.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    // SqlConnection.Open throws on a connection that is already open. The field is
                    // therefore closed first if a previous use left it open.
                    if (con2.State == global::System.Data.ConnectionState.Open)
                        con2.Close();
                    con2.Open();
                    // CreateCommand returns a new command each time. The single @ItemCode
                    // parameter added below is the only one it carries.
                    cmd2 = con2.CreateCommand();
                    cmd2.CommandType = global::System.Data.CommandType.Text;
                    // The WHERE clause matches on equality, so any row returned carries the
                    // entered code. Only whether a row exists matters to the test below.
                    cmd2.CommandText = "Select ItemCode FROM ItemHeadTbl WHERE ItemCode = @ItemCode";
                    // AddWithValue sends the text as a string parameter. The entered code is
                    // bound, not pasted into the SQL text, so quotes in it are passed through as
                    // data.
                    cmd2.Parameters.AddWithValue("@ItemCode", ItemCodeTxt.Text);
                    // The result of this call is discarded. ExecuteReader on the next line runs
                    // the query again to read the value.
                    cmd2.ExecuteNonQuery();
                    // The reader runs on con2. Nothing else uses con2 until it is closed just
                    // below.
                    MyReader = cmd2.ExecuteReader();

                    // With no matching row, ItmCodeChk stays "". The duplicate test then passes,
                    // unless the entered code is itself empty.
                    if (MyReader.Read())
                        ItmCodeChk = MyReader[0].ToString();
                    // Closing the connection here also ends the reader opened on it.
                    con2.Close();
                    // A match only counts as a duplicate when it is a different code from the one
                    // being edited. Keeping the item's own code is allowed.
                    if (ItemCodeTxt.Text.CompareTo(ItmCodeChk) == 0 && ItemCodeTxt.Text.CompareTo(itemcodeedit.Text) != 0)
                    {
                        // Example: the form was opened with code A1, and the user typed B2, which
                        // another item already uses. ItmCodeChk becomes B2, which equals the entry
                        // and differs from A1, so this message shows. Typing A1 back, or any code
                        // not in ItemHeadTbl, passes.
                        global::Microsoft.VisualBasic.Interaction.MsgBox("Item Code already exist", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
                    }
                    else
                    {
                        // ========================TO CHECK DUPLICATION ENTRY OF BARCODE==========================

                        con3.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        // The barcode lookup uses its own connection field, con3, with the same
                        // close-then-open pattern as the code lookup.
                        if (con3.State == global::System.Data.ConnectionState.Open)
                            con3.Close();
                        con3.Open();
                        cmd3 = con3.CreateCommand();
                        cmd3.CommandType = global::System.Data.CommandType.Text;
                        // This lookup searches item barcodes only. Barcodes stored on conversion
                        // rows are searched by the next lookup, against a different table.
                        cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @Barcode";
                        cmd3.Parameters.AddWithValue("@Barcode", BarCodeTxt.Text);
                        cmd3.ExecuteNonQuery();
                        MyReader1 = cmd3.ExecuteReader();

                        // If several items share this barcode, only the first row is read. Any of
                        // them would give the same value, since every row returned equals the
                        // entry.
                        if (MyReader1.Read())
                            BarCodeChk = MyReader1[0].ToString();
                        // Closing con3 also ends MyReader1. BarCodeChk keeps the value read, or ""
                        // when no row matched.
                        con3.Close();
                        // The same rule as for the item code: the item's own current barcode, held
                        // in barcodeedit, is not treated as a clash.
                        if (BarCodeTxt.Text.CompareTo(BarCodeChk) == 0 && BarCodeTxt.Text.CompareTo(barcodeedit.Text) != 0)
                        {
                            // Example: the item's barcode was 8901 and the user changes it to
                            // 8902, which another item already uses. The lookup returns 8902,
                            // which differs from barcodeedit, so this message shows. Keeping 8901
                            // is allowed, even though the lookup then finds the item's own row.
                            global::Microsoft.VisualBasic.Interaction.MsgBox("Barcode already exist", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
                        }
                        else
                        {
                            // ========================TO CHECK DUPLICATION ENTRY OF BARCODE IN UNIT CONVERSIONS==========================

                            con31.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                            // The third lookup uses con31 and checks the entered barcode against
                            // UnitConvertionHead rather than ItemHeadTbl.
                            if (con31.State == global::System.Data.ConnectionState.Open)
                                con31.Close();
                            con31.Open();
                            cmd31 = con31.CreateCommand();
                            cmd31.CommandType = global::System.Data.CommandType.Text;
                            // This searches every conversion row, including those of the item
                            // being edited. They are still in place here, because the delete that
                            // clears them runs near the end of the save.
                            cmd31.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @Barcode";
                            cmd31.Parameters.AddWithValue("@Barcode", BarCodeTxt.Text);
                            cmd31.ExecuteNonQuery();
                            MyReader2 = cmd31.ExecuteReader();

                            // As in the other lookups, only the first matching ConvBarcode is read
                            // into BarCodeChk1.
                            if (MyReader2.Read())
                                BarCodeChk1 = MyReader2[0].ToString();
                            con31.Close();
                            // The item barcode must not equal any barcode stored on a conversion
                            // row. The item's own current barcode is still exempt through
                            // barcodeedit.
                            if (BarCodeTxt.Text.CompareTo(BarCodeChk1) == 0 && BarCodeTxt.Text.CompareTo(barcodeedit.Text) != 0)
                            {
                                // Example: the barcode is changed to 7001, and one of this item's
                                // own tier rows already holds 7001 as ConvBarcode. The lookup
                                // finds that row, and since 7001 differs from barcodeedit, the
                                // save stops here with nothing written.
                                global::Microsoft.VisualBasic.Interaction.MsgBox("Barcode Already Exist in Unit Conversions.", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
                            }
                            else
                            {
                                // This is the last check before writing. It has to come after the
                                // duplicate lookups, because those lookups only show messages and
                                // never write.
                                if (ItemNameTxt.Text.CompareTo("") == 0 ||
                                        ItemNameDefLangTxt.Text.CompareTo("") == 0 ||
                                        ItemCodeTxt.Text.CompareTo("") == 0 ||
                                        BarCodeTxt.Text.CompareTo("") == 0 ||
                                        ItemModeCmb.Text.CompareTo("") == 0 || UnitCmb.Text.CompareTo("") == 0 ||
                                        CategoryCmb.Text.CompareTo("") == 0 || ManufactCmb.Text.CompareTo("") == 0 ||
                                        RackCmb.Text.CompareTo("") == 0 || TaxClassCmb.Text.CompareTo("") == 0 ||
                                        CostRateTxt.Text.CompareTo("") == 0 || SalesRateTxt.Text.CompareTo("") == 0 ||
                                        WholeSaleRateTxt.Text.CompareTo("") == 0 || MRPTxt.Text.CompareTo("") == 0 ||
                                        ReOrderLevelTxt.Text.CompareTo("") == 0 || DiscountPerTxt.Text.CompareTo("") == 0 ||
                                        ExpiryCmb.Text.CompareTo("") == 0)
                                {
                                    // Rates, reorder level, discount and expiry were defaulted
                                    // above and never trigger this. SectionCmb, SupplierCMB, the
                                    // description, the tax and cess boxes, RebatePer, the country
                                    // of origin and the min and max rates are not in this list,
                                    // and may be saved empty.
                                    global::Microsoft.VisualBasic.Interaction.MsgBox("Please Fill Compleatly", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
                                }
                                else
                                {
                                    // The wait cursor and the disabled button are put back at the
                                    // end of the save path. They are reset only when every
                                    // statement in between completes.
                                    Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                                    // The button stays disabled and the cursor stays busy until
                                    // the last conversion insert has run. Both are reset just
                                    // before the product list is reloaded.
                                    SaveBtn2.Enabled = false;
                                    // =========================================2025-07-01=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The name, section and barcode copies in BatchHead,
                                    // ItemGroupTbl and TransactionsTBL are kept in step with the
                                    // item. They are found by the old code, before the code rename
                                    // further down.
                                    cmd.CommandText = "Update BatchHead SET BatchItemName = @Value where BatchItemCode = @Code";
                                    // Batch rows take the new main name. @Code is itemcodeedit,
                                    // because BatchHead still carries the old code at this point.
                                    cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    // The count returned by ExecuteNonQuery is not checked. An
                                    // item with no batch rows changes nothing and raises no
                                    // message.
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2025-07-01=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // BatchSection takes SectionCmb as it stands. Section is not
                                    // in the required-field check, so an empty combo is written as
                                    // an empty string.
                                    cmd.CommandText = "Update BatchHead SET BatchSection = @Value where BatchItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", SectionCmb.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2025-07-01=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Group rows where this item is a member (GPItemCode) take its
                                    // new name. Rows where it is the main item are not renamed by
                                    // name here.
                                    cmd.CommandText = "Update ItemGroupTbl SET GPItemName = @Value where GPItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    // As with the batch updates, an item that belongs to no group
                                    // matches no rows, and the save continues.
                                    cmd.ExecuteNonQuery();
                                    con.Close();



                                    // =========================================2023-03-14=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // This is the first write to the item's own row. From here to
                                    // the code rename, every ItemHeadTbl update finds the row by
                                    // itemcodeedit.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemName = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2025-07-01=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // AlternativeItems rows that list this item as the alternative
                                    // (AlItemCode) take its name. Rows where it is the master item
                                    // keep the names stored on them.
                                    cmd.CommandText = "Update AlternativeItems SET AlItemName = @Value where AlItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    // =========================================2020-07-12=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The search text joins name, code, barcode and description
                                    // with single spaces. For example, "Rice", "1001", "8901",
                                    // "Bag" gives "Rice 1001 8901 Bag". It uses the new code and
                                    // barcode but is saved to the row found by the old code.
                                    string anywareSearch = ItemNameTxt.Text + " " + ItemCodeTxt.Text + " " + BarCodeTxt.Text + " " + DescriptionTxt.Text;
                                    // With an empty description, the joined text ends in one
                                    // space. For example, "Rice", "1001", "8901" and "" give "Rice
                                    // 1001 8901 ". The stray-space check earlier looks at the
                                    // separate fields, not at this joined value.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemAnywareSearch = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", anywareSearch);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    // The search text is rebuilt in full on every save, so it
                                    // follows any change to name, code, barcode or description.
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    // =========================================2020-07-14=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Past transaction rows take the new second-language name, so
                                    // reports show it in place of the name at the time of sale.
                                    cmd.CommandText = "Update TransactionsTBL SET MItemNameOthLang = @Value where MItemCode = @Code";
                                    // The second-language name goes to past transactions, batch
                                    // rows and the item row, in three separate statements. All
                                    // three use the old code, so their order among themselves does
                                    // not change the outcome.
                                    cmd.Parameters.AddWithValue("@Value", ItemNameDefLangTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2021-06-12 =============================
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // BatchItemNameOlang carries the second-language name on batch
                                    // rows, alongside BatchItemName set earlier for the main name.
                                    cmd.CommandText = "Update BatchHead SET BatchItemNameOlang = @Value where BatchItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemNameDefLangTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    // =========================================2020-07-14=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The item's own second-language name is replaced. The
                                    // stray-space check covered this field, but no required-field
                                    // rule applies to it beyond being non-empty.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemNameOthLang = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemNameDefLangTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    // =========================================2023-03-14=============================
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Past transaction rows take the new barcode. The two barcode
                                    // lookups above have already ruled out a clash with another
                                    // item or a conversion row, unless the barcode is the item's
                                    // own.
                                    cmd.CommandText = "Update TransactionsTBL SET MBarcode = @Value where MItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", BarCodeTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2021-06-12 =============================
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Batch rows take the new barcode too, so a batch keeps the
                                    // barcode of the item it belongs to.
                                    cmd.CommandText = "Update BatchHead SET BatchItemBarcode = @Value where BatchItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", BarCodeTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    // =========================================2023-03-14=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The item row's barcode is replaced by the checked entry. The
                                    // barcodes on the item's conversion rows are rebuilt
                                    // separately at the end, from the tier fields.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemBarcode = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", BarCodeTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2023-03-14=="

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Country of origin is written to past transactions here and
                                    // to the item row next. It is not a required field, so an
                                    // empty box clears the value in both places.
                                    cmd.CommandText = "Update TransactionsTBL SET MCountryOfOrigin = @Value where MItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", CountryofOrgintxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2021-06-12 =============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The item row's country of origin takes the same text as the
                                    // transaction rows above.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemCountryOfOrigin = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", CountryofOrgintxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    // =========================================2023-03-14=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // ItemMode stores the combo text. The ledger steps further
                                    // down test ItemModeCmb, the value just stored, for FIXED
                                    // ASSET and CONSUMABLES.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemMode = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemModeCmb.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2020-07-24=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // ItemUnit stores the combo text. The flag just below and the
                                    // rate choice further down both test that same text against
                                    // the exact string "Unit Conversion".
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemUnit = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", UnitCmb.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    // ItemUnitConv stores a fixed flag text. Other parts that read
                                    // it must compare against these exact strings.
                                    if (UnitCmb.Text.CompareTo("Unit Conversion") == 0)
                                    {
                                        // The flag is written as a constant in the SQL, so this
                                        // statement binds only @Code.
                                        con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                        if (con.State == global::System.Data.ConnectionState.Open)
                                            con.Close();
                                        con.Open();
                                        cmd = con.CreateCommand();
                                        cmd.CommandType = global::System.Data.CommandType.Text;
                                        cmd.CommandText = "Update ItemHeadTbl SET ItemUnitConv = 'Conversion Enabled' where ItemCode = @Code";
                                        cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                        cmd.ExecuteNonQuery();
                                        con.Close();
                                    }

                                    else
                                    {
                                        // Any other unit text sets the flag to Conversion
                                        // Disabled, including a value typed into the combo that
                                        // matches no list entry.
                                        con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                        if (con.State == global::System.Data.ConnectionState.Open)
                                            con.Close();
                                        con.Open();
                                        cmd = con.CreateCommand();
                                        cmd.CommandType = global::System.Data.CommandType.Text;
                                        cmd.CommandText = "Update ItemHeadTbl SET ItemUnitConv = 'Conversion Disabled' where ItemCode = @Code";
                                        cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                        cmd.ExecuteNonQuery();
                                        con.Close();
                                    }

                                    // =========================================2024-12-07=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Manufacturer is a required field, so this never writes an
                                    // empty value.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemManufacturer = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ManufactCmb.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2020-07-24=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Category goes to the item row here and, in the next
                                    // statement, to every past transaction row of the item.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemCategory = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", CategoryCmb.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2020-07-14=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Transaction rows take the current category, so reports
                                    // grouped by category count old sales under the new one.
                                    cmd.CommandText = "Update TransactionsTBL SET MCategory = @Value where MItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", CategoryCmb.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2020-07-24=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Rack is a required field and is stored on the item row only.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemRack = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", RackCmb.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2020-07-14=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The tax class is required and is stored as the combo text.
                                    // The percentage boxes that follow are saved separately and
                                    // are not derived from it.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemTAXClass = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", TaxClassCmb.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2020-07-14=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The purchase VAT percentage is sent as typed text. No
                                    // default was applied to it, so an empty box is sent as an
                                    // empty string.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemPurchaseVatPer = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", PurchaseVATPerTextBox.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2020-12-8=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The sales VAT percentage is stored in the same way, from its
                                    // own box, with no default.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemSalesVatPer = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", SalesVatPerTextBox.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2021-07-22=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // SGST, CGST and IGST are each taken from their own box. No
                                    // arithmetic links them to each other or to the VAT
                                    // percentages.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemSGSTPer = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", SGSTPerTextBox.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2021-07-22=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // CGST percentage, stored from its own box in the same way as
                                    // SGST.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemCGSTPer = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", CGSTPerTextBox.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2021-07-22=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // IGST percentage, stored from its own box in the same way.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemIGSTPer = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", IGSTPerTextBox.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2021-07-22=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Cess percentage, the last of the tax values, again sent
                                    // exactly as typed.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemCESSPer = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", CessPerTextBox.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2021-06-12 =============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // ItemBatchStatus takes the expiry combo. That combo was set
                                    // to Disabled above when it was empty.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemBatchStatus = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ExpiryCmb.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    // Without conversions, the main rate fields are stored as the
                                    // item's rates. With conversions, the stored rates come from
                                    // one conversion tier, chosen by the checks below.
                                    if (UnitCmb.Text.CompareTo("Unit Conversion") != 0)
                                    {
                                        con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                        if (con.State == global::System.Data.ConnectionState.Open)
                                            con.Close();
                                        con.Open();
                                        cmd = con.CreateCommand();
                                        cmd.CommandType = global::System.Data.CommandType.Text;
                                        // These four main rates were given the default "0" when
                                        // empty, so each update in this branch writes at least
                                        // "0".
                                        cmd.CommandText = "Update ItemHeadTbl SET ItemCostRate = @Value where ItemCode = @Code";
                                        cmd.Parameters.AddWithValue("@Value", CostRateTxt.Text);
                                        cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                        cmd.ExecuteNonQuery();
                                        con.Close();
                                        con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                        if (con.State == global::System.Data.ConnectionState.Open)
                                            con.Close();
                                        con.Open();
                                        cmd = con.CreateCommand();
                                        cmd.CommandType = global::System.Data.CommandType.Text;
                                        // ItemSaleRate takes SalesRateTxt, the retail rate box.
                                        cmd.CommandText = "Update ItemHeadTbl SET ItemSaleRate = @Value where ItemCode = @Code";
                                        cmd.Parameters.AddWithValue("@Value", SalesRateTxt.Text);
                                        cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                        cmd.ExecuteNonQuery();
                                        con.Close();
                                        con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                        if (con.State == global::System.Data.ConnectionState.Open)
                                            con.Close();
                                        con.Open();
                                        cmd = con.CreateCommand();
                                        cmd.CommandType = global::System.Data.CommandType.Text;
                                        // The wholesale rate follows the same rule.
                                        cmd.CommandText = "Update ItemHeadTbl SET ItemWholesaleRate = @Value where ItemCode = @Code";
                                        cmd.Parameters.AddWithValue("@Value", WholeSaleRateTxt.Text);
                                        cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                        cmd.ExecuteNonQuery();
                                        con.Close();
                                        con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                        if (con.State == global::System.Data.ConnectionState.Open)
                                            con.Close();
                                        con.Open();
                                        cmd = con.CreateCommand();
                                        cmd.CommandType = global::System.Data.CommandType.Text;
                                        // MRP is the last of the four rates in this branch.
                                        cmd.CommandText = "Update ItemHeadTbl SET ItemMRPRate = @Value where ItemCode = @Code";
                                        cmd.Parameters.AddWithValue("@Value", MRPTxt.Text);
                                        cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                        cmd.ExecuteNonQuery();
                                        con.Close();
                                    }
                                    else
                                    {
                                        // With only one conversion tier in use, the second tier's
                                        // rates become the item's rates.
                                        if (!MoreConverChk.Checked)
                                        {
                                            con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                            if (con.State == global::System.Data.ConnectionState.Open)
                                                con.Close();
                                            con.Open();
                                            cmd = con.CreateCommand();
                                            cmd.CommandType = global::System.Data.CommandType.Text;
                                            cmd.CommandText = "Update ItemHeadTbl SET ItemCostRate = @Value where ItemCode = @Code";
                                            // Tier fields get no default, so an empty Cost2nd is
                                            // written as an empty string. Example: Cost2nd "120"
                                            // sets ItemCostRate to "120", whatever CostRateTxt
                                            // shows.
                                            cmd.Parameters.AddWithValue("@Value", Cost2nd.Text);
                                            cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                            cmd.ExecuteNonQuery();
                                            con.Close();
                                            con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                            if (con.State == global::System.Data.ConnectionState.Open)
                                                con.Close();
                                            con.Open();
                                            cmd = con.CreateCommand();
                                            cmd.CommandType = global::System.Data.CommandType.Text;
                                            cmd.CommandText = "Update ItemHeadTbl SET ItemSaleRate = @Value where ItemCode = @Code";
                                            // The second tier's retail amount becomes the item's
                                            // sale rate.
                                            cmd.Parameters.AddWithValue("@Value", RetailAmt2nd.Text);
                                            cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                            cmd.ExecuteNonQuery();
                                            con.Close();
                                            con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                            if (con.State == global::System.Data.ConnectionState.Open)
                                                con.Close();
                                            con.Open();
                                            cmd = con.CreateCommand();
                                            cmd.CommandType = global::System.Data.CommandType.Text;
                                            cmd.CommandText = "Update ItemHeadTbl SET ItemWholesaleRate = @Value where ItemCode = @Code";
                                            // The second tier's wholesale amount becomes the
                                            // item's wholesale rate.
                                            cmd.Parameters.AddWithValue("@Value", WholeSale2nd.Text);
                                            cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                            cmd.ExecuteNonQuery();
                                            con.Close();
                                            con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                            if (con.State == global::System.Data.ConnectionState.Open)
                                                con.Close();
                                            con.Open();
                                            cmd = con.CreateCommand();
                                            cmd.CommandType = global::System.Data.CommandType.Text;
                                            cmd.CommandText = "Update ItemHeadTbl SET ItemMRPRate = @Value where ItemCode = @Code";
                                            // The second tier's MRP becomes the item's MRP.
                                            cmd.Parameters.AddWithValue("@Value", MRPPrice2nd.Text);
                                            cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                            cmd.ExecuteNonQuery();
                                            con.Close();
                                        }

                                        // With more conversions but no fourth unit, the third
                                        // tier's rates are used.
                                        if (MoreConverChk.Checked && UnitName4th.Text.CompareTo("") == 0)
                                        {
                                            con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                            if (con.State == global::System.Data.ConnectionState.Open)
                                                con.Close();
                                            con.Open();
                                            cmd = con.CreateCommand();
                                            cmd.CommandType = global::System.Data.CommandType.Text;
                                            cmd.CommandText = "Update ItemHeadTbl SET ItemCostRate = @Value where ItemCode = @Code";
                                            // Example: MoreConverChk on, UnitName3rd "Box",
                                            // UnitName4th "" runs this block and skips the
                                            // fourth-tier block. The third tier's cost, retail,
                                            // wholesale and MRP become the item's rates. With both
                                            // unit names empty, this block still runs and writes
                                            // whatever the third-tier boxes hold.
                                            cmd.Parameters.AddWithValue("@Value", Cost3rd.Text);
                                            cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                            cmd.ExecuteNonQuery();
                                            con.Close();
                                            con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                            if (con.State == global::System.Data.ConnectionState.Open)
                                                con.Close();
                                            con.Open();
                                            cmd = con.CreateCommand();
                                            cmd.CommandType = global::System.Data.CommandType.Text;
                                            cmd.CommandText = "Update ItemHeadTbl SET ItemSaleRate = @Value where ItemCode = @Code";
                                            // The third tier's retail amount becomes the item's
                                            // sale rate.
                                            cmd.Parameters.AddWithValue("@Value", RetailAmt3rd.Text);
                                            cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                            cmd.ExecuteNonQuery();
                                            con.Close();
                                            con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                            if (con.State == global::System.Data.ConnectionState.Open)
                                                con.Close();
                                            con.Open();
                                            cmd = con.CreateCommand();
                                            cmd.CommandType = global::System.Data.CommandType.Text;
                                            cmd.CommandText = "Update ItemHeadTbl SET ItemWholesaleRate = @Value where ItemCode = @Code";
                                            // The third tier's wholesale amount becomes the item's
                                            // wholesale rate.
                                            cmd.Parameters.AddWithValue("@Value", WholeSale3rd.Text);
                                            cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                            cmd.ExecuteNonQuery();
                                            con.Close();
                                            con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                            if (con.State == global::System.Data.ConnectionState.Open)
                                                con.Close();
                                            con.Open();
                                            cmd = con.CreateCommand();
                                            cmd.CommandType = global::System.Data.CommandType.Text;
                                            cmd.CommandText = "Update ItemHeadTbl SET ItemMRPRate = @Value where ItemCode = @Code";
                                            // The third tier's MRP becomes the item's MRP.
                                            cmd.Parameters.AddWithValue("@Value", MRPPrice3rd.Text);
                                            cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                            cmd.ExecuteNonQuery();
                                            con.Close();
                                        }

                                        // The fourth tier is used only when both the third and
                                        // fourth unit names are filled. If more conversions are on
                                        // but neither this test nor the one above matches, the
                                        // stored rates are left unchanged.
                                        if (MoreConverChk.Checked && UnitName3rd.Text.CompareTo("") != 0 && UnitName4th.Text.CompareTo("") != 0)
                                        {
                                            con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                            if (con.State == global::System.Data.ConnectionState.Open)
                                                con.Close();
                                            con.Open();
                                            cmd = con.CreateCommand();
                                            cmd.CommandType = global::System.Data.CommandType.Text;
                                            cmd.CommandText = "Update ItemHeadTbl SET ItemCostRate = @Value where ItemCode = @Code";
                                            // Example: MoreConverChk on, UnitName3rd "Box",
                                            // UnitName4th "Carton" runs this block. The third-tier
                                            // block was skipped, because UnitName4th is not empty.
                                            // For any given form state, at most one of the three
                                            // tier blocks writes the rates.
                                            cmd.Parameters.AddWithValue("@Value", Cost4th.Text);
                                            cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                            cmd.ExecuteNonQuery();
                                            con.Close();
                                            con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                            if (con.State == global::System.Data.ConnectionState.Open)
                                                con.Close();
                                            con.Open();
                                            cmd = con.CreateCommand();
                                            cmd.CommandType = global::System.Data.CommandType.Text;
                                            cmd.CommandText = "Update ItemHeadTbl SET ItemSaleRate = @Value where ItemCode = @Code";
                                            // The fourth tier's retail amount becomes the item's
                                            // sale rate.
                                            cmd.Parameters.AddWithValue("@Value", RetailAmt4th.Text);
                                            cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                            cmd.ExecuteNonQuery();
                                            con.Close();
                                            con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                            if (con.State == global::System.Data.ConnectionState.Open)
                                                con.Close();
                                            con.Open();
                                            cmd = con.CreateCommand();
                                            cmd.CommandType = global::System.Data.CommandType.Text;
                                            cmd.CommandText = "Update ItemHeadTbl SET ItemWholesaleRate = @Value where ItemCode = @Code";
                                            // The fourth tier's wholesale amount becomes the
                                            // item's wholesale rate.
                                            cmd.Parameters.AddWithValue("@Value", WholeSale4th.Text);
                                            cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                            cmd.ExecuteNonQuery();
                                            con.Close();
                                            con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                            if (con.State == global::System.Data.ConnectionState.Open)
                                                con.Close();
                                            con.Open();
                                            cmd = con.CreateCommand();
                                            cmd.CommandType = global::System.Data.CommandType.Text;
                                            cmd.CommandText = "Update ItemHeadTbl SET ItemMRPRate = @Value where ItemCode = @Code";
                                            // The fourth tier's MRP becomes the item's MRP.
                                            cmd.Parameters.AddWithValue("@Value", MRPPrice4th.Text);
                                            cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                            cmd.ExecuteNonQuery();
                                            con.Close();
                                        }
                                    }

                                    // ======================== ADDED ON 18-02-2021 =============================
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The min and max rates are saved even when min/max is
                                    // Disabled. The check at the top only requires them while it
                                    // is Enabled.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemMinRate = @Value where ItemCode = @Code";
                                    // MinRateTxt gets no default. When min/max is Disabled and the
                                    // box is empty, an empty string is stored.
                                    cmd.Parameters.AddWithValue("@Value", MinRateTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemMaxRate = @Value where ItemCode = @Code";
                                    // The max rate is stored the same way, as typed.
                                    cmd.Parameters.AddWithValue("@Value", MaxRateTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The status is taken straight from MinMaxStatusCmb. Only the
                                    // exact text "Enabled" made the top check require both rates.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemMinMaxStatus = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", MinMaxStatusCmb.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The reorder level was defaulted to "0" when empty, so an
                                    // empty value is never written here.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemReOrderLevel = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ReOrderLevelTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The supplier goes to the item row here, and to past
                                    // transactions' MRebateSupplier further down. It is not a
                                    // required field.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemSupplier = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", SupplierCMB.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // RebatePer has no default and is not in any check, so it is
                                    // sent exactly as typed, even when empty.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemRebatePer = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", RebatePer.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The discount percentage was defaulted to "0" when empty.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemDiscountPer = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", DiscountPerTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The description is stored on its own here. It was also used
                                    // in the joined search text written earlier.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemDescription = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", DescriptionTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2021-06-12 =============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The item row's section takes the same SectionCmb value that
                                    // was already copied to the batch rows.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemSection = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", SectionCmb.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Past transaction rows take the current section, in the same
                                    // way they took the category.
                                    cmd.CommandText = "Update TransactionsTBL SET MSection = @Value where MItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", SectionCmb.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // MRebateSupplier on past transaction rows is overwritten with
                                    // the current supplier. After a supplier change, old rows show
                                    // the new supplier.
                                    cmd.CommandText = "Update TransactionsTBL SET MRebateSupplier = @Value where MItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", SupplierCMB.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    // =========================================2023-03-14=============================
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // This stores Enabled or Disabled as set from ReminderChk
                                    // above. It never stores the text the combo held when the form
                                    // loaded.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemServiceReminder = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", SrvRemindercmb.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2023-03-24=============================
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Reminder days were set to "0" above when empty. Otherwise
                                    // the text is stored as typed, even when the box is unchecked.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemServiceRemindDays = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", SrvReminderTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2023-05-01=============================
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // DueTittleCmb is stored as its text. It is not in the
                                    // required-field check, so it can be saved empty.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemDueTittle = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", DueTittleCmb.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // For these two modes the item also has a ledger whose LedgID
                                    // equals the item code. The name is updated by the old ID
                                    // first, and only then is the ID renamed. Reversing the two
                                    // would make the name update match nothing.
                                    if (ItemModeCmb.Text.CompareTo("FIXED ASSET") == 0)
                                    {
                                        // =========================================change ledger name=============================
                                        con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                        if (con.State == global::System.Data.ConnectionState.Open)
                                            con.Close();
                                        con.Open();
                                        cmd = con.CreateCommand();
                                        cmd.CommandType = global::System.Data.CommandType.Text;
                                        // LedName takes the new item name. Only ledger head rows
                                        // whose LedgID equals the old item code are changed.
                                        cmd.CommandText = "Update LedgerHeadTbl SET LedName = @Value where LedgID = @Code";
                                        cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text);
                                        cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                        cmd.ExecuteNonQuery();
                                        con.Close();

                                        // =========================================2023-03-14=============================
                                        con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                        if (con.State == global::System.Data.ConnectionState.Open)
                                            con.Close();
                                        con.Open();
                                        cmd = con.CreateCommand();
                                        cmd.CommandType = global::System.Data.CommandType.Text;
                                        // After this, the ledger head carries the new code as its
                                        // LedgID, matching the code the item row gets further
                                        // down. With an unchanged code, the same ID is written
                                        // back.
                                        cmd.CommandText = "Update LedgerHeadTbl SET LedgID = @Value where LedgID = @Code";
                                        cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text);
                                        cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                        cmd.ExecuteNonQuery();
                                        con.Close();

                                        // =========================================2023-03-14=============================
                                        con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                        if (con.State == global::System.Data.ConnectionState.Open)
                                            con.Close();
                                        con.Open();
                                        cmd = con.CreateCommand();
                                        cmd.CommandType = global::System.Data.CommandType.Text;
                                        // Ledger entry rows are found by the old name held in
                                        // ItmNameTmpTxt, not by code. If that text does not match
                                        // the stored name, no rows change.
                                        cmd.CommandText = "Update LedgerMainTBL SET LedLedgerName = @Value where LedLedgerName = @OldName";
                                        cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text);
                                        cmd.Parameters.AddWithValue("@OldName", ItmNameTmpTxt.Text);
                                        // Example: with ItmNameTmpTxt "Drill" and a new name
                                        // "Power Drill", each LedgerMainTBL row named Drill
                                        // becomes Power Drill. With the name unchanged, the rows
                                        // are written back as they were.
                                        cmd.ExecuteNonQuery();
                                        con.Close();
                                    }

                                    // CONSUMABLES goes through the same ledger steps as FIXED
                                    // ASSET.
                                    if (ItemModeCmb.Text.CompareTo("CONSUMABLES") == 0)
                                    {
                                        // =========================================change ledger name=============================
                                        con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                        if (con.State == global::System.Data.ConnectionState.Open)
                                            con.Close();
                                        con.Open();
                                        cmd = con.CreateCommand();
                                        cmd.CommandType = global::System.Data.CommandType.Text;
                                        // These are the same three statements as in the FIXED
                                        // ASSET block, in the same order. A mode matches at most
                                        // one of the two blocks, so the ledger steps run at most
                                        // once per save.
                                        cmd.CommandText = "Update LedgerHeadTbl SET LedName = @Value where LedgID = @Code";
                                        cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text);
                                        cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                        cmd.ExecuteNonQuery();
                                        con.Close();

                                        // =========================================2023-03-14=============================
                                        con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                        if (con.State == global::System.Data.ConnectionState.Open)
                                            con.Close();
                                        con.Open();
                                        cmd = con.CreateCommand();
                                        cmd.CommandType = global::System.Data.CommandType.Text;
                                        // As in the FIXED ASSET block, the ID is renamed only
                                        // after the name update above has found the row by its old
                                        // ID.
                                        cmd.CommandText = "Update LedgerHeadTbl SET LedgID = @Value where LedgID = @Code";
                                        cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text);
                                        cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                        cmd.ExecuteNonQuery();
                                        con.Close();

                                        // =========================================2023-03-14=============================
                                        con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                        if (con.State == global::System.Data.ConnectionState.Open)
                                            con.Close();
                                        con.Open();
                                        cmd = con.CreateCommand();
                                        cmd.CommandType = global::System.Data.CommandType.Text;
                                        // Ledger entry rows are again matched by the old name in
                                        // ItmNameTmpTxt, exactly as in the FIXED ASSET block.
                                        cmd.CommandText = "Update LedgerMainTBL SET LedLedgerName = @Value where LedLedgerName = @OldName";
                                        cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text);
                                        cmd.Parameters.AddWithValue("@OldName", ItmNameTmpTxt.Text);
                                        cmd.ExecuteNonQuery();
                                        con.Close();
                                    }
                                    // =========================================2023-03-14=============================
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // From here the new code is copied into every table that
                                    // refers to the item. Every earlier update in TransactionsTBL,
                                    // BatchHead, ItemGroupTbl and AlternativeItems finds its rows
                                    // by the old code, so those must come before these renames.
                                    // When the code is unchanged, each rename writes the same
                                    // value back.
                                    cmd.CommandText = "Update TransactionsTBL SET MItemCode = @Value where MItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    // Example: with itemcodeedit "A1" and ItemCodeTxt "B2", every
                                    // transaction row holding A1 now holds B2, so sales history
                                    // stays linked to the item.
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // BatchHead rows take the new code. Their name,
                                    // second-language name, section and barcode were already set
                                    // under the old code above.
                                    cmd.CommandText = "Update BatchHead SET BatchItemCode = @Value where BatchItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    // =========================================2023-03-14=============================
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Conversion rows follow the code rename before the delete
                                    // below, which matches by the new code.
                                    cmd.CommandText = "Update UnitConvertionHead SET ConvItemCode = @Value where ConvItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    // The conversion rows keep their old values here. Only their
                                    // item code changes, just before the delete clears them.
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2023-03-14=============================
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Member rows in item groups take the new code. Their
                                    // GPItemName was set earlier under the old code.
                                    cmd.CommandText = "Update ItemGroupTbl SET GPItemCode = @Value where GPItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    // =========================================2023-03-14=============================
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Group rows are renamed both where the item is a member
                                    // (GPItemCode) and where it is the main item (BPMainItemCode).
                                    cmd.CommandText = "Update ItemGroupTbl SET BPMainItemCode = @Value where BPMainItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    // Both group renames run on every save. When the code is
                                    // unchanged, both write the same value back.
                                    cmd.ExecuteNonQuery();
                                    con.Close();
                                    // =========================================2023-03-14=============================
                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // The item's own row is renamed only here, after every other
                                    // ItemHeadTbl update. All those updates look the row up by
                                    // itemcodeedit, the code the form was opened with, so they
                                    // must run while the row still carries that code. Moved after
                                    // this line, they would match nothing whenever the code was
                                    // changed.
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemCode = @Value where ItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    // From here on, the item row can only be found by ItemCodeTxt.
                                    // The statements that follow touch other tables only.
                                    con.Close();

                                    // =========================================2020-07-24=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Alternative links are renamed on both sides, as the master
                                    // and as the alternative.
                                    cmd.CommandText = "Update AlternativeItems SET AlMasterItemCode = @Value where AlMasterItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    // Rows where this item is the master of an alternative link
                                    // take the new code.
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2020-07-24=============================

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Rows where this item is the alternative take the new code.
                                    // Their AlItemName was set earlier, under the old code.
                                    cmd.CommandText = "Update AlternativeItems SET AlItemCode = @Value where AlItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Addon rows keyed by AddItemCode are renamed as well. Nothing
                                    // else in ItemAddons is changed by this save.
                                    cmd.CommandText = "Update ItemAddons SET AddItemCode = @Value where AddItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text);
                                    cmd.Parameters.AddWithValue("@Code", itemcodeedit.Text);
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // =========================================2023-03-14=============================
                                    if (con.State == global::System.Data.ConnectionState.Open)
                                        con.Close();
                                    // No new connection string is set before this Open. The
                                    // connection still holds the Form1 connection text set for the
                                    // ItemAddons update just above.
                                    con.Open();
                                    cmd = con.CreateCommand();
                                    cmd.CommandType = global::System.Data.CommandType.Text;
                                    // Rows are matched by ItemCodeTxt, the code the rename to
                                    // ConvItemCode above gave them. The blocks below then
                                    // insert the conversion tiers under ItemCodeTxt.
                                    cmd.CommandText = "delete FROM UnitConvertionHead where ConvItemCode = @Code";
                                    cmd.Parameters.AddWithValue("@Code", ItemCodeTxt.Text);
                                    // The delete does not depend on the unit, so each save
                                    // replaces the item's conversion rows rather than editing them
                                    // in place.
                                    cmd.ExecuteNonQuery();
                                    con.Close();

                                    // When the unit is not Unit Conversion, no rows are inserted.
                                    // The delete above then leaves the item with no conversion
                                    // rows at all.
                                    if (UnitCmb.Text.CompareTo("Unit Conversion") == 0)
                                    {
                                        // A tier is inserted only when every one of its fields is
                                        // non-empty. A partly filled tier is skipped without any
                                        // message.
                                        if (ItemCodeTxt.Text.CompareTo("") != 0 && UnitNameBigger.Text.CompareTo("") != 0 && QtyBigger.Text.CompareTo("") != 0 && ConvUnitBigger.Text.CompareTo("") != 0 && CostBigger.Text.CompareTo("") != 0 && RetailAmtBigger.Text.CompareTo("") != 0 && WholeSaleBigger.Text.CompareTo("") != 0 && MRPPriceBigger.Text.CompareTo("") != 0 && BarcodeBigger.Text.CompareTo("") != 0 && ItemNameBigger.Text.CompareTo("") != 0)
                                        {
                                            // Unlike the other statements, these inserts build
                                            // their connection from MdiMainFrm's connection text
                                            // and add Persist Security Info.
                                            global::System.Data.SqlClient.SqlConnection con99 = new global::System.Data.SqlClient.SqlConnection(My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
                                            // The insert lists ten columns and ten parameters in
                                            // the same order. Each parameter name is the column
                                            // name with a C after the @.
                                            global::System.Data.SqlClient.SqlCommand cmd99 = new global::System.Data.SqlClient.SqlCommand(@"insert into UnitConvertionHead
(ConvItemCode,
ConvMainUnit,
ConvtedUnit,
ConvUnitOfMessure,
ConvCostPrice,
ConvRetailPrice,
ConvWholesalePrice,
ConvMRP,
ConvBarcode,
ConvItemName)


values(


@CConvItemCode,
@CConvMainUnit,
@CConvtedUnit,
@CConvUnitOfMessure,
@CConvCostPrice,
@CConvRetailPrice,
@CConvWholesalePrice,
@CConvMRP,
@CConvBarcode,
@CConvItemName)", con99);
                                            // Every value is sent as VarChar text, quantities and
                                            // prices included. The database converts them to the
                                            // column types.
                                            cmd99.Parameters.Add("@CConvItemCode", global::System.Data.SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                                            cmd99.Parameters.Add("@CConvMainUnit", global::System.Data.SqlDbType.VarChar).Value = UnitNameBigger.Text;
                                            // QtyBigger goes to ConvtedUnit, and ConvUnitBigger
                                            // goes to ConvUnitOfMessure.
                                            cmd99.Parameters.Add("@CConvtedUnit", global::System.Data.SqlDbType.VarChar).Value = QtyBigger.Text;
                                            cmd99.Parameters.Add("@CConvUnitOfMessure", global::System.Data.SqlDbType.VarChar).Value = ConvUnitBigger.Text;
                                            cmd99.Parameters.Add("@CConvCostPrice", global::System.Data.SqlDbType.VarChar).Value = CostBigger.Text;
                                            cmd99.Parameters.Add("@CConvRetailPrice", global::System.Data.SqlDbType.VarChar).Value = RetailAmtBigger.Text;
                                            cmd99.Parameters.Add("@CConvWholesalePrice", global::System.Data.SqlDbType.VarChar).Value = WholeSaleBigger.Text;
                                            cmd99.Parameters.Add("@CConvMRP", global::System.Data.SqlDbType.VarChar).Value = MRPPriceBigger.Text;
                                            cmd99.Parameters.Add("@CConvBarcode", global::System.Data.SqlDbType.VarChar).Value = BarcodeBigger.Text;
                                            // The tier's own item name and barcode are stored on
                                            // the row. They are separate from the item's main name
                                            // and barcode.
                                            cmd99.Parameters.Add("@CConvItemName", global::System.Data.SqlDbType.VarChar).Value = ItemNameBigger.Text;
                                            if (con99.State == global::System.Data.ConnectionState.Open)
                                                con99.Close();
                                            // If this connection cannot be opened, Open throws.
                                            // The save then stops with every update above already
                                            // written and the old conversion rows already deleted.
                                            con99.Open();
                                            // One row is expected from the insert. Any other count
                                            // shows "Error", but the save goes on with the next
                                            // tier.
                                            if (cmd99.ExecuteNonQuery() == 1)
                                            {
                                            }
                                            else
                                            {
                                                // The message carries no detail. The row count is
                                                // the only result of the insert that is checked.
                                                global::Microsoft.VisualBasic.Interaction.MsgBox("Error", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
                                            }

                                            // Each tier uses its own local connection and command,
                                            // created and opened just for its insert.
                                            con99.Close();
                                        }

                                        // The second-tier insert uses the same all-fields rule as
                                        // the first.
                                        if (ItemCodeTxt.Text.CompareTo("") != 0 && UnitName2nd.Text.CompareTo("") != 0 && Qty2nd.Text.CompareTo("") != 0 && ConvUnit2nd.Text.CompareTo("") != 0 && Cost2nd.Text.CompareTo("") != 0 && RetailAmt2nd.Text.CompareTo("") != 0 && WholeSale2nd.Text.CompareTo("") != 0 && MRPPrice2nd.Text.CompareTo("") != 0 && Barcode2nd.Text.CompareTo("") != 0 && ItemName2nd.Text.CompareTo("") != 0)
                                        {
                                            // The second tier uses the same insert and the same
                                            // rules. When MoreConverChk is off, its values also
                                            // set the item's rates above.
                                            global::System.Data.SqlClient.SqlConnection con90 = new global::System.Data.SqlClient.SqlConnection(My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
                                            global::System.Data.SqlClient.SqlCommand cmd90 = new global::System.Data.SqlClient.SqlCommand(@"insert into UnitConvertionHead
(ConvItemCode,
ConvMainUnit,
ConvtedUnit,
ConvUnitOfMessure,
ConvCostPrice,
ConvRetailPrice,
ConvWholesalePrice,
ConvMRP,
ConvBarcode,
ConvItemName)


values(


@CConvItemCode,
@CConvMainUnit,
@CConvtedUnit,
@CConvUnitOfMessure,
@CConvCostPrice,
@CConvRetailPrice,
@CConvWholesalePrice,
@CConvMRP,
@CConvBarcode,
@CConvItemName)", con90);
                                            // The mapping matches the first tier: UnitName2nd,
                                            // Qty2nd, ConvUnit2nd, then cost, retail, wholesale,
                                            // MRP, barcode and name, all under ItemCodeTxt.
                                            cmd90.Parameters.Add("@CConvItemCode", global::System.Data.SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                                            cmd90.Parameters.Add("@CConvMainUnit", global::System.Data.SqlDbType.VarChar).Value = UnitName2nd.Text;
                                            cmd90.Parameters.Add("@CConvtedUnit", global::System.Data.SqlDbType.VarChar).Value = Qty2nd.Text;
                                            cmd90.Parameters.Add("@CConvUnitOfMessure", global::System.Data.SqlDbType.VarChar).Value = ConvUnit2nd.Text;
                                            cmd90.Parameters.Add("@CConvCostPrice", global::System.Data.SqlDbType.VarChar).Value = Cost2nd.Text;
                                            cmd90.Parameters.Add("@CConvRetailPrice", global::System.Data.SqlDbType.VarChar).Value = RetailAmt2nd.Text;
                                            cmd90.Parameters.Add("@CConvWholesalePrice", global::System.Data.SqlDbType.VarChar).Value = WholeSale2nd.Text;
                                            cmd90.Parameters.Add("@CConvMRP", global::System.Data.SqlDbType.VarChar).Value = MRPPrice2nd.Text;
                                            cmd90.Parameters.Add("@CConvBarcode", global::System.Data.SqlDbType.VarChar).Value = Barcode2nd.Text;
                                            cmd90.Parameters.Add("@CConvItemName", global::System.Data.SqlDbType.VarChar).Value = ItemName2nd.Text;
                                            if (con90.State == global::System.Data.ConnectionState.Open)
                                                con90.Close();
                                            con90.Open();
                                            // As with the first tier, a count other than one shows
                                            // "Error", and the next tier is still attempted.
                                            if (cmd90.ExecuteNonQuery() == 1)
                                            {
                                            }
                                            else
                                            {
                                                global::Microsoft.VisualBasic.Interaction.MsgBox("Error", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
                                            }

                                            con90.Close();
                                        }

                                        // The third tier is inserted under the same rule, whatever
                                        // state MoreConverChk is in.
                                        if (ItemCodeTxt.Text.CompareTo("") != 0 && UnitName3rd.Text.CompareTo("") != 0 && Qty3rd.Text.CompareTo("") != 0 && ConvUnit3rd.Text.CompareTo("") != 0 && Cost3rd.Text.CompareTo("") != 0 && RetailAmt3rd.Text.CompareTo("") != 0 && WholeSale3rd.Text.CompareTo("") != 0 && MRPPrice3rd.Text.CompareTo("") != 0 && Barcode3rd.Text.CompareTo("") != 0 && ItemName3rd.Text.CompareTo("") != 0)
                                        {
                                            // When MoreConverChk is on and UnitName4th is empty,
                                            // these same third-tier fields also supplied the
                                            // item's rates above.
                                            global::System.Data.SqlClient.SqlConnection con73 = new global::System.Data.SqlClient.SqlConnection(My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
                                            global::System.Data.SqlClient.SqlCommand cmd73 = new global::System.Data.SqlClient.SqlCommand(@"insert into UnitConvertionHead
(ConvItemCode,
ConvMainUnit,
ConvtedUnit,
ConvUnitOfMessure,
ConvCostPrice,
ConvRetailPrice,
ConvWholesalePrice,
ConvMRP,
ConvBarcode,
ConvItemName)


values(


@CConvItemCode,
@CConvMainUnit,
@CConvtedUnit,
@CConvUnitOfMessure,
@CConvCostPrice,
@CConvRetailPrice,
@CConvWholesalePrice,
@CConvMRP,
@CConvBarcode,
@CConvItemName)", con73);
                                            // The third-tier fields map to the columns in the same
                                            // order as the first two tiers.
                                            cmd73.Parameters.Add("@CConvItemCode", global::System.Data.SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                                            cmd73.Parameters.Add("@CConvMainUnit", global::System.Data.SqlDbType.VarChar).Value = UnitName3rd.Text;
                                            cmd73.Parameters.Add("@CConvtedUnit", global::System.Data.SqlDbType.VarChar).Value = Qty3rd.Text;
                                            cmd73.Parameters.Add("@CConvUnitOfMessure", global::System.Data.SqlDbType.VarChar).Value = ConvUnit3rd.Text;
                                            cmd73.Parameters.Add("@CConvCostPrice", global::System.Data.SqlDbType.VarChar).Value = Cost3rd.Text;
                                            cmd73.Parameters.Add("@CConvRetailPrice", global::System.Data.SqlDbType.VarChar).Value = RetailAmt3rd.Text;
                                            cmd73.Parameters.Add("@CConvWholesalePrice", global::System.Data.SqlDbType.VarChar).Value = WholeSale3rd.Text;
                                            cmd73.Parameters.Add("@CConvMRP", global::System.Data.SqlDbType.VarChar).Value = MRPPrice3rd.Text;
                                            cmd73.Parameters.Add("@CConvBarcode", global::System.Data.SqlDbType.VarChar).Value = Barcode3rd.Text;
                                            cmd73.Parameters.Add("@CConvItemName", global::System.Data.SqlDbType.VarChar).Value = ItemName3rd.Text;
                                            if (con73.State == global::System.Data.ConnectionState.Open)
                                                con73.Close();
                                            con73.Open();
                                            // A failed count shows "Error" and does not stop the
                                            // fourth-tier insert.
                                            if (cmd73.ExecuteNonQuery() == 1)
                                            {
                                            }
                                            else
                                            {
                                                global::Microsoft.VisualBasic.Interaction.MsgBox("Error", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
                                            }

                                            con73.Close();
                                        }

                                        // The fourth tier is inserted under the same rule,
                                        // whatever state MoreConverChk is in.
                                        if (ItemCodeTxt.Text.CompareTo("") != 0 && UnitName4th.Text.CompareTo("") != 0 && Qty4th.Text.CompareTo("") != 0 && ConvUnit4th.Text.CompareTo("") != 0 && Cost4th.Text.CompareTo("") != 0 && RetailAmt4th.Text.CompareTo("") != 0 && WholeSale4th.Text.CompareTo("") != 0 && MRPPrice4th.Text.CompareTo("") != 0 && Barcode4th.Text.CompareTo("") != 0 && ItemName4th.Text.CompareTo("") != 0)
                                        {
                                            // The fourth tier is the last insert. When
                                            // MoreConverChk is on and both the third and fourth
                                            // unit names are filled, its fields also supplied the
                                            // item's rates above.
                                            global::System.Data.SqlClient.SqlConnection con75 = new global::System.Data.SqlClient.SqlConnection(My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
                                            global::System.Data.SqlClient.SqlCommand cmd75 = new global::System.Data.SqlClient.SqlCommand(@"insert into UnitConvertionHead
(ConvItemCode,
ConvMainUnit,
ConvtedUnit,
ConvUnitOfMessure,
ConvCostPrice,
ConvRetailPrice,
ConvWholesalePrice,
ConvMRP,
ConvBarcode,
ConvItemName)


values(


@CConvItemCode,
@CConvMainUnit,
@CConvtedUnit,
@CConvUnitOfMessure,
@CConvCostPrice,
@CConvRetailPrice,
@CConvWholesalePrice,
@CConvMRP,
@CConvBarcode,
@CConvItemName)", con75);
                                            // The fourth-tier fields map to the columns in the
                                            // same order as the other tiers.
                                            cmd75.Parameters.Add("@CConvItemCode", global::System.Data.SqlDbType.VarChar).Value = ItemCodeTxt.Text;
                                            cmd75.Parameters.Add("@CConvMainUnit", global::System.Data.SqlDbType.VarChar).Value = UnitName4th.Text;
                                            cmd75.Parameters.Add("@CConvtedUnit", global::System.Data.SqlDbType.VarChar).Value = Qty4th.Text;
                                            cmd75.Parameters.Add("@CConvUnitOfMessure", global::System.Data.SqlDbType.VarChar).Value = ConvUnit4th.Text;
                                            cmd75.Parameters.Add("@CConvCostPrice", global::System.Data.SqlDbType.VarChar).Value = Cost4th.Text;
                                            cmd75.Parameters.Add("@CConvRetailPrice", global::System.Data.SqlDbType.VarChar).Value = RetailAmt4th.Text;
                                            cmd75.Parameters.Add("@CConvWholesalePrice", global::System.Data.SqlDbType.VarChar).Value = WholeSale4th.Text;
                                            cmd75.Parameters.Add("@CConvMRP", global::System.Data.SqlDbType.VarChar).Value = MRPPrice4th.Text;
                                            cmd75.Parameters.Add("@CConvBarcode", global::System.Data.SqlDbType.VarChar).Value = Barcode4th.Text;
                                            cmd75.Parameters.Add("@CConvItemName", global::System.Data.SqlDbType.VarChar).Value = ItemName4th.Text;
                                            if (con75.State == global::System.Data.ConnectionState.Open)
                                                con75.Close();
                                            con75.Open();
                                            if (cmd75.ExecuteNonQuery() == 1)
                                            {
                                            }
                                            else
                                            {
                                                global::Microsoft.VisualBasic.Interaction.MsgBox("Error", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
                                            }

                                            con75.Close();
                                        }
                                    }

                                    // No database writes remain after this point. The remaining
                                    // steps restore the cursor and button, refresh the product
                                    // list and close the form.
                                    Cursor = global::System.Windows.Forms.Cursors.Default;
                                    SaveBtn2.Enabled = true;

                                    // The open product list is reloaded so it shows the new code,
                                    // name and conversion rows. If the list is not visible, it is
                                    // left alone.
                                    if (My.MyProject.Forms.ProductListFrm.Visible)
                                    {
                                        // The table adapter is pointed at Form1's connection text
                                        // before Fill. The reload reads from the same database the
                                        // updates just wrote to.
                                        My.MyProject.Forms.ProductListFrm.ItemHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                        // Fill reloads the ItemHeadTbl table of the list's
                                        // dataset, so the new code, name, rates and flags appear
                                        // in the open list.
                                        My.MyProject.Forms.ProductListFrm.ItemHeadTblTableAdapter.Fill(My.MyProject.Forms.ProductListFrm.DordaFenDBDataSet.ItemHeadTbl);

                                        My.MyProject.Forms.ProductListFrm.UnitConvertionHeadTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                                        // The conversion table is reloaded as well, so the list
                                        // shows the rows that were just deleted and reinserted.
                                        My.MyProject.Forms.ProductListFrm.UnitConvertionHeadTableAdapter.Fill(My.MyProject.Forms.ProductListFrm.DordaFenDBDataSet.UnitConvertionHead);
                                    }

                                    // The form closes only after a successful save. Every failed
                                    // check above returns with the form still open and the entries
                                    // kept.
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
