/*
 * Handles events for an item-entry form. As the user types a name, other-language name, code or
 * barcode, the shared grid is filtered through one BindingSource. Each search box replaces the
 * filter left by the others, and the grid shows only the column being searched. Wholesale, MRP,
 * minimum and maximum rates are worked out from the cost and a percentage per rate, and numeric
 * boxes are reformatted to the format given on the main MDI form. Seven combo values can be saved
 * to and restored from one-line files in the application folder, and several menu items open
 * settings or import forms as MDI children.
 */
using System;
using System.ComponentModel;
using System.IO;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class NewProperty : Form
    {
        private void ExcelImportBtn_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Removes double quote, single quote, exclamation mark, percent, asterisk and backtick,
        /// then uses the rest as a substring search over ItemName. The removal comes first because
        /// the text is pasted into a quoted LIKE pattern: a single quote would end the literal, and
        /// % or * would act as wildcards. Each Replace writes back to Text, so the box shows the
        /// cleaned value.
        /// </summary>
        private void ItemNameTxt_TextChanged(object sender, EventArgs e)
        {
            ItemNameTxt.Text = ItemNameTxt.Text.Replace("\"", "");
            ItemNameTxt.Text = ItemNameTxt.Text.Replace("'", "");
            ItemNameTxt.Text = ItemNameTxt.Text.Replace("!", "");
            ItemNameTxt.Text = ItemNameTxt.Text.Replace("%", "");
            ItemNameTxt.Text = ItemNameTxt.Text.Replace("*", "");
            ItemNameTxt.Text = ItemNameTxt.Text.Replace("`", "");
            int i = ItemNameTxt.Text.Length;
            // The test is i > 99, so the warning appears once the text reaches 100 characters. The
            // text is not cut; only focus returns to the box.
            if (i > 99)
            {
                Interaction.MsgBox("Maximum Allowed 100 Letters Including Sapace.", MsgBoxStyle.OkOnly);
                ItemNameTxt.Focus();
            }

            // Of the grid's first four columns only column 0 is shown, matching the field being
            // searched. The other three search handlers each show a different single column.
            ItemHeadTblDataGridView1.Columns[0].Visible = true;
            ItemHeadTblDataGridView1.Columns[1].Visible = false;
            ItemHeadTblDataGridView1.Columns[2].Visible = false;
            ItemHeadTblDataGridView1.Columns[3].Visible = false;
            // In BindingSource filter syntax, LIKE with % at both ends matches the text anywhere
            // in ItemName: typing bolt keeps a row named Hex Bolt 10mm. Setting Filter here
            // replaces whatever filter another search box set.
            ItemHeadTblBindingSource.Filter = "ItemName Like '%" + ItemNameTxt.Text + "%'";
            // An empty box hides the grid, and any other text shows it.
            if (string.Compare(ItemNameTxt.Text, "", false) == 0)
            {
                ItemHeadTblDataGridView1.Visible = false;
            }
            else
            {
                ItemHeadTblDataGridView1.Visible = true;
            }
        }

        /// <summary>
        /// Searches the ItemNameOthLang column with the same length warning. Unlike the three
        /// sibling handlers, no characters are removed. Single quotes are doubled in the filter
        /// instead, which is how a quote is written inside a filter string literal, so O'Neil is
        /// searched as 'O''Neil'.
        /// </summary>
        private void ItemNameDefLangTxt_TextChanged(object sender, EventArgs e)
        {
            int i = ItemNameDefLangTxt.Text.Length;
            if (i > 99)
            {
                Interaction.MsgBox("Maximum Allowed 100 Letters Including Sapace.", MsgBoxStyle.OkOnly);
                ItemNameDefLangTxt.Focus();
            }

            // Only column 1 is shown while searching by this field.
            ItemHeadTblDataGridView1.Columns[0].Visible = false;
            ItemHeadTblDataGridView1.Columns[1].Visible = true;
            ItemHeadTblDataGridView1.Columns[2].Visible = false;
            ItemHeadTblDataGridView1.Columns[3].Visible = false;
            ItemHeadTblBindingSource.Filter = "ItemNameOthLang Like '%" + ItemNameDefLangTxt.Text.Replace("'", "''") + "%'";
            if (string.Compare(ItemNameDefLangTxt.Text, "", false) == 0)
            {
                ItemHeadTblDataGridView1.Visible = false;
            }
            else
            {
                ItemHeadTblDataGridView1.Visible = true;
            }
        }

        /// <summary>
        /// Same character removal, length warning and grid hiding as the item-name search, but
        /// matches anywhere in ItemCode and shows only column 2.
        /// </summary>
        private void ItemCodeTxt_TextChanged(object sender, EventArgs e)
        {
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("\"", "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("'", "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("!", "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("%", "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("*", "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("`", "");
            int i = ItemCodeTxt.Text.Length;
            if (i > 99)
            {
                Interaction.MsgBox("Maximum Allowed 100 Letters Including Sapace.", MsgBoxStyle.OkOnly);
                ItemCodeTxt.Focus();
            }

            ItemHeadTblDataGridView1.Columns[0].Visible = false;
            ItemHeadTblDataGridView1.Columns[1].Visible = false;
            ItemHeadTblDataGridView1.Columns[2].Visible = true;
            ItemHeadTblDataGridView1.Columns[3].Visible = false;
            ItemHeadTblBindingSource.Filter = "ItemCode Like '%" + ItemCodeTxt.Text + "%'";
            if (string.Compare(ItemCodeTxt.Text, "", false) == 0)
            {
                ItemHeadTblDataGridView1.Visible = false;
            }
            else
            {
                ItemHeadTblDataGridView1.Visible = true;
            }
        }

        /// <summary>
        /// Barcode search with the same removal rules. It matches anywhere in ItemBarcode and shows
        /// only column 3.
        /// </summary>
        private void BarCodeTxt_TextChanged(object sender, EventArgs e)
        {
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("\"", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("'", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("!", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("%", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("*", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("`", "");
            int i = BarCodeTxt.Text.Length;
            if (i > 99)
            {
                Interaction.MsgBox("Maximum Allowed 100 Letters Including Sapace.", MsgBoxStyle.OkOnly);
                BarCodeTxt.Focus();
            }

            ItemHeadTblDataGridView1.Columns[0].Visible = false;
            ItemHeadTblDataGridView1.Columns[1].Visible = false;
            ItemHeadTblDataGridView1.Columns[2].Visible = false;
            ItemHeadTblDataGridView1.Columns[3].Visible = true;
            ItemHeadTblBindingSource.Filter = "ItemBarcode Like '%" + BarCodeTxt.Text + "%'";
            if (string.Compare(BarCodeTxt.Text, "", false) == 0)
            {
                ItemHeadTblDataGridView1.Visible = false;
            }
            else
            {
                ItemHeadTblDataGridView1.Visible = true;
            }
        }

        /// <summary>
        /// Opens the settings context menu at the cursor. Control.MousePosition is in screen
        /// coordinates, which is what ContextMenuStrip.Show(x, y) takes.
        /// </summary>
        private void Button34_Click(object sender, EventArgs e)
        {
            ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y);
        }

        /// <summary>
        /// Opens the item-code settings form as a child of the main MDI window. The My.Forms
        /// default instance is used, so repeated clicks bring up the same form object.
        /// </summary>
        private void ItemCodePartNoSettingsToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.ItemCodeAutoGenSettingsFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.ItemCodeAutoGenSettingsFrm.Show();
        }

        /// <summary>
        /// Opens the barcode settings form the same way, as an MDI child of the main window.
        /// </summary>
        private void BarcodeSettingsToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.BarCodeAutoGenSettingsFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.BarCodeAutoGenSettingsFrm.Show();
        }

        /// <summary>
        /// Shows the Excel import form inside the MDI parent, then closes this entry form, so the
        /// import runs with this form closed.
        /// </summary>
        private void ItemProductListImportFromExcelToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.ExcelImportFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.ExcelImportFrm.Show();
            this.Close();
        }

        /// <summary>
        /// Sets the wholesale rate to cost plus this percentage of cost. For cost 200 and 10 typed
        /// here, st is 20 and WholeSaleRateTxt becomes 220. Conversion.Val reads the leading number
        /// and gives 0 for blank or non-numeric text. With no cost nothing changes; a zero or blank
        /// percentage writes 0 into the rate.
        /// </summary>
        private void wsrpercentage_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d)
            {
                if (Conversion.Val(wsrpercentage.Text) != 0d)
                {
                    string st;
                    // The markup is turned into text and read back with Val before it is added to
                    // cost. The sum is written back as text.
                    st = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(wsrpercentage.Text) / 100d);
                    WholeSaleRateTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(st));
                }
                else
                {
                    WholeSaleRateTxt.Text = Conversions.ToString(0);
                }
            }
        }

        /// <summary>
        /// Same rule for MRP: cost 150 with 20 percent gives 150 + 30 = 180. A blank percentage
        /// writes 0, and zero cost leaves MRPTxt alone.
        /// </summary>
        private void mrppercentage_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d)
            {
                if (Conversion.Val(mrppercentage.Text) != 0d)
                {
                    string st;
                    st = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(mrppercentage.Text) / 100d);
                    MRPTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(st));
                }
                else
                {
                    MRPTxt.Text = Conversions.ToString(0);
                }
            }
        }

        /// <summary>
        /// Minimum rate by the same cost + cost * pct / 100 rule. A blank percentage sets 0; zero
        /// cost leaves the box unchanged.
        /// </summary>
        private void minratepercentage_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d)
            {
                if (Conversion.Val(minratepercentage.Text) != 0d)
                {
                    string st;
                    st = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(minratepercentage.Text) / 100d);
                    MinRateTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(st));
                }
                else
                {
                    MinRateTxt.Text = Conversions.ToString(0);
                }
            }
        }

        /// <summary>
        /// Maximum rate by the same rule: cost 80 with 25 percent gives 100.
        /// </summary>
        private void maxratepercentage_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d)
            {
                if (Conversion.Val(maxratepercentage.Text) != 0d)
                {
                    string st;
                    st = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(maxratepercentage.Text) / 100d);
                    MaxRateTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(st));
                }
                else
                {
                    MaxRateTxt.Text = Conversions.ToString(0);
                }
            }
        }

        /// <summary>
        /// Recomputes all four rates from the new cost, using each percentage box as it stands.
        /// Unlike the percentage handlers, a zero or blank percentage leaves its rate untouched
        /// rather than writing 0. So a rate typed by hand survives a cost edit while its percentage
        /// is blank. Clearing the cost changes nothing.
        /// </summary>
        private void CostRateTxt_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d)
            {
                if (Conversion.Val(wsrpercentage.Text) != 0d)
                {
                    string st;
                    st = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(wsrpercentage.Text) / 100d);
                    WholeSaleRateTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(st));
                }

                if (Conversion.Val(mrppercentage.Text) != 0d)
                {
                    string st1;
                    st1 = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(mrppercentage.Text) / 100d);
                    MRPTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(st1));
                }

                if (Conversion.Val(minratepercentage.Text) != 0d)
                {
                    string st2;
                    st2 = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(minratepercentage.Text) / 100d);
                    MinRateTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(st2));
                }

                if (Conversion.Val(maxratepercentage.Text) != 0d)
                {
                    string st3;
                    st3 = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(maxratepercentage.Text) / 100d);
                    MaxRateTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(st3));
                }
            }
        }

        /// <summary>
        /// Opens the price-percentage settings form as an MDI child.
        /// </summary>
        private void AutoPricePercentageSettingsToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.PricePercentageSettingsFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.PricePercentageSettingsFrm.Show();
        }

        /// <summary>
        /// Changing the tax class reruns the formatting pass over all numeric boxes.
        /// </summary>
        private void TaxClassCmb_SelectedIndexChanged(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(sender, e);
        }

        private void DecimalPlaceBtn_Click(object sender, EventArgs e)
        {
            string d;
            d = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
            if (string.Compare(PurchaseVATPerTextBox.Text, "", false) != 0)
            {
                PurchaseVATPerTextBox.Text = string.Format(d, Conversions.ToDouble(PurchaseVATPerTextBox.Text));
                PurchaseVATPerTextBox.Text = PurchaseVATPerTextBox.Text.Replace(",", string.Empty);
            }

            if (string.Compare(SalesVatPerTextBox.Text, "", false) != 0)
            {
                SalesVatPerTextBox.Text = string.Format(d, Conversions.ToDouble(SalesVatPerTextBox.Text));
                SalesVatPerTextBox.Text = SalesVatPerTextBox.Text.Replace(",", string.Empty);
            }

            if (string.Compare(SGSTPerTextBox.Text, "", false) != 0)
            {
                SGSTPerTextBox.Text = string.Format(d, Conversions.ToDouble(SGSTPerTextBox.Text));
                SGSTPerTextBox.Text = SGSTPerTextBox.Text.Replace(",", string.Empty);
            }

            if (string.Compare(CGSTPerTextBox.Text, "", false) != 0)
            {
                CGSTPerTextBox.Text = string.Format(d, Conversions.ToDouble(CGSTPerTextBox.Text));
                CGSTPerTextBox.Text = CGSTPerTextBox.Text.Replace(",", string.Empty);
            }

            if (string.Compare(IGSTPerTextBox.Text, "", false) != 0)
            {
                IGSTPerTextBox.Text = string.Format(d, Conversions.ToDouble(IGSTPerTextBox.Text));
                IGSTPerTextBox.Text = IGSTPerTextBox.Text.Replace(",", string.Empty);
            }

            if (string.Compare(CessPerTextBox.Text, "", false) != 0)
            {
                CessPerTextBox.Text = string.Format(d, Conversions.ToDouble(CessPerTextBox.Text));
                CessPerTextBox.Text = CessPerTextBox.Text.Replace(",", string.Empty);
            }

            // Rewriting the cost text can raise the cost box's change handler, which may recompute
            // the four derived rates before they are formatted below.
            if (string.Compare(CostRateTxt.Text, "", false) != 0)
            {
                CostRateTxt.Text = string.Format(d, Conversions.ToDouble(CostRateTxt.Text));
                CostRateTxt.Text = CostRateTxt.Text.Replace(",", string.Empty);
            }

            if (string.Compare(SalesRateTxt.Text, "", false) != 0)
            {
                SalesRateTxt.Text = string.Format(d, Conversions.ToDouble(SalesRateTxt.Text));
                SalesRateTxt.Text = SalesRateTxt.Text.Replace(",", string.Empty);
            }

            if (string.Compare(WholeSaleRateTxt.Text, "", false) != 0)
            {
                WholeSaleRateTxt.Text = string.Format(d, Conversions.ToDouble(WholeSaleRateTxt.Text));
                WholeSaleRateTxt.Text = WholeSaleRateTxt.Text.Replace(",", string.Empty);
            }

            if (string.Compare(MRPTxt.Text, "", false) != 0)
            {
                MRPTxt.Text = string.Format(d, Conversions.ToDouble(MRPTxt.Text));
                MRPTxt.Text = MRPTxt.Text.Replace(",", string.Empty);
            }

            if (string.Compare(MinRateTxt.Text, "", false) != 0)
            {
                MinRateTxt.Text = string.Format(d, Conversions.ToDouble(MinRateTxt.Text));
                MinRateTxt.Text = MinRateTxt.Text.Replace(",", string.Empty);
            }

            if (string.Compare(MaxRateTxt.Text, "", false) != 0)
            {
                MaxRateTxt.Text = string.Format(d, Conversions.ToDouble(MaxRateTxt.Text));
                MaxRateTxt.Text = MaxRateTxt.Text.Replace(",", string.Empty);
            }

            if (string.Compare(DiscountPerTxt.Text, "", false) != 0)
            {
                DiscountPerTxt.Text = string.Format(d, Conversions.ToDouble(DiscountPerTxt.Text));
                DiscountPerTxt.Text = DiscountPerTxt.Text.Replace(",", string.Empty);
            }
        }

        /// <summary>
        /// Leaving the cost box formats every numeric box, not just this one. The other LostFocus
        /// handlers below do the same.
        /// </summary>
        private void CostRateTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(sender, e);
        }

        private void SalesRateTxt_TextChanged(object sender, EventArgs e)
        {
        }

        private void SalesRateTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(sender, e);
        }

        private void WholeSaleRateTxt_TextChanged(object sender, EventArgs e)
        {
        }

        private void WholeSaleRateTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(sender, e);
        }

        private void MRPTxt_TextChanged(object sender, EventArgs e)
        {
        }

        private void MRPTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(sender, e);
        }

        private void MinRateTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(sender, e);
        }

        private void MaxRateTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(sender, e);
        }

        private void ReOrderLevelTxt_TextChanged(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Leaving the reorder box runs the same formatting pass. The reorder box is not among the
        /// boxes that pass formats.
        /// </summary>
        private void ReOrderLevelTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(sender, e);
        }

        private void DiscountPerTxt_TextChanged(object sender, EventArgs e)
        {
        }

        private void DiscountPerTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(sender, e);
        }

        private void TaxClassCmb_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(sender, e);
        }

        /// <summary>
        /// Stores the current text of seven combos (item mode, unit, manufacturer, category, rack,
        /// tax class and expiry) so OpenLastValue_Click can restore them. Each value goes into its
        /// own file in the application folder. The files have a .dll extension but hold one line of
        /// plain text.
        /// </summary>
        private void SaveLastValue_Click(object sender, EventArgs e)
        {
            string Dir = My.MyProject.Application.Info.DirectoryPath;
            string Str = Dir + @"\ModeOfItem.dll";
            // The file is deleted first and the writer is then opened in append mode. This leaves
            // only the one new line in the file rather than a growing list of past values.
            if (File.Exists(Str) == true)
                File.Delete(Str);

            var Obj = My.MyProject.Computer.FileSystem.OpenTextFileWriter(Str, true);
            Obj.WriteLine(ItemModeCmb.Text);
            Obj.Close();
            string Dir1 = My.MyProject.Application.Info.DirectoryPath;
            string Str1 = Dir1 + @"\Unit.dll";
            if (File.Exists(Str1) == true)
                File.Delete(Str1);

            var Obj1 = My.MyProject.Computer.FileSystem.OpenTextFileWriter(Str1, true);
            Obj1.WriteLine(UnitCmb.Text);
            Obj1.Close();
            string Dir2 = My.MyProject.Application.Info.DirectoryPath;
            string Str2 = Dir2 + @"\Manufacturer.dll";
            if (File.Exists(Str2) == true)
                File.Delete(Str2);

            var Obj2 = My.MyProject.Computer.FileSystem.OpenTextFileWriter(Str2, true);
            Obj2.WriteLine(ManufactCmb.Text);
            Obj2.Close();
            string Dir3 = My.MyProject.Application.Info.DirectoryPath;
            string Str3 = Dir3 + @"\Category.dll";
            if (File.Exists(Str3) == true)
                File.Delete(Str3);

            var Obj3 = My.MyProject.Computer.FileSystem.OpenTextFileWriter(Str3, true);
            Obj3.WriteLine(CategoryCmb.Text);
            Obj3.Close();
            string Dir4 = My.MyProject.Application.Info.DirectoryPath;
            string Str4 = Dir4 + @"\Rack.dll";
            if (File.Exists(Str4) == true)
                File.Delete(Str4);

            var Obj4 = My.MyProject.Computer.FileSystem.OpenTextFileWriter(Str4, true);
            Obj4.WriteLine(RackCmb.Text);
            Obj4.Close();
            string Dir5 = My.MyProject.Application.Info.DirectoryPath;
            string Str5 = Dir5 + @"\TaxClass.dll";
            if (File.Exists(Str5) == true)
                File.Delete(Str5);

            var Obj5 = My.MyProject.Computer.FileSystem.OpenTextFileWriter(Str5, true);
            Obj5.WriteLine(TaxClassCmb.Text);
            Obj5.Close();
            string Dir6 = My.MyProject.Application.Info.DirectoryPath;
            string Str6 = Dir6 + @"\ExpiryDT.dll";
            if (File.Exists(Str6) == true)
                File.Delete(Str6);

            var Obj6 = My.MyProject.Computer.FileSystem.OpenTextFileWriter(Str6, true);
            Obj6.WriteLine(ExpiryCmb.Text);
            Obj6.Close();
        }

        /// <summary>
        /// Restores the combos from the one-line files written by SaveLastValue_Click, in the same
        /// order. If a first line is empty, that combo is left unchanged.
        /// </summary>
        private void OpenLastValue_Click(object sender, EventArgs e)
        {
            try
            {
                string Dir = My.MyProject.Application.Info.DirectoryPath;
                string Str = Conversions.ToString(Dir + @"\ModeOfItem.dll");
                var Obj = My.MyProject.Computer.FileSystem.OpenTextFileReader(Str);
                string s = Obj.ReadLine();
                string s1 = s;
                if (string.Compare(s1, "", false) != 0)
                    ItemModeCmb.Text = s1;
                Obj.Close();
                string Dir1 = My.MyProject.Application.Info.DirectoryPath;
                string Str1 = Conversions.ToString(Dir1 + @"\Unit.dll");
                var Obj1 = My.MyProject.Computer.FileSystem.OpenTextFileReader(Str1);
                string s2 = Obj1.ReadLine();
                string s3 = s2;
                if (string.Compare(s3, "", false) != 0)
                    UnitCmb.Text = s3;
                Obj1.Close();
                string Dir2 = My.MyProject.Application.Info.DirectoryPath;
                string Str2 = Conversions.ToString(Dir1 + @"\Manufacturer.dll");
                var Obj2 = My.MyProject.Computer.FileSystem.OpenTextFileReader(Str2);
                string s4 = Obj2.ReadLine();
                string s5 = s4;
                if (string.Compare(s5, "", false) != 0)
                    ManufactCmb.Text = s5;
                Obj2.Close();
                string Dir3 = My.MyProject.Application.Info.DirectoryPath;
                string Str3 = Conversions.ToString(Dir3 + @"\Category.dll");
                var Obj3 = My.MyProject.Computer.FileSystem.OpenTextFileReader(Str3);
                string s6 = Obj3.ReadLine();
                string s7 = s6;
                if (string.Compare(s7, "", false) != 0)
                    CategoryCmb.Text = s7;
                Obj3.Close();
                string Dir4 = My.MyProject.Application.Info.DirectoryPath;
                string Str4 = Conversions.ToString(Dir4 + @"\Rack.dll");
                var Obj4 = My.MyProject.Computer.FileSystem.OpenTextFileReader(Str4);
                string s8 = Obj4.ReadLine();
                string s9 = s8;
                if (string.Compare(s9, "", false) != 0)
                    RackCmb.Text = s9;
                Obj4.Close();
                string Dir5 = My.MyProject.Application.Info.DirectoryPath;
                string Str5 = Conversions.ToString(Dir5 + @"\TaxClass.dll");
                var Obj5 = My.MyProject.Computer.FileSystem.OpenTextFileReader(Str5);
                string s10 = Obj5.ReadLine();
                string s11 = s10;
                if (string.Compare(s11, "", false) != 0)
                    TaxClassCmb.Text = s11;
                Obj5.Close();
                string Dir6 = My.MyProject.Application.Info.DirectoryPath;
                string Str6 = Conversions.ToString(Dir6 + @"\ExpiryDT.dll");
                var Obj6 = My.MyProject.Computer.FileSystem.OpenTextFileReader(Str6);
                string s12 = Obj6.ReadLine();
                string s13 = s12;
                if (string.Compare(s13, "", false) != 0)
                    ExpiryCmb.Text = s13;
                Obj6.Close();
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Shows the shortcut-key help text held in MessageTxt in a message box.
        /// </summary>
        private void ShortKeysToolStripMenuItem_Click(object sender, EventArgs e)
        {
            Interaction.MsgBox(MessageTxt.Text, MsgBoxStyle.OkOnly);
        }

        private void CategoryCmb_SelectedIndexChanged(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Leaving the category combo copies CategoryDefTaxClassTextBox into the tax class,
        /// replacing any tax class already chosen.
        /// </summary>
        private void CategoryCmb_LostFocus(object sender, EventArgs e)
        {
            TaxClassCmb.Text = CategoryDefTaxClassTextBox.Text;
        }

        /// <summary>
        /// Opens the new-section form as an MDI child.
        /// </summary>
        private void NewSectionBtn_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.NewSection.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.NewSection.Show();
        }

        /// <summary>
        /// When the reminder value is nonzero, the due title decides the reminder tick. Next
        /// Service, AMC Expiry and Insurance Expiry tick it; blank and Warranty Till clear it; any
        /// other title leaves it as it was. The comparisons are case-sensitive, so next service
        /// typed in lower case matches none. A zero or blank value changes nothing.
        /// </summary>
        private void SrvReminderTxt_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(SrvReminderTxt.Text) != 0d)
            {
                if (string.Compare(DueTittleCmb.Text, "", false) == 0)
                {
                    ReminderChk.Checked = false;
                }

                if (string.Compare(DueTittleCmb.Text, "Next Service", false) == 0)
                {
                    ReminderChk.Checked = true;
                }

                if (string.Compare(DueTittleCmb.Text, "Warranty Till", false) == 0)
                {
                    ReminderChk.Checked = false;
                }

                if (string.Compare(DueTittleCmb.Text, "AMC Expiry", false) == 0)
                {
                    ReminderChk.Checked = true;
                }

                if (string.Compare(DueTittleCmb.Text, "Insurance Expiry", false) == 0)
                {
                    ReminderChk.Checked = true;
                }
            }
        }

        private void ItemNameTxt_KeyDown(object sender, KeyEventArgs e)
        {
        }

        private void ItemNameTxt_KeyUp(object sender, KeyEventArgs e)
        {
        }

        private void ItemNameTxt_LostFocus(object sender, EventArgs e)
        {
        }
    }
}
