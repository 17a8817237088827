/*
 * Keeps grid columns 31 through 43 of TransactionsTBLDataGridView on the main transaction form in
 * step with this settings form, using one check box and one width text box per column. A box holds
 * a width in pixels read with Conversion.Val, so blank or non-numeric text counts as zero. Zero
 * hides the column, and any other value shows it at that rounded width. Each CheckedChanged
 * handler normalises its box and then applies it to the column, while each TextChanged handler
 * applies the box and ticks or unticks the check box to match. Because each handler writes to the
 * other control, WinForms raises the partner event inside the first whenever the text or checked
 * state actually changes, so the handlers run nested.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using DordaFen.My;

namespace DordaFen
{
    public partial class TransactionsColumnWidthSettings : Form
    {
        /// <summary>
        /// Works on column 31 in three steps. First, a zero box is replaced by a starting value:
        /// 100 when ticked, 0 when not. Second, a nonzero box is replaced by the column's current
        /// width when ticked, or by 0 when not. Third, the resulting box value decides visibility
        /// and width. Example: ticking while the box reads "0" writes "100", whose TextChanged
        /// shows the column at 100. Step two then copies that 100 back, and step three applies it
        /// again.
        /// </summary>
        private void RateChk_CheckedChanged(object sender, EventArgs e)
        {
            // Val reads only the leading number, so "", "abc" and "0" all land here. Unticking
            // then writes a literal "0", so the box never stays blank.
            if (Conversion.Val(WRateTextBox.Text) == 0d)
                if (RateChk.Checked)
                    WRateTextBox.Text = Conversions.ToString(100);
                else
                {
                    WRateTextBox.Text = Conversions.ToString(0);
                }

            // This test sees the text as step one left it. A box just set to "100" therefore falls
            // into the ticked branch and is overwritten with the column's width, which is already
            // 100 once the nested TextChanged has applied it.
            if (Conversion.Val(WRateTextBox.Text) != 0d)
                if (RateChk.Checked)
                    WRateTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[31].Width));
                else
                {
                    // Unticking a nonzero box clears it to "0". The resulting TextChanged hides
                    // column 31 before step three hides it again.
                    WRateTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WRateTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[31].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[31].Visible = true;
                // Math.Round rounds halves to even by default, so a box reading "12.5" gives width
                // 12 and "13.5" gives 14.
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[31].Width = Convert.ToInt32(Math.Round(Conversion.Val(WRateTextBox.Text)));
            }
        }

        /// <summary>
        /// Mirrors the box onto column 31 and RateChk. Zero, including blank or non-numeric text,
        /// hides the column and unticks the box. Anything else shows the column at the width
        /// ClampedWidth returns.
        /// </summary>
        private void WRateTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WRateTextBox.Text) == 0d)
            {
                // If RateChk was ticked, unticking it runs RateChk_CheckedChanged with a zero box,
                // which writes "0" and hides the column on its own before the next line repeats
                // the hide.
                RateChk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[31].Visible = false;
            }
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[31].Visible = true;
                // A negative entry such as "-40" is nonzero, so it reaches this width assignment,
                // which raises it to the column's minimum width.
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[31].Width = ClampedWidth(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[31], Conversion.Val(WRateTextBox.Text));
                // The check box is ticked only after the width is written. If this raises
                // RateChk_CheckedChanged, that handler copies the width just applied back into the
                // box. Example with MinimumWidth 5: typing "3" into an unticked box sets width 5,
                // the tick then writes "5" into the box, and the nested TextChanged applies 5
                // again.
                RateChk.Checked = true;
            }
        }

        /// <summary>
        /// Rounds the value, raises it to the column's MinimumWidth, then caps it at 65536 before
        /// converting to int. The result is never above 65536 and never below any MinimumWidth up
        /// to that. Examples with MinimumWidth 5: 2.4 gives 5, 120.6 gives 121, and 90000 gives
        /// 65536.
        /// </summary>
        private static int ClampedWidth(DataGridViewColumn column, double value)
        {
            return Convert.ToInt32(Math.Min(Math.Max(Math.Round(value), column.MinimumWidth), 65536d));
        }

        /// <summary>
        /// Drives column 32 from WDiscPerPerQtyTextBox with the same three steps as
        /// RateChk_CheckedChanged. The order of the steps matters: step two must see the "100" that
        /// step one may have just written, so that it can replace it with the grid's width.
        /// </summary>
        private void DiscountPerChk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WDiscPerPerQtyTextBox.Text) == 0d)
                if (DiscountPerChk.Checked)
                    WDiscPerPerQtyTextBox.Text = Conversions.ToString(100);
                else
                {
                    WDiscPerPerQtyTextBox.Text = Conversions.ToString(0);
                }

            // Conversion.Val of an int width is that width as a double, and Conversions.ToString
            // writes a whole double without decimals, so a width of 85 becomes "85".
            if (Conversion.Val(WDiscPerPerQtyTextBox.Text) != 0d)
                if (DiscountPerChk.Checked)
                    WDiscPerPerQtyTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[32].Width));
                else
                {
                    WDiscPerPerQtyTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WDiscPerPerQtyTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[32].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[32].Visible = true;
                // When this handler is entered from WDiscPerPerQtyTextBox_TextChanged, the box
                // already holds the clamped width read back in step two, so this line rewrites the
                // same value.
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[32].Width = Convert.ToInt32(Math.Round(Conversion.Val(WDiscPerPerQtyTextBox.Text)));
            }
        }

        /// <summary>
        /// Shows column 32 at the clamped width of a nonzero box and ticks DiscountPerChk. A zero
        /// box unticks it and hides the column.
        /// </summary>
        private void WDiscPerPerQtyTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WDiscPerPerQtyTextBox.Text) == 0d)
            {
                DiscountPerChk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[32].Visible = false;
            }
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[32].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[32].Width = ClampedWidth(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[32], Conversion.Val(WDiscPerPerQtyTextBox.Text));
                // Ticking an unticked box here re-enters DiscountPerChk_CheckedChanged. If the box
                // was already ticked, CheckBox raises no event, and only the width written above
                // changes.
                DiscountPerChk.Checked = true;
            }
        }

        /// <summary>
        /// Column 33 version, pairing DiscountAmtChk with WDiscAmtPerQtyTextBox. Unticking always
        /// ends with the box at "0" and the column hidden, whatever the box held before.
        /// </summary>
        private void DiscountAmtChk_CheckedChanged(object sender, EventArgs e)
        {
            // A fresh tick on an empty box starts the column at 100 pixels. The value is written
            // as text, so the nested TextChanged handler applies it first, through ClampedWidth.
            if (Conversion.Val(WDiscAmtPerQtyTextBox.Text) == 0d)
                if (DiscountAmtChk.Checked)
                    WDiscAmtPerQtyTextBox.Text = Conversions.ToString(100);
                else
                {
                    WDiscAmtPerQtyTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WDiscAmtPerQtyTextBox.Text) != 0d)
                if (DiscountAmtChk.Checked)
                    WDiscAmtPerQtyTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[33].Width));
                else
                {
                    WDiscAmtPerQtyTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WDiscAmtPerQtyTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[33].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[33].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[33].Width = Convert.ToInt32(Math.Round(Conversion.Val(WDiscAmtPerQtyTextBox.Text)));
            }
        }

        /// <summary>
        /// Applies WDiscAmtPerQtyTextBox to column 33 through ClampedWidth. A box reading "70000"
        /// yields width 65536, and if DiscountAmtChk was unticked, the tick that follows rewrites
        /// the box itself to "65536".
        /// </summary>
        private void WDiscAmtPerQtyTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WDiscAmtPerQtyTextBox.Text) == 0d)
            {
                DiscountAmtChk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[33].Visible = false;
            }
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[33].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[33].Width = ClampedWidth(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[33], Conversion.Val(WDiscAmtPerQtyTextBox.Text));
                DiscountAmtChk.Checked = true;
            }
        }

        /// <summary>
        /// Column 34 counterpart, for TaxableChk and WTaxablePerQtyTextBox, following the same
        /// three steps.
        /// </summary>
        private void TaxableChk_CheckedChanged(object sender, EventArgs e)
        {
            // Val treats a comma as the end of the number, so "1,000" counts as 1 and "12,5" as
            // 12.
            if (Conversion.Val(WTaxablePerQtyTextBox.Text) == 0d)
                if (TaxableChk.Checked)
                    WTaxablePerQtyTextBox.Text = Conversions.ToString(100);
                else
                {
                    WTaxablePerQtyTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WTaxablePerQtyTextBox.Text) != 0d)
                if (TaxableChk.Checked)
                    WTaxablePerQtyTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[34].Width));
                else
                {
                    WTaxablePerQtyTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WTaxablePerQtyTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[34].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[34].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[34].Width = Convert.ToInt32(Math.Round(Conversion.Val(WTaxablePerQtyTextBox.Text)));
            }
        }

        /// <summary>
        /// Applies WTaxablePerQtyTextBox to column 34. Unlike the first three text handlers, it
        /// only rounds the value, without ClampedWidth, and it updates TaxableChk before touching
        /// the column.
        /// </summary>
        private void WTaxablePerQtyTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WTaxablePerQtyTextBox.Text) == 0d)
            {
                TaxableChk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[34].Visible = false;
            }
            else
            {
                TaxableChk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[34].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[34].Width = Convert.ToInt32(Math.Round(Conversion.Val(WTaxablePerQtyTextBox.Text)));
            }
        }

        /// <summary>
        /// Column 35 counterpart, keyed to TaxAmtChk and WTaxPerQtyTextBox. Like the others, it
        /// ends by applying the box itself, so the column matches the box even when a nested
        /// TextChanged did not run.
        /// </summary>
        private void TaxAmtChk_CheckedChanged(object sender, EventArgs e)
        {
            // A zero box that is being unticked is still rewritten to "0", which turns blank or
            // non-numeric text into an explicit zero.
            if (Conversion.Val(WTaxPerQtyTextBox.Text) == 0d)
                if (TaxAmtChk.Checked)
                    WTaxPerQtyTextBox.Text = Conversions.ToString(100);
                else
                {
                    WTaxPerQtyTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WTaxPerQtyTextBox.Text) != 0d)
                if (TaxAmtChk.Checked)
                    WTaxPerQtyTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[35].Width));
                else
                {
                    WTaxPerQtyTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WTaxPerQtyTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[35].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[35].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[35].Width = Convert.ToInt32(Math.Round(Conversion.Val(WTaxPerQtyTextBox.Text)));
            }
        }

        /// <summary>
        /// Zero or unparsable text hides column 35 and unticks TaxAmtChk. Otherwise the column is
        /// shown at the value rounded to a whole pixel.
        /// </summary>
        private void WTaxPerQtyTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WTaxPerQtyTextBox.Text) == 0d)
            {
                TaxAmtChk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[35].Visible = false;
            }
            else
            {
                TaxAmtChk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[35].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[35].Width = Convert.ToInt32(Math.Round(Conversion.Val(WTaxPerQtyTextBox.Text)));
            }
        }

        /// <summary>
        /// Column 36 handler for NetRateChk and WWithTaxPerQtyTextBox. Worked case: the box reads
        /// "0" and the user ticks. Step one writes "100", the nested text handler shows column 36
        /// at 100, step two finds 100 and copies the column's width back, and step three sets width
        /// 100.
        /// </summary>
        private void NetRateChk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WWithTaxPerQtyTextBox.Text) == 0d)
                if (NetRateChk.Checked)
                    WWithTaxPerQtyTextBox.Text = Conversions.ToString(100);
                else
                {
                    WWithTaxPerQtyTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WWithTaxPerQtyTextBox.Text) != 0d)
                if (NetRateChk.Checked)
                    WWithTaxPerQtyTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[36].Width));
                else
                {
                    WWithTaxPerQtyTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WWithTaxPerQtyTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[36].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[36].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[36].Width = Convert.ToInt32(Math.Round(Conversion.Val(WWithTaxPerQtyTextBox.Text)));
            }
        }

        /// <summary>
        /// Zero hides column 36 and unticks NetRateChk. Any other parsed value ticks it and shows
        /// the column at the rounded width, so "72.6" gives 73.
        /// </summary>
        private void WWithTaxPerQtyTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WWithTaxPerQtyTextBox.Text) == 0d)
            {
                NetRateChk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[36].Visible = false;
            }
            else
            {
                NetRateChk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[36].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[36].Width = Convert.ToInt32(Math.Round(Conversion.Val(WWithTaxPerQtyTextBox.Text)));
            }
        }

        /// <summary>
        /// Column 37 version, pairing SGSTPerchk with WSGSTPerTextBox. Columns[37] picks by
        /// position in the grid's column collection, not by DisplayIndex, so a column the user has
        /// dragged elsewhere is still the one changed.
        /// </summary>
        private void SGSTPerchk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WSGSTPerTextBox.Text) == 0d)
                if (SGSTPerchk.Checked)
                    WSGSTPerTextBox.Text = Conversions.ToString(100);
                else
                {
                    WSGSTPerTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WSGSTPerTextBox.Text) != 0d)
                if (SGSTPerchk.Checked)
                    WSGSTPerTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[37].Width));
                else
                {
                    WSGSTPerTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WSGSTPerTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[37].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[37].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[37].Width = Convert.ToInt32(Math.Round(Conversion.Val(WSGSTPerTextBox.Text)));
            }
        }

        /// <summary>
        /// Text handler for column 37. "45px" reads as 45 because Val stops at the first character
        /// that cannot continue a number.
        /// </summary>
        private void WSGSTPerTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WSGSTPerTextBox.Text) == 0d)
            {
                SGSTPerchk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[37].Visible = false;
            }
            else
            {
                SGSTPerchk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[37].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[37].Width = Convert.ToInt32(Math.Round(Conversion.Val(WSGSTPerTextBox.Text)));
            }
        }

        /// <summary>
        /// Column 38 version, for SGSTAmtchk and WSGSTAmtTextBox. A tick on a box already holding a
        /// nonzero value skips step one and only refreshes the box from the column's width.
        /// </summary>
        private void SGSTAmtchk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WSGSTAmtTextBox.Text) == 0d)
                if (SGSTAmtchk.Checked)
                    WSGSTAmtTextBox.Text = Conversions.ToString(100);
                else
                {
                    WSGSTAmtTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WSGSTAmtTextBox.Text) != 0d)
                if (SGSTAmtchk.Checked)
                    WSGSTAmtTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[38].Width));
                else
                {
                    WSGSTAmtTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WSGSTAmtTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[38].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[38].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[38].Width = Convert.ToInt32(Math.Round(Conversion.Val(WSGSTAmtTextBox.Text)));
            }
        }

        /// <summary>
        /// Runs on every keystroke, so typing "150" applies "1", "15" and "150" to column 38 in
        /// turn, and the last one wins.
        /// </summary>
        private void WSGSTAmtTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WSGSTAmtTextBox.Text) == 0d)
            {
                SGSTAmtchk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[38].Visible = false;
            }
            else
            {
                SGSTAmtchk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[38].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[38].Width = Convert.ToInt32(Math.Round(Conversion.Val(WSGSTAmtTextBox.Text)));
            }
        }

        /// <summary>
        /// Column 39 version, for CGSTPerchk and WCGSTPerTextBox, with the same three steps.
        /// </summary>
        private void CGSTPerchk_CheckedChanged(object sender, EventArgs e)
        {
            // Val always takes a period as the decimal point, independent of culture, so "80.4"
            // reads as 80.4 and is later rounded to 80.
            if (Conversion.Val(WCGSTPerTextBox.Text) == 0d)
                if (CGSTPerchk.Checked)
                    WCGSTPerTextBox.Text = Conversions.ToString(100);
                else
                {
                    WCGSTPerTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WCGSTPerTextBox.Text) != 0d)
                if (CGSTPerchk.Checked)
                    WCGSTPerTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[39].Width));
                else
                {
                    WCGSTPerTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WCGSTPerTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[39].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[39].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[39].Width = Convert.ToInt32(Math.Round(Conversion.Val(WCGSTPerTextBox.Text)));
            }
        }

        /// <summary>
        /// Text handler for column 39. Val skips leading spaces, so " 90" shows the column at 90
        /// and ticks CGSTPerchk.
        /// </summary>
        private void WCGSTPerTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WCGSTPerTextBox.Text) == 0d)
            {
                CGSTPerchk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[39].Visible = false;
            }
            else
            {
                CGSTPerchk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[39].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[39].Width = Convert.ToInt32(Math.Round(Conversion.Val(WCGSTPerTextBox.Text)));
            }
        }

        /// <summary>
        /// Column 40 version, for CGSTAmtChk and WCGSTAmtTextBox. For one tick, both step one and
        /// step two can act: a zero box becomes "100" and is then replaced by the grid's width.
        /// </summary>
        private void CGSTAmtChk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WCGSTAmtTextBox.Text) == 0d)
                if (CGSTAmtChk.Checked)
                    WCGSTAmtTextBox.Text = Conversions.ToString(100);
                else
                {
                    WCGSTAmtTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WCGSTAmtTextBox.Text) != 0d)
                if (CGSTAmtChk.Checked)
                    WCGSTAmtTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[40].Width));
                else
                {
                    WCGSTAmtTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WCGSTAmtTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[40].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[40].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[40].Width = Convert.ToInt32(Math.Round(Conversion.Val(WCGSTAmtTextBox.Text)));
            }
        }

        /// <summary>
        /// Text handler for column 40. It shows the column at the rounded width and ticks
        /// CGSTAmtChk for a nonzero box, and unticks and hides it for zero.
        /// </summary>
        private void WCGSTAmtTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WCGSTAmtTextBox.Text) == 0d)
            {
                CGSTAmtChk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[40].Visible = false;
            }
            else
            {
                CGSTAmtChk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[40].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[40].Width = Convert.ToInt32(Math.Round(Conversion.Val(WCGSTAmtTextBox.Text)));
            }
        }

        /// <summary>
        /// Column 41 version, for IGSTperchk and WIGSTPerTextBox. Every path through it leaves the
        /// box holding either "0" or a whole-number width.
        /// </summary>
        private void IGSTperchk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WIGSTPerTextBox.Text) == 0d)
                if (IGSTperchk.Checked)
                    WIGSTPerTextBox.Text = Conversions.ToString(100);
                else
                {
                    WIGSTPerTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WIGSTPerTextBox.Text) != 0d)
                if (IGSTperchk.Checked)
                    WIGSTPerTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[41].Width));
                else
                {
                    WIGSTPerTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WIGSTPerTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[41].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[41].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[41].Width = Convert.ToInt32(Math.Round(Conversion.Val(WIGSTPerTextBox.Text)));
            }
        }

        /// <summary>
        /// Text handler for column 41. The tick is set before visibility and width, the same order
        /// used for columns 34 to 42.
        /// </summary>
        private void WIGSTPerTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WIGSTPerTextBox.Text) == 0d)
            {
                IGSTperchk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[41].Visible = false;
            }
            else
            {
                IGSTperchk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[41].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[41].Width = Convert.ToInt32(Math.Round(Conversion.Val(WIGSTPerTextBox.Text)));
            }
        }

        /// <summary>
        /// Column 42 version, for igistamtchk and WIGSTAmtTextBox, following the same three
        /// normalise-then-apply steps.
        /// </summary>
        private void igistamtchk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WIGSTAmtTextBox.Text) == 0d)
                if (igistamtchk.Checked)
                    WIGSTAmtTextBox.Text = Conversions.ToString(100);
                else
                {
                    WIGSTAmtTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WIGSTAmtTextBox.Text) != 0d)
                if (igistamtchk.Checked)
                    WIGSTAmtTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[42].Width));
                else
                {
                    WIGSTAmtTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WIGSTAmtTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[42].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[42].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[42].Width = Convert.ToInt32(Math.Round(Conversion.Val(WIGSTAmtTextBox.Text)));
            }
        }

        /// <summary>
        /// Text handler for column 42. A box reading "0.4" counts as nonzero here, ticks
        /// igistamtchk and rounds to width 0 when applied.
        /// </summary>
        private void WIGSTAmtTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WIGSTAmtTextBox.Text) == 0d)
            {
                igistamtchk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[42].Visible = false;
            }
            else
            {
                igistamtchk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[42].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[42].Width = Convert.ToInt32(Math.Round(Conversion.Val(WIGSTAmtTextBox.Text)));
            }
        }

        /// <summary>
        /// Column 43 check box handler, for cessperchk and WCESSPerTextBox. Unticking a box that
        /// already reads "0" still writes "0" and hides the column, so repeated unticks are
        /// harmless.
        /// </summary>
        private void cessperchk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WCESSPerTextBox.Text) == 0d)
                if (cessperchk.Checked)
                    WCESSPerTextBox.Text = Conversions.ToString(100);
                else
                {
                    WCESSPerTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WCESSPerTextBox.Text) != 0d)
                if (cessperchk.Checked)
                    WCESSPerTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[43].Width));
                else
                {
                    WCESSPerTextBox.Text = Conversions.ToString(0);
                }

            if (Conversion.Val(WCESSPerTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[43].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[43].Visible = true;
                // The rounded box value goes straight to column 43's Width, so "99.5" gives 100
                // because halves round to the even neighbour.
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[43].Width = Convert.ToInt32(Math.Round(Conversion.Val(WCESSPerTextBox.Text)));
            }
        }
    }
}
