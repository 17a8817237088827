/*
 * Event handlers for the item form. They prefill code fields from the item name, strip chosen
 * characters from typed text, filter a lookup grid of existing items while the user types, derive
 * selling prices from a cost rate plus percentage markups, and reformat rate and tax boxes to a
 * number format held on the main MDI form. Many handlers funnel into DecimalPlaceBtn_Click, so
 * leaving a price box or changing the tax class reformats all of its listed boxes at once. The
 * handlers share state through the form's controls: the grid's column visibility, the binding
 * source filter and the text boxes they write.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class EditItemFrm : Form
    {
        /// <summary>
        /// Copies the item name in only when this box is empty on entry, so a value already typed
        /// is never replaced. Assigning Text here also raises ItemNameDefLangTxt_TextChanged, which
        /// switches the grid to the other-language column.
        /// </summary>
        private void ItemNameDefLangTxt_GotFocus(object sender, EventArgs e)
        {
            if (ItemNameDefLangTxt.Text == "")
                ItemNameDefLangTxt.Text = ItemNameTxt.Text;
        }
        /// <summary>
        /// Same prefill for the item code. The assignment raises ItemCodeTxt_TextChanged, so the
        /// copied name is stripped of the characters that handler removes, e.g. a name of Pen*1
        /// arrives as Pen1.
        /// </summary>
        private void ItemCodeTxt_GotFocus(object sender, EventArgs e)
        {
            if (ItemCodeTxt.Text == "")
                ItemCodeTxt.Text = ItemNameTxt.Text;
        }
        /// <summary>
        /// Same prefill for the barcode. The assignment raises BarCodeTxt_TextChanged, which strips
        /// characters and filters the grid on the barcode.
        /// </summary>
        private void BarCodeTxt_GotFocus(object sender, EventArgs e)
        {
            if (BarCodeTxt.Text == "")
                BarCodeTxt.Text = ItemNameTxt.Text;
        }
        /// <summary>
        /// Conversion.Val reads the leading numeric part of a string and yields 0 for empty or
        /// non-numeric text, so the status is Enabled when min plus max is above zero. Example: min
        /// 10 and max empty gives 10, so Enabled; min -5 and max 5 gives 0, so Disabled.
        /// </summary>
        private void MinRateTxt_TextChanged(object sender, EventArgs e)
        {
            string abc = (Conversion.Val(MinRateTxt.Text) + Conversion.Val(MaxRateTxt.Text)).ToString();

            if (Conversion.Val(abc) > 0d)
            {
                MinMaxStatusCmb.Text = "Enabled";
            }
            else
            {
                MinMaxStatusCmb.Text = "Disabled";
            }
        }
        /// <summary>
        /// Mirrors MinRateTxt_TextChanged, so an edit to either box re-evaluates the status. The
        /// writes from the markup handlers and from DecimalPlaceBtn_Click also reach this path.
        /// </summary>
        private void MaxRateTxt_TextChanged(object sender, EventArgs e)
        {
            string abc = (Conversion.Val(MinRateTxt.Text) + Conversion.Val(MaxRateTxt.Text)).ToString();

            if (Conversion.Val(abc) > 0d)
            {
                MinMaxStatusCmb.Text = "Enabled";
            }
            else
            {
                MinMaxStatusCmb.Text = "Disabled";
            }
        }
        /// <summary>
        /// Enter is turned into a Tab so it moves through the fields instead of being handled as a
        /// plain Enter. F6 saves and Escape closes by calling the matching button handlers
        /// directly.
        /// </summary>
        private void NewItemFrm_KeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Return)
            {
                // SendKeys queues a Tab keystroke, so focus moves to the next control in tab order
                // once this handler returns.
                SendKeys.Send("{TAB}");
                e.Handled = true;
            }
            // F6 runs the save button's click handler with the same sender and event args.
            if (e.KeyCode == Keys.F6)
                SaveBtn2_Click(RuntimeHelpers.GetObjectValue(sender), e);
            // Escape goes through Button4_Click, which closes the form.
            if (e.KeyCode == Keys.Escape)
                Button4_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
        private void Button4_Click(object sender, EventArgs e)
        {
            Close();
        }
        /// <summary>
        /// Stretches RectangleShape2 from the top-left corner over the whole form. This runs on
        /// every activation, so the shape matches the form's current size each time it regains
        /// focus.
        /// </summary>
        private void NewItemFrm_Activated(object sender, EventArgs e)
        {
            RectangleShape2.Width = Width;
            RectangleShape2.Height = Height;
            RectangleShape2.Left = 0;
            RectangleShape2.Top = 0;
        }
        /// <summary>
        /// Opens the unit form in the style set by the main form's interface text. For TradingPOS
        /// it opens modally, and ShowDialog blocks here until it closes. For ERP it becomes a
        /// non-modal MDI child of the main form. For any other text nothing opens.
        /// </summary>
        private void Button8_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.InterFaceTxt.Text == "TradingPOS")
                My.MyProject.Forms.NewUnit.ShowDialog();
            if (My.MyProject.Forms.MdiMainFrm.InterFaceTxt.Text == "ERP")
            {
                My.MyProject.Forms.NewUnit.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.NewUnit.Show();
            }
        }
        /// <summary>
        /// Same interface-dependent choice as Button8_Click, applied to the category form.
        /// </summary>
        private void Button9_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.InterFaceTxt.Text == "TradingPOS")
                My.MyProject.Forms.NewCategoryFrm2.ShowDialog();
            if (My.MyProject.Forms.MdiMainFrm.InterFaceTxt.Text == "ERP")
            {
                My.MyProject.Forms.NewCategoryFrm2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.NewCategoryFrm2.Show();
            }
        }
        /// <summary>
        /// Same interface-dependent choice, applied to the manufacturer form.
        /// </summary>
        private void Button10_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.InterFaceTxt.Text == "TradingPOS")
                My.MyProject.Forms.NewManufactrurer.ShowDialog();
            if (My.MyProject.Forms.MdiMainFrm.InterFaceTxt.Text == "ERP")
            {
                My.MyProject.Forms.NewManufactrurer.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.NewManufactrurer.Show();
            }
        }
        /// <summary>
        /// Same interface-dependent choice, applied to the rack form.
        /// </summary>
        private void Button30_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.InterFaceTxt.Text == "TradingPOS")
                My.MyProject.Forms.NewRackFrm.ShowDialog();
            if (My.MyProject.Forms.MdiMainFrm.InterFaceTxt.Text == "ERP")
            {
                My.MyProject.Forms.NewRackFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.NewRackFrm.Show();
            }
        }
        /// <summary>
        /// Same interface-dependent choice, applied to the tax class form.
        /// </summary>
        private void Button31_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.InterFaceTxt.Text == "TradingPOS")
                My.MyProject.Forms.NewTaxClassFrm.ShowDialog();
            if (My.MyProject.Forms.MdiMainFrm.InterFaceTxt.Text == "ERP")
            {
                My.MyProject.Forms.NewTaxClassFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.NewTaxClassFrm.Show();
            }
        }
        /// <summary>
        /// Applies the permission flags held in hidden text boxes. The comparisons are
        /// case-sensitive, so only the exact text Block matches. Every path ends with the timer
        /// disabled, so the check runs once for each time the timer is enabled.
        /// </summary>
        private void PermissionTimer_Tick(object sender, EventArgs e)
        {
            if (Operators.CompareString(ShowCostTxt.Text, "Block", false) == 0)
            {
                // A Block flag on cost visibility hides the cost rate box; any other value shows
                // it.
                CostRateTxt.Visible = false;
            }
            else
            {
                CostRateTxt.Visible = true;
            }
            if (Operators.CompareString(newpermission.Text, "Block", false) == 0)
            {
                // The timer is stopped before the message box, because MsgBox keeps pumping
                // messages and further ticks could otherwise repeat the denial while the message
                // is open.
                PermissionTimer.Enabled = false;
                Interaction.MsgBox("User permission denied.", MsgBoxStyle.OkOnly);
                Close();
            }
            // Reached when permission was not blocked; stops the timer after this first successful
            // check.
            if (PermissionTimer.Enabled == true)
                PermissionTimer.Enabled = false;
        }

        /// <summary>
        /// Filters the lookup grid to items whose name contains the typed text and shows only the
        /// name column. The grid is hidden while the box is empty.
        /// </summary>
        private void ItemNameTxt_TextChanged(object sender, EventArgs e)
        {
            // Single quotes are removed because the text is placed inside the single-quoted
            // literal of the filter expression below.
            ItemNameTxt.Text = ItemNameTxt.Text.Replace("'", "");
            ItemHeadTblDataGridView1.Columns[0].Visible = true;
            ItemHeadTblDataGridView1.Columns[1].Visible = false;
            ItemHeadTblDataGridView1.Columns[2].Visible = false;
            ItemHeadTblDataGridView1.Columns[3].Visible = false;
            try
            {
                // LIKE with % on both sides is a contains match. Typing pen gives ItemName Like
                // '%pen%', which keeps Ballpen and Pen Stand.
                ItemHeadTblBindingSource.Filter = "ItemName Like '%" + ItemNameTxt.Text + "%'";
                if (Operators.CompareString(ItemNameTxt.Text, "", false) == 0)
                {
                    ItemHeadTblDataGridView1.Visible = false;
                }
                else
                {
                    ItemHeadTblDataGridView1.Visible = true;
                }
            }
            catch (Exception ex)
            {
                // When assigning the filter throws, the error is recorded and cleared through the
                // VB project error state, and grid visibility is set by the same empty-text rule
                // as the success path.
                ProjectData.SetProjectError(ex);
                if (Operators.CompareString(ItemNameTxt.Text, "", false) == 0)
                {
                    ItemHeadTblDataGridView1.Visible = false;
                }
                else
                {
                    ItemHeadTblDataGridView1.Visible = true;
                }
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Does the same as ItemNameTxt_TextChanged for the other-language name. It filters on
        /// ItemNameOthLang and shows only column 1. Quotes are not stripped here, so a failed
        /// filter assignment falls to the catch block.
        /// </summary>
        private void ItemNameDefLangTxt_TextChanged(object sender, EventArgs e)
        {
            ItemHeadTblDataGridView1.Columns[0].Visible = false;
            ItemHeadTblDataGridView1.Columns[1].Visible = true;
            ItemHeadTblDataGridView1.Columns[2].Visible = false;
            ItemHeadTblDataGridView1.Columns[3].Visible = false;
            try
            {
                ItemHeadTblBindingSource.Filter = "ItemNameOthLang Like '%" + ItemNameDefLangTxt.Text + "%'";
                if (Operators.CompareString(ItemNameDefLangTxt.Text, "", false) == 0)
                {
                    ItemHeadTblDataGridView1.Visible = false;
                }
                else
                {
                    ItemHeadTblDataGridView1.Visible = true;
                }
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                if (Operators.CompareString(ItemNameDefLangTxt.Text, "", false) == 0)
                {
                    ItemHeadTblDataGridView1.Visible = false;
                }
                else
                {
                    ItemHeadTblDataGridView1.Visible = true;
                }
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Removes six characters from the item code and shows only the code column. Each Replace
        /// writes Text back, so the box holds the stripped value before the length check runs.
        /// </summary>
        private void ItemCodeTxt_TextChanged(object sender, EventArgs e)
        {
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("\"", "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("'", "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("!", "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("%", "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("*", "");
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("`", "");
            // The limit is checked on the stripped text. A length of 100 or more shows the message
            // and returns focus, but the text is left as typed.
            int length = ItemCodeTxt.Text.Length;
            if (length > 99)
            {
                Interaction.MsgBox("Maximum Allowed 100 Letters Including Sapace.", MsgBoxStyle.OkOnly);
                ItemCodeTxt.Focus();
            }
            ItemHeadTblDataGridView1.Columns[0].Visible = false;
            ItemHeadTblDataGridView1.Columns[1].Visible = false;
            ItemHeadTblDataGridView1.Columns[2].Visible = true;
            ItemHeadTblDataGridView1.Columns[3].Visible = false;
            // Only column and grid visibility change here; the binding source filter stays as the
            // previous handler left it.
            if (Operators.CompareString(ItemCodeTxt.Text, "", false) == 0)
            {
                ItemHeadTblDataGridView1.Visible = false;
            }
            else
            {
                ItemHeadTblDataGridView1.Visible = true;
            }
        }

        /// <summary>
        /// Barcode counterpart of ItemCodeTxt_TextChanged. It strips the same six characters, shows
        /// only the barcode column and filters on ItemBarcode. The filter assignment is not inside
        /// a try, so an exception from it leaves this handler.
        /// </summary>
        private void BarCodeTxt_TextChanged(object sender, EventArgs e)
        {
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("\"", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("'", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("!", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("%", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("*", "");
            BarCodeTxt.Text = BarCodeTxt.Text.Replace("`", "");
            int length = BarCodeTxt.Text.Length;
            if (length > 99)
            {
                Interaction.MsgBox("Maximum Allowed 100 Letters Including Sapace.", MsgBoxStyle.OkOnly);
                BarCodeTxt.Focus();
            }
            ItemHeadTblDataGridView1.Columns[0].Visible = false;
            ItemHeadTblDataGridView1.Columns[1].Visible = false;
            ItemHeadTblDataGridView1.Columns[2].Visible = false;
            ItemHeadTblDataGridView1.Columns[3].Visible = true;
            // Contains match on the barcode, e.g. 890 keeps any barcode with 890 anywhere in it.
            ItemHeadTblBindingSource.Filter = "ItemBarcode Like '%" + BarCodeTxt.Text + "%'";
            if (Operators.CompareString(BarCodeTxt.Text, "", false) == 0)
            {
                ItemHeadTblDataGridView1.Visible = false;
            }
            else
            {
                ItemHeadTblDataGridView1.Visible = true;
            }
        }

        /// <summary>
        /// Opens the auto-generation settings for item codes as an MDI child of the main form,
        /// whatever the interface text.
        /// </summary>
        private void ItemCodePartNoSettingsToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.ItemCodeAutoGenSettingsFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.ItemCodeAutoGenSettingsFrm.Show();
        }

        /// <summary>
        /// Opens the barcode auto-generation settings the same way.
        /// </summary>
        private void BarcodeSettingsToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.BarCodeAutoGenSettingsFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.BarCodeAutoGenSettingsFrm.Show();
        }

        /// <summary>
        /// Opens the Excel import form and then closes this form. The import form belongs to the
        /// main MDI form, so closing this one leaves it open.
        /// </summary>
        private void ItemProductListImportFromExcelToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.ExcelImportFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.ExcelImportFrm.Show();
            Close();
        }

        /// <summary>
        /// Sets the sales rate to cost plus the given percentage of cost. It acts only while this
        /// percentage box has focus and the cost is nonzero, so text written into it from code does
        /// not overwrite the sales rate. Example: cost 200 and 15 gives 30 on top, so the sales
        /// rate is 230. A zero or non-numeric percentage writes 0.
        /// </summary>
        private void srpercentage_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d & srpercentage.Focused == true)
            {
                if (Conversion.Val(srpercentage.Text) != 0d)
                {
                    // The markup passes through a string and back through Val before being added;
                    // 200 * 15 / 100 gives 30.
                    string price = (Conversion.Val(CostRateTxt.Text) * Conversion.Val(srpercentage.Text) / 100d).ToString();
                    SalesRateTxt.Text = (Conversion.Val(CostRateTxt.Text) + Conversion.Val(price)).ToString();
                }
                else
                {
                    SalesRateTxt.Text = (0).ToString();
                }
            }
        }
        /// <summary>
        /// Same markup rule for the wholesale rate, e.g. cost 120 and 10 gives 132.
        /// </summary>
        private void wsrpercentage_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d & wsrpercentage.Focused == true)
            {
                if (Conversion.Val(wsrpercentage.Text) != 0d)
                {
                    string price = (Conversion.Val(CostRateTxt.Text) * Conversion.Val(wsrpercentage.Text) / 100d).ToString();
                    WholeSaleRateTxt.Text = (Conversion.Val(CostRateTxt.Text) + Conversion.Val(price)).ToString();
                }
                else
                {
                    WholeSaleRateTxt.Text = (0).ToString();
                }
            }
        }
        /// <summary>
        /// Same markup rule for MRP, e.g. cost 80 and 25 gives 100.
        /// </summary>
        private void mrppercentage_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d & mrppercentage.Focused == true)
            {
                if (Conversion.Val(mrppercentage.Text) != 0d)
                {
                    string price = (Conversion.Val(CostRateTxt.Text) * Conversion.Val(mrppercentage.Text) / 100d).ToString();
                    MRPTxt.Text = (Conversion.Val(CostRateTxt.Text) + Conversion.Val(price)).ToString();
                }
                else
                {
                    MRPTxt.Text = (0).ToString();
                }
            }
        }

        /// <summary>
        /// Same markup rule for the minimum rate. The write raises MinRateTxt_TextChanged, so the
        /// min/max status is updated too.
        /// </summary>
        private void minratepercentage_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d & minratepercentage.Focused == true)
            {
                if (Conversion.Val(minratepercentage.Text) != 0d)
                {
                    string price = (Conversion.Val(CostRateTxt.Text) * Conversion.Val(minratepercentage.Text) / 100d).ToString();
                    MinRateTxt.Text = (Conversion.Val(CostRateTxt.Text) + Conversion.Val(price)).ToString();
                }
                else
                {
                    MinRateTxt.Text = (0).ToString();
                }
            }
        }

        /// <summary>
        /// Same markup rule for the maximum rate; its write also updates the min/max status.
        /// </summary>
        private void maxratepercentage_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d & maxratepercentage.Focused == true)
            {
                if (Conversion.Val(maxratepercentage.Text) != 0d)
                {
                    string price = (Conversion.Val(CostRateTxt.Text) * Conversion.Val(maxratepercentage.Text) / 100d).ToString();
                    MaxRateTxt.Text = (Conversion.Val(CostRateTxt.Text) + Conversion.Val(price)).ToString();
                }
                else
                {
                    MaxRateTxt.Text = (0).ToString();
                }
            }
        }

        /// <summary>
        /// Recomputes every derived rate whose percentage is nonzero while the cost box has focus
        /// and holds a nonzero value. Unlike the percentage handlers, a zero percentage leaves its
        /// target untouched here rather than writing 0. Example: cost 100 with sales 10 and
        /// wholesale 5 gives 110 and 105; MRP, min and max keep their text if their percentages are
        /// 0.
        /// </summary>
        private void CostRateTxt_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(CostRateTxt.Text) != 0d & CostRateTxt.Focused == true)
            {
                if (Conversion.Val(srpercentage.Text) != 0d)
                {
                    string price = (Conversion.Val(CostRateTxt.Text) * Conversion.Val(srpercentage.Text) / 100d).ToString();
                    SalesRateTxt.Text = (Conversion.Val(CostRateTxt.Text) + Conversion.Val(price)).ToString();
                }
                if (Conversion.Val(wsrpercentage.Text) != 0d)
                {
                    string price = (Conversion.Val(CostRateTxt.Text) * Conversion.Val(wsrpercentage.Text) / 100d).ToString();
                    WholeSaleRateTxt.Text = (Conversion.Val(CostRateTxt.Text) + Conversion.Val(price)).ToString();
                }
                if (Conversion.Val(mrppercentage.Text) != 0d)
                {
                    string price = (Conversion.Val(CostRateTxt.Text) * Conversion.Val(mrppercentage.Text) / 100d).ToString();
                    MRPTxt.Text = (Conversion.Val(CostRateTxt.Text) + Conversion.Val(price)).ToString();
                }
                if (Conversion.Val(minratepercentage.Text) != 0d)
                {
                    string price = (Conversion.Val(CostRateTxt.Text) * Conversion.Val(minratepercentage.Text) / 100d).ToString();
                    MinRateTxt.Text = (Conversion.Val(CostRateTxt.Text) + Conversion.Val(price)).ToString();
                }
                if (Conversion.Val(maxratepercentage.Text) != 0d)
                {
                    string price = (Conversion.Val(CostRateTxt.Text) * Conversion.Val(maxratepercentage.Text) / 100d).ToString();
                    MaxRateTxt.Text = (Conversion.Val(CostRateTxt.Text) + Conversion.Val(price)).ToString();
                }
            }
        }

        /// <summary>
        /// Opens the price percentage settings as an MDI child of the main form.
        /// </summary>
        private void AutoPricePercentageSettingsToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.PricePercentageSettingsFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.PricePercentageSettingsFrm.Show();
        }

        /// <summary>
        /// A tax class change reformats the rate and tax boxes through the shared formatting
        /// routine.
        /// </summary>
        private void TaxClassCmb_SelectedIndexChanged(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
        private void DecimalPlaceBtn_Click(object sender, EventArgs e)
        {
            string b = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
            if (Operators.CompareString(PurchaseVATPerTextBox.Text, "", false) != 0)
            {
                PurchaseVATPerTextBox.Text = string.Format(b, Conversions.ToDouble(PurchaseVATPerTextBox.Text));
                PurchaseVATPerTextBox.Text = PurchaseVATPerTextBox.Text.Replace(",", string.Empty);
            }
            if (Operators.CompareString(SalesVatPerTextBox.Text, "", false) != 0)
            {
                SalesVatPerTextBox.Text = string.Format(b, Conversions.ToDouble(SalesVatPerTextBox.Text));
                SalesVatPerTextBox.Text = SalesVatPerTextBox.Text.Replace(",", string.Empty);
            }
            if (Operators.CompareString(SGSTPerTextBox.Text, "", false) != 0)
            {
                SGSTPerTextBox.Text = string.Format(b, Conversions.ToDouble(SGSTPerTextBox.Text));
                SGSTPerTextBox.Text = SGSTPerTextBox.Text.Replace(",", string.Empty);
            }
            if (Operators.CompareString(CGSTPerTextBox.Text, "", false) != 0)
            {
                CGSTPerTextBox.Text = string.Format(b, Conversions.ToDouble(CGSTPerTextBox.Text));
                CGSTPerTextBox.Text = CGSTPerTextBox.Text.Replace(",", string.Empty);
            }
            if (Operators.CompareString(IGSTPerTextBox.Text, "", false) != 0)
            {
                IGSTPerTextBox.Text = string.Format(b, Conversions.ToDouble(IGSTPerTextBox.Text));
                IGSTPerTextBox.Text = IGSTPerTextBox.Text.Replace(",", string.Empty);
            }
            if (Operators.CompareString(CessPerTextBox.Text, "", false) != 0)
            {
                CessPerTextBox.Text = string.Format(b, Conversions.ToDouble(CessPerTextBox.Text));
                CessPerTextBox.Text = CessPerTextBox.Text.Replace(",", string.Empty);
            }
            if (Operators.CompareString(CostRateTxt.Text, "", false) != 0)
            {
                CostRateTxt.Text = string.Format(b, Conversions.ToDouble(CostRateTxt.Text));
                CostRateTxt.Text = CostRateTxt.Text.Replace(",", string.Empty);
            }
            if (Operators.CompareString(SalesRateTxt.Text, "", false) != 0)
            {
                SalesRateTxt.Text = string.Format(b, Conversions.ToDouble(SalesRateTxt.Text));
                SalesRateTxt.Text = SalesRateTxt.Text.Replace(",", string.Empty);
            }
            if (Operators.CompareString(WholeSaleRateTxt.Text, "", false) != 0)
            {
                WholeSaleRateTxt.Text = string.Format(b, Conversions.ToDouble(WholeSaleRateTxt.Text));
                WholeSaleRateTxt.Text = WholeSaleRateTxt.Text.Replace(",", string.Empty);
            }
            if (Operators.CompareString(MRPTxt.Text, "", false) != 0)
            {
                MRPTxt.Text = string.Format(b, Conversions.ToDouble(MRPTxt.Text));
                MRPTxt.Text = MRPTxt.Text.Replace(",", string.Empty);
            }
            if (Operators.CompareString(MinRateTxt.Text, "", false) != 0)
            {
                MinRateTxt.Text = string.Format(b, Conversions.ToDouble(MinRateTxt.Text));
                MinRateTxt.Text = MinRateTxt.Text.Replace(",", string.Empty);
            }
            if (Operators.CompareString(MaxRateTxt.Text, "", false) != 0)
            {
                MaxRateTxt.Text = string.Format(b, Conversions.ToDouble(MaxRateTxt.Text));
                MaxRateTxt.Text = MaxRateTxt.Text.Replace(",", string.Empty);
            }
            if (Operators.CompareString(DiscountPerTxt.Text, "", false) != 0)
            {
                DiscountPerTxt.Text = string.Format(b, Conversions.ToDouble(DiscountPerTxt.Text));
                DiscountPerTxt.Text = DiscountPerTxt.Text.Replace(",", string.Empty);
            }
        }
        /// <summary>
        /// Leaving the cost box reformats all listed boxes, not just this one. The other LostFocus
        /// handlers below do the same when their boxes lose focus.
        /// </summary>
        private void CostRateTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void SalesRateTxt_TextChanged(object sender, EventArgs e)
        {
        }
        private void SalesRateTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void WholeSaleRateTxt_TextChanged(object sender, EventArgs e)
        {
        }
        private void WholeSaleRateTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void MRPTxt_TextChanged(object sender, EventArgs e)
        {
        }
        private void MRPTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
        private void MinRateTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
        private void MaxRateTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
        private void ReOrderLevelTxt_TextChanged(object sender, EventArgs e)
        {
        }
        /// <summary>
        /// Leaving the reorder level box also runs the shared formatting routine for the price and
        /// tax boxes.
        /// </summary>
        private void ReOrderLevelTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void DiscountPerTxt_TextChanged(object sender, EventArgs e)
        {

        }
        private void DiscountPerTxt_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
        /// <summary>
        /// Leaving the tax class list reformats the boxes, as a change of its selection does.
        /// </summary>
        private void TaxClassCmb_LostFocus(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        /// <summary>
        /// Shows the shortcut help text kept in MessageTxt in a plain OK message box.
        /// </summary>
        private void ShortKeysToolStripMenuItem_Click(object sender, EventArgs e)
        {
            Interaction.MsgBox(MessageTxt.Text, MsgBoxStyle.OkOnly);
        }
    }
}
