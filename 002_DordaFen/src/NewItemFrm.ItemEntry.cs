#pragma warning disable 1591

namespace DordaFen
{
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using Microsoft.VisualBasic.PowerPacks;
    using System;
    using System.ComponentModel;
    using System.Data.SqlClient;
    using System.IO;
    using System.Resources;
    using System.Runtime.CompilerServices;
    using System.Windows.Forms;

    public partial class NewItemFrm : System.Windows.Forms.Form
    {
        private void ExcelImportBtn_Click(System.Object sender, System.EventArgs e)
        {
        }

        private void ItemNameTxt_TextChanged(System.Object sender, System.EventArgs e)
        {
            // Single quotes are removed because the text is placed inside a quoted Like pattern in
            // the Filter expression; a stray quote would make the expression fail to parse.
            ItemNameTxt.Text = ItemNameTxt.Text.Replace("'", "");

            // Only the column matching the field being searched is shown: 0 for name, 1 for
            // other-language name, 2 for code, 3 for barcode. Every search handler sets all four
            // so the last search decides the layout.
            ItemHeadTblDataGridView1.Columns[0].Visible = true;
            ItemHeadTblDataGridView1.Columns[1].Visible = false;
            ItemHeadTblDataGridView1.Columns[2].Visible = false;
            ItemHeadTblDataGridView1.Columns[3].Visible = false;

            try
            {

                // Contains-style match on ItemName. With empty text the pattern is '%%', which
                // matches every row, but the grid is hidden in that case.
                ItemHeadTblBindingSource.Filter = "ItemName Like '%" + ItemNameTxt.Text + "%'";
                // "".Trim() is still the empty string, so the grid shows only while the box has
                // text.
                if ((ItemNameTxt.Text ?? "") == "".Trim())
                    ItemHeadTblDataGridView1.Visible = false;
                else
                    ItemHeadTblDataGridView1.Visible = true;
            }
            catch (Exception ex)
            {
                // If the Filter expression throws, the grid visibility is still updated so it
                // follows the box's empty or non-empty state.
                if ((ItemNameTxt.Text ?? "") == "".Trim())
                    ItemHeadTblDataGridView1.Visible = false;
                else
                    ItemHeadTblDataGridView1.Visible = true;
            }
        }

        /// <summary>
        /// Searches the other-language name column. This box is not stripped of quotes, so a quote
        /// here can make the Filter throw; the catch below then only adjusts grid visibility and
        /// leaves the previous filter in place.
        /// </summary>
        private void ItemNameDefLangTxt_TextChanged(System.Object sender, System.EventArgs e)
        {
            ItemHeadTblDataGridView1.Columns[0].Visible = false;
            ItemHeadTblDataGridView1.Columns[1].Visible = true;
            ItemHeadTblDataGridView1.Columns[2].Visible = false;
            ItemHeadTblDataGridView1.Columns[3].Visible = false;

            try
            {

                ItemHeadTblBindingSource.Filter = "ItemNameOthLang Like '%" + ItemNameDefLangTxt.Text + "%'";
                if ((ItemNameDefLangTxt.Text ?? "") == "".Trim())
                    ItemHeadTblDataGridView1.Visible = false;
                else
                    ItemHeadTblDataGridView1.Visible = true;
            }
            catch (Exception ex)
            {
                if ((ItemNameDefLangTxt.Text ?? "") == "".Trim())
                    ItemHeadTblDataGridView1.Visible = false;
                else
                    ItemHeadTblDataGridView1.Visible = true;
            }
        }

        private void ItemCodeTxt_TextChanged(System.Object sender, System.EventArgs e)
        {
            // Double quote, quote, !, %, *, ` and + are stripped before the code reaches the
            // binding-source Filter below, where a quote would end the Like pattern early and * or
            // % would act as wildcards.
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Conversions.ToString(Conversions.ToChar(34)), "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("'", "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("!", "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("%", "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("*", "");
            // Each TextChanged handler rewrites its own Text, which raises TextChanged again; the
            // second pass finds nothing left to strip, so the recursion stops after one extra
            // call.
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("`", "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("+", "");

            // Length is measured after stripping, so removed characters do not count toward the
            // limit.
            int count_val = ItemCodeTxt.Text.Length;

            // Warns from 100 characters upward. The text is not truncated and the search below
            // still runs.
            if (count_val > 99)
            {
                Interaction.MsgBox("Maximum Allowed 100 Letters Including Sapace.");
                ItemCodeTxt.Focus();
            }

            ItemHeadTblDataGridView1.Columns[0].Visible = false;
            ItemHeadTblDataGridView1.Columns[1].Visible = false;
            ItemHeadTblDataGridView1.Columns[2].Visible = true;
            ItemHeadTblDataGridView1.Columns[3].Visible = false;

            try
            {

                // Contains-style match on ItemCode, e.g. typing "12" lists codes such as "A120"
                // and "812".
                ItemHeadTblBindingSource.Filter = "ItemCode Like '%" + ItemCodeTxt.Text + "%'";
                if ((ItemCodeTxt.Text ?? "") == "".Trim())
                    ItemHeadTblDataGridView1.Visible = false;
                else
                    ItemHeadTblDataGridView1.Visible = true;
            }
            catch (Exception ex)
            {
                if ((ItemCodeTxt.Text ?? "") == "".Trim())
                    ItemHeadTblDataGridView1.Visible = false;
                else
                    ItemHeadTblDataGridView1.Visible = true;
            }
        }

        private void BarCodeTxt_TextChanged(System.Object sender, System.EventArgs e)
        {
            // Strips the same characters as the item code box, plus the hyphen.
            BarCodeTxt.Text = BarCodeTxt.Text.Replace(Conversions.ToString(Conversions.ToChar(34)), "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("'", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("!", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("%", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("*", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("`", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("+", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("-", "");

            int count_val = BarCodeTxt.Text.Length;

            if (count_val > 99)
            {
                Interaction.MsgBox("Maximum Allowed 100 Letters Including Sapace.");
                BarCodeTxt.Focus();
            }

            ItemHeadTblDataGridView1.Columns[0].Visible = false;
            ItemHeadTblDataGridView1.Columns[1].Visible = false;
            ItemHeadTblDataGridView1.Columns[2].Visible = false;
            ItemHeadTblDataGridView1.Columns[3].Visible = true;

            try
            {

                // Contains-style match on ItemBarcode; hyphens have already been stripped from the
                // typed text.
                ItemHeadTblBindingSource.Filter = "ItemBarcode Like '%" + BarCodeTxt.Text + "%'";
                if ((BarCodeTxt.Text ?? "") == "".Trim())
                    ItemHeadTblDataGridView1.Visible = false;
                else
                    ItemHeadTblDataGridView1.Visible = true;
            }
            catch (Exception ex)
            {
                if ((BarCodeTxt.Text ?? "") == "".Trim())
                    ItemHeadTblDataGridView1.Visible = false;
                else
                    ItemHeadTblDataGridView1.Visible = true;
            }
        }

        /// <summary>
        /// Opens the settings menu at the mouse cursor rather than at the button, since screen
        /// coordinates are taken from Control.MousePosition.
        /// </summary>
        private void Button34_Click(System.Object sender, System.EventArgs e)
        {
            ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y);
        }

        private void ItemCodePartNoSettingsToolStripMenuItem_Click(System.Object sender, System.EventArgs e)
        {
            // Forms come from the My.Forms default instances, so repeated clicks reuse the same
            // window instead of making a new one, as long as it has not been disposed.
            DordaFen.My.MyProject.Forms.ItemCodeAutoGenSettingsFrm.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
            DordaFen.My.MyProject.Forms.ItemCodeAutoGenSettingsFrm.Show();
        }

        private void BarcodeSettingsToolStripMenuItem_Click(System.Object sender, System.EventArgs e)
        {
            DordaFen.My.MyProject.Forms.BarCodeAutoGenSettingsFrm.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
            DordaFen.My.MyProject.Forms.BarCodeAutoGenSettingsFrm.Show();
        }

        private void ItemProductListImportFromExcelToolStripMenuItem_Click(System.Object sender, System.EventArgs e)
        {
            // This screen closes after the import form opens, so any unsaved entry here is lost.
            DordaFen.My.MyProject.Forms.ExcelImportFrm.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
            DordaFen.My.MyProject.Forms.ExcelImportFrm.Show();
            Close();
        }

        /// <summary>
        /// Sale rate = cost + cost × percentage / 100. Example: cost 200 and 25% gives 200 + 50 =
        /// 250.
        /// </summary>
        private void srpercentage_TextChanged(System.Object sender, System.EventArgs e)
        {
            // With zero or non-numeric cost, Val returns 0 and the sale rate is left as it is.
            if (Conversion.Val(CostRateTxt.Text) != 0d)
            {
                // A zero or blank percentage resets the derived rate to 0 rather than leaving the
                // old value.
                if (Conversion.Val(srpercentage.Text) != (double)0)
                {
                    // The markup is turned into a string and read back with Val before it is
                    // added. Val only understands '.' as the decimal point, so the string must not
                    // use a comma decimal separator.
                    var value = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(srpercentage.Text) / 100d);
                    SalesRateTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(value));
                }
                else
                {
                    SalesRateTxt.Text = Conversions.ToString(0);
                }
            }
        }

        /// <summary>
        /// Wholesale rate = cost + cost × percentage / 100, e.g. cost 80 and 10% gives 88.
        /// </summary>
        private void wsrpercentage_TextChanged(System.Object sender, System.EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d)
            {
                if (Conversion.Val(wsrpercentage.Text) != (double)0)
                {
                    var value = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(wsrpercentage.Text) / 100d);
                    WholeSaleRateTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(value));
                }
                else
                {
                    WholeSaleRateTxt.Text = Conversions.ToString(0);
                }
            }
        }

        /// <summary>
        /// MRP = cost + cost × percentage / 100, e.g. cost 50 and 40% gives 70.
        /// </summary>
        private void mrppercentage_TextChanged(System.Object sender, System.EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d)
            {
                if (Conversion.Val(mrppercentage.Text) != (double)0)
                {
                    var value = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(mrppercentage.Text) / 100d);
                    MRPTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(value));
                }
                else
                {
                    MRPTxt.Text = Conversions.ToString(0);
                }
            }
        }

        /// <summary>
        /// Minimum rate = cost + cost × percentage / 100. A negative percentage gives a rate below
        /// cost, e.g. cost 100 and -5% gives 95.
        /// </summary>
        private void minratepercentage_TextChanged(System.Object sender, System.EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d)
            {
                if (Conversion.Val(minratepercentage.Text) != (double)0)
                {
                    var value = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(minratepercentage.Text) / 100d);
                    MinRateTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(value));
                }
                else
                {
                    MinRateTxt.Text = Conversions.ToString(0);
                }
            }
        }

        /// <summary>
        /// Maximum rate = cost + cost × percentage / 100, e.g. cost 100 and 60% gives 160.
        /// </summary>
        private void maxratepercentage_TextChanged(System.Object sender, System.EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d)
            {
                if (Conversion.Val(maxratepercentage.Text) != (double)0)
                {
                    var value = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(maxratepercentage.Text) / 100d);
                    MaxRateTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(value));
                }
                else
                {
                    MaxRateTxt.Text = Conversions.ToString(0);
                }
            }
        }

        /// <summary>
        /// Recalculates every derived rate when cost changes. Unlike the percentage handlers, a
        /// zero percentage here leaves that rate unchanged instead of resetting it to 0.
        /// </summary>
        private void CostRateTxt_TextChanged(System.Object sender, System.EventArgs e)
        {
            // A zero or non-numeric cost changes none of the rates.
            if (Conversion.Val(CostRateTxt.Text) != 0d)
            {
                if (Conversion.Val(srpercentage.Text) != (double)0)
                {
                    var value = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(srpercentage.Text) / 100d);
                    SalesRateTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(value));
                }

                if (Conversion.Val(wsrpercentage.Text) != (double)0)
                {
                    var value = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(wsrpercentage.Text) / 100d);
                    WholeSaleRateTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(value));
                }

                if (Conversion.Val(mrppercentage.Text) != (double)0)
                {
                    var value = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(mrppercentage.Text) / 100d);
                    MRPTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(value));
                }

                if (Conversion.Val(minratepercentage.Text) != (double)0)
                {
                    var value = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(minratepercentage.Text) / 100d);
                    MinRateTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(value));
                }

                if (Conversion.Val(maxratepercentage.Text) != (double)0)
                {
                    var value = Conversions.ToString(Conversion.Val(CostRateTxt.Text) * Conversion.Val(maxratepercentage.Text) / 100d);
                    MaxRateTxt.Text = Conversions.ToString(Conversion.Val(CostRateTxt.Text) + Conversion.Val(value));
                }
            }
        }

        private void AutoPricePercentageSettingsToolStripMenuItem_Click(System.Object sender, System.EventArgs e)
        {
            DordaFen.My.MyProject.Forms.PricePercentageSettingsFrm.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
            DordaFen.My.MyProject.Forms.PricePercentageSettingsFrm.Show();
        }

        private void TaxClassCmb_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            // Changing the tax class triggers the same reformat of every numeric box as the
            // decimal-place button.
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void DecimalPlaceBtn_Click(System.Object sender, System.EventArgs e)
        {
            // Builds a composite format from the company decimal-place text on the main form, e.g.
            // "0.00" gives "{0:0.00}", so 12.5 is shown as "12.50".
            try
            {
            string Fmt = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";


            if (Operators.CompareString(PurchaseVATPerTextBox.Text, "", false) != 0)
            {
                PurchaseVATPerTextBox.Text = string.Format(Fmt, Conversions.ToDouble(PurchaseVATPerTextBox.Text));
                PurchaseVATPerTextBox.Text = PurchaseVATPerTextBox.Text.Replace(",", string.Empty);
            }

            if (Operators.CompareString(SalesVatPerTextBox.Text, "", false) != 0)
            {
                SalesVatPerTextBox.Text = string.Format(Fmt, Conversions.ToDouble(SalesVatPerTextBox.Text));
                SalesVatPerTextBox.Text = SalesVatPerTextBox.Text.Replace(",", string.Empty);
            }

            if (Operators.CompareString(SGSTPerTextBox.Text, "", false) != 0)
            {
                SGSTPerTextBox.Text = string.Format(Fmt, Conversions.ToDouble(SGSTPerTextBox.Text));
                SGSTPerTextBox.Text = SGSTPerTextBox.Text.Replace(",", string.Empty);
            }

            if (Operators.CompareString(CGSTPerTextBox.Text, "", false) != 0)
            {
                CGSTPerTextBox.Text = string.Format(Fmt, Conversions.ToDouble(CGSTPerTextBox.Text));
                CGSTPerTextBox.Text = CGSTPerTextBox.Text.Replace(",", string.Empty);
            }

            if (Operators.CompareString(IGSTPerTextBox.Text, "", false) != 0)
            {
                IGSTPerTextBox.Text = string.Format(Fmt, Conversions.ToDouble(IGSTPerTextBox.Text));
                IGSTPerTextBox.Text = IGSTPerTextBox.Text.Replace(",", string.Empty);
            }

            if (Operators.CompareString(CessPerTextBox.Text, "", false) != 0)
            {
                CessPerTextBox.Text = string.Format(Fmt, Conversions.ToDouble(CessPerTextBox.Text));
                CessPerTextBox.Text = CessPerTextBox.Text.Replace(",", string.Empty);
            }

            if (Operators.CompareString(CostRateTxt.Text, "", false) != 0)
            {
                // Rewriting the cost text raises CostRateTxt_TextChanged, so every derived rate
                // with a non-zero percentage is recalculated from the formatted cost.
                CostRateTxt.Text = string.Format(Fmt, Conversions.ToDouble(CostRateTxt.Text));
                CostRateTxt.Text = CostRateTxt.Text.Replace(",", string.Empty);
            }

            // Derived rates are formatted after cost, so values refreshed by that recalculation
            // also get the company format.
            if (Operators.CompareString(SalesRateTxt.Text, "", false) != 0)
            {
                SalesRateTxt.Text = string.Format(Fmt, Conversions.ToDouble(SalesRateTxt.Text));
                SalesRateTxt.Text = SalesRateTxt.Text.Replace(",", string.Empty);
            }

            if (Operators.CompareString(WholeSaleRateTxt.Text, "", false) != 0)
            {
                WholeSaleRateTxt.Text = string.Format(Fmt, Conversions.ToDouble(WholeSaleRateTxt.Text));
                WholeSaleRateTxt.Text = WholeSaleRateTxt.Text.Replace(",", string.Empty);
            }

            if (Operators.CompareString(MRPTxt.Text, "", false) != 0)
            {
                MRPTxt.Text = string.Format(Fmt, Conversions.ToDouble(MRPTxt.Text));
                MRPTxt.Text = MRPTxt.Text.Replace(",", string.Empty);
            }

            if (Operators.CompareString(MinRateTxt.Text, "", false) != 0)
            {
                MinRateTxt.Text = string.Format(Fmt, Conversions.ToDouble(MinRateTxt.Text));
                MinRateTxt.Text = MinRateTxt.Text.Replace(",", string.Empty);
            }

            if (Operators.CompareString(MaxRateTxt.Text, "", false) != 0)
            {
                MaxRateTxt.Text = string.Format(Fmt, Conversions.ToDouble(MaxRateTxt.Text));
                MaxRateTxt.Text = MaxRateTxt.Text.Replace(",", string.Empty);
            }

            if (Operators.CompareString(DiscountPerTxt.Text, "", false) != 0)
            {
                DiscountPerTxt.Text = string.Format(Fmt, Conversions.ToDouble(DiscountPerTxt.Text));
                DiscountPerTxt.Text = DiscountPerTxt.Text.Replace(",", string.Empty);
            }
            }
            catch (InvalidCastException)
            {
            }
        }

        /// <summary>
        /// Leaving any price box reformats every numeric box, not only the one that lost focus.
        /// </summary>
        private void CostRateTxt_LostFocus(System.Object sender, System.EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void SalesRateTxt_TextChanged(System.Object sender, System.EventArgs e)
        {
        }

        private void SalesRateTxt_LostFocus(System.Object sender, System.EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void WholeSaleRateTxt_TextChanged(System.Object sender, System.EventArgs e)
        {
        }

        private void WholeSaleRateTxt_LostFocus(System.Object sender, System.EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void MRPTxt_TextChanged(System.Object sender, System.EventArgs e)
        {
        }

        private void MRPTxt_LostFocus(System.Object sender, System.EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void MinRateTxt_LostFocus(System.Object sender, System.EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void MaxRateTxt_LostFocus(System.Object sender, System.EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void ReOrderLevelTxt_TextChanged(System.Object sender, System.EventArgs e)
        {
        }

        /// <summary>
        /// ReOrderLevelTxt is not among the formatted boxes; leaving it only reformats the others.
        /// </summary>
        private void ReOrderLevelTxt_LostFocus(System.Object sender, System.EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void DiscountPerTxt_TextChanged(System.Object sender, System.EventArgs e)
        {
        }

        private void DiscountPerTxt_LostFocus(System.Object sender, System.EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void TaxClassCmb_LostFocus(System.Object sender, System.EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        /// <summary>
        /// Each chosen value goes in its own one-line text file in the application folder. Despite
        /// the .dll extension, these are plain text.
        /// </summary>
        private void SaveLastValue_Click(System.Object sender, System.EventArgs e)
        {
            string PathName = DordaFen.My.MyProject.Application.Info.DirectoryPath;
            string JEPrefixNoUserFileName = PathName + @"\ModeOfItem.dll";
            // The file is deleted first, and the writer opens in append mode, so the file ends up
            // holding just the new line.
            if (File.Exists(JEPrefixNoUserFileName))
                File.Delete(JEPrefixNoUserFileName);
            // If the application folder is not writable, this throws and later choices are not
            // saved.
            var MyFileReader = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileWriter(JEPrefixNoUserFileName, true);
            MyFileReader.WriteLine(ItemModeCmb.Text);
            MyFileReader.Close();

            PathName = DordaFen.My.MyProject.Application.Info.DirectoryPath;
            JEPrefixNoUserFileName = PathName + @"\Unit.dll";
            if (File.Exists(JEPrefixNoUserFileName))
                File.Delete(JEPrefixNoUserFileName);
            MyFileReader = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileWriter(JEPrefixNoUserFileName, true);
            MyFileReader.WriteLine(UnitCmb.Text);
            MyFileReader.Close();

            PathName = DordaFen.My.MyProject.Application.Info.DirectoryPath;
            JEPrefixNoUserFileName = PathName + @"\Manufacturer.dll";
            if (File.Exists(JEPrefixNoUserFileName))
                File.Delete(JEPrefixNoUserFileName);
            MyFileReader = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileWriter(JEPrefixNoUserFileName, true);
            MyFileReader.WriteLine(ManufactCmb.Text);
            MyFileReader.Close();

            PathName = DordaFen.My.MyProject.Application.Info.DirectoryPath;
            JEPrefixNoUserFileName = PathName + @"\Category.dll";
            if (File.Exists(JEPrefixNoUserFileName))
                File.Delete(JEPrefixNoUserFileName);
            MyFileReader = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileWriter(JEPrefixNoUserFileName, true);
            MyFileReader.WriteLine(CategoryCmb.Text);
            MyFileReader.Close();

            PathName = DordaFen.My.MyProject.Application.Info.DirectoryPath;
            JEPrefixNoUserFileName = PathName + @"\Rack.dll";
            if (File.Exists(JEPrefixNoUserFileName))
                File.Delete(JEPrefixNoUserFileName);
            MyFileReader = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileWriter(JEPrefixNoUserFileName, true);
            MyFileReader.WriteLine(RackCmb.Text);
            MyFileReader.Close();

            PathName = DordaFen.My.MyProject.Application.Info.DirectoryPath;
            JEPrefixNoUserFileName = PathName + @"\TaxClass.dll";
            if (File.Exists(JEPrefixNoUserFileName))
                File.Delete(JEPrefixNoUserFileName);
            MyFileReader = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileWriter(JEPrefixNoUserFileName, true);
            MyFileReader.WriteLine(TaxClassCmb.Text);
            MyFileReader.Close();

            PathName = DordaFen.My.MyProject.Application.Info.DirectoryPath;
            JEPrefixNoUserFileName = PathName + @"\ExpiryDT.dll";
            if (File.Exists(JEPrefixNoUserFileName))
                File.Delete(JEPrefixNoUserFileName);
            MyFileReader = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileWriter(JEPrefixNoUserFileName, true);
            MyFileReader.WriteLine(ExpiryCmb.Text);
            MyFileReader.Close();
        }

        /// <summary>
        /// Restores saved choices. Item mode is saved but never read back here.
        /// </summary>
        private void OpenLastValue_Click(System.Object sender, System.EventArgs e)
        {
            try
            {
            string PathName = DordaFen.My.MyProject.Application.Info.DirectoryPath;
            string JEPrefixNoUserFileName = PathName + @"\Unit.dll";
            // The file must exist; if any file is missing, the open throws and the choices after
            // it are not restored.
            var MyFileReader = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileReader(JEPrefixNoUserFileName);
            var GetRow = MyFileReader.ReadLine();
            string Txtdata = (string)GetRow;
            // An empty saved line leaves the current choice unchanged.
            if (Operators.CompareString(Txtdata, "", false) != 0)
                UnitCmb.Text = Txtdata;
            MyFileReader.Close();

            string PathName1 = DordaFen.My.MyProject.Application.Info.DirectoryPath;
            // The path is built from PathName, which holds the same folder as PathName1.
            string JEPrefixNoUserFileName1 = PathName + @"\Manufacturer.dll";
            var MyFileReader1 = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileReader(JEPrefixNoUserFileName1);
            var GetRow1 = MyFileReader1.ReadLine();
            string Txtdata1 = (string)GetRow1;
            if (Operators.CompareString(Txtdata1, "", false) != 0)
                ManufactCmb.Text = Txtdata1;
            MyFileReader1.Close();

            string PathName2 = DordaFen.My.MyProject.Application.Info.DirectoryPath;
            string JEPrefixNoUserFileName2 = PathName + @"\Category.dll";
            var MyFileReader2 = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileReader(JEPrefixNoUserFileName2);
            var GetRow2 = MyFileReader2.ReadLine();
            string Txtdata2 = (string)GetRow2;
            if (Operators.CompareString(Txtdata2, "", false) != 0)
                CategoryCmb.Text = Txtdata2;
            MyFileReader2.Close();

            string PathName3 = DordaFen.My.MyProject.Application.Info.DirectoryPath;
            string JEPrefixNoUserFileName3 = PathName + @"\Rack.dll";
            var MyFileReader3 = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileReader(JEPrefixNoUserFileName3);
            var GetRow3 = MyFileReader3.ReadLine();
            string Txtdata3 = (string)GetRow3;
            if (Operators.CompareString(Txtdata3, "", false) != 0)
                RackCmb.Text = Txtdata3;
            MyFileReader3.Close();

            string PathName4 = DordaFen.My.MyProject.Application.Info.DirectoryPath;
            string JEPrefixNoUserFileName4 = PathName + @"\TaxClass.dll";
            var MyFileReader4 = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileReader(JEPrefixNoUserFileName4);
            var GetRow4 = MyFileReader4.ReadLine();
            string Txtdata4 = (string)GetRow4;
            if (Operators.CompareString(Txtdata4, "", false) != 0)
                TaxClassCmb.Text = Txtdata4;
            MyFileReader4.Close();

            string PathName5 = DordaFen.My.MyProject.Application.Info.DirectoryPath;
            string JEPrefixNoUserFileName5 = PathName + @"\ExpiryDT.dll";
            var MyFileReader5 = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileReader(JEPrefixNoUserFileName5);
            var GetRow5 = MyFileReader5.ReadLine();
            string Txtdata5 = (string)GetRow5;
            if (Operators.CompareString(Txtdata5, "", false) != 0)
                ExpiryCmb.Text = Txtdata5;
            MyFileReader5.Close();
            }
            catch (FileNotFoundException)
            {
            }
        }

        private void ShortKeysToolStripMenuItem_Click(System.Object sender, System.EventArgs e)
        {
            // Shows the shortcut help text stored in a hidden text box on the form.
            Interaction.MsgBox(MessageTxt.Text);
        }

        private void CategoryCmb_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
        }

        private void CategoryCmb_LostFocus(System.Object sender, System.EventArgs e)
        {
            // Leaving the category field copies that category's default tax class into the tax
            // class box, replacing any manual choice.
            TaxClassCmb.Text = CategoryDefTaxClassTextBox.Text;
        }
    }
}
