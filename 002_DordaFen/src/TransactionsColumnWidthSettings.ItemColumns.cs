/*
 * Keeps thirteen pairs of a tick box and a width box on this settings form in step with columns
 * 14, 16 to 26 and 28 of the TransactionsTBLDataGridView on the MainTransaction2 form. A width of
 * zero means the column is hidden, and any other number is shown as its width in pixels. Each pair
 * has two handlers that drive each other through the controls. A tick handler rewrites its box,
 * which raises that box's TextChanged handler. A box handler sets its tick, which raises the tick
 * handler whenever the tick value changes. No fields carry state between calls; everything lives
 * in the controls and the grid columns.
 */
using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class TransactionsColumnWidthSettings : System.Windows.Forms.Form
    {
        /// <summary>
        /// Tick handler for column 14, run in three steps that each re-read the box, because any
        /// assignment to WSnoTextBox.Text can run WSnoTextBox_TextChanged in the middle and resize
        /// the grid first. Ticking with the box at "0" sets the box to "50", then to the width
        /// column 14 reports (50, or its MinimumWidth if that is larger), then shows the column at
        /// that width. Unticking always ends with the box at "0" and the column hidden.
        /// </summary>
        private void SerialNochk_CheckedChanged(object sender, EventArgs e)
        {
            // Val returns 0 for an empty box or for text with no leading number, such as "abc", so
            // those count as zero just like "0".
            if (Conversion.Val(WSnoTextBox.Text) == 0d)
            {
                // Assigning the text runs WSnoTextBox_TextChanged at once, which shows column 14
                // at 50 before the next check runs.
                if (SerialNochk.Checked)
                    WSnoTextBox.Text = Conversions.ToString(50);
                else
                {
                    // Unticked with a zero-valued box, the text becomes exactly "0", so a blank or
                    // "abc" box is normalised to "0".
                    WSnoTextBox.Text = Conversions.ToString(0);
                }
            }

            // This step also runs right after the first step has put 50 in the box, so that 50 is
            // then replaced by the width the grid actually holds.
            if (Conversion.Val(WSnoTextBox.Text) != 0d)
            {
                // Val of the integer width returns a double, and ToString of 120.0 gives "120", so
                // after a tick the box shows the grid's own width rather than the text it held
                // before.
                if (SerialNochk.Checked)
                    WSnoTextBox.Text = Conversions.ToString(Conversion.Val(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[14].Width));
                else
                {
                    // Unticking a non-zero box writes "0". The text handler then hides column 14,
                    // and the last step hides it again.
                    WSnoTextBox.Text = Conversions.ToString(0);
                }
            }

            // The last step applies the box's final value directly, so the column ends matching
            // the box whatever the nested TextChanged calls did.
            if (Conversion.Val(WSnoTextBox.Text) == 0d)
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[14].Visible = false;
            else
            {
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[14].Visible = true;
                // After a tick the box holds the width just read from column 14, so this writes
                // back that same width. Math.Round is needed only because Val returns a double.
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[14].Width = (int)Math.Round(Conversion.Val(WSnoTextBox.Text));
            }
        }

        /// <summary>
        /// Box handler for column 14; it runs for each edit and also for each text assignment made
        /// by SerialNochk_CheckedChanged. Clearing a ticked box goes like this: Val("") is 0, so
        /// the tick is cleared, which runs the tick handler. That handler writes "0", this handler
        /// runs again and hides the column, and the box ends showing "0" instead of blank.
        /// </summary>
        private void WSnoTextBox_TextChanged(object sender, EventArgs e)
        {
            // Any value that reads as zero, such as "-0" or "0.0", turns the column off here, the
            // same as an empty box.
            if (Conversion.Val(WSnoTextBox.Text) == 0d)
            {
                SerialNochk.Checked = false;
                // Only Visible is changed; the column keeps its last Width while it is hidden.
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[14].Visible = false;
            }
            else
            {
                // The width is written to the grid before the box is ticked. If this flips the
                // tick, SerialNochk_CheckedChanged runs after column 14 already has the new
                // width, so its copy-back from the grid keeps the typed value.
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[14].Visible = true;
                // Val keeps the sign and any fraction, so "-5" gives -5 and "120.4" gives 120.
                // Values below the column's minimum width are raised to that minimum.
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[14].Width = Math.Max(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[14].MinimumWidth, (int)Math.Round(Conversion.Val(WSnoTextBox.Text)));
                // When the box was already ticked, this assignment raises no CheckedChanged, so
                // typing a new width into a ticked box runs only the lines above.
                SerialNochk.Checked = true;
            }
        }

        /// <summary>
        /// Three-step tick handler like the one for column 14, applied to column 16 with a starting
        /// width of 100. Ticking with the box at "0" sets the box to "100", then to column 16's
        /// reported width, then shows the column at that width.
        /// </summary>
        private void DefLangChk_CheckedChanged(object sender, EventArgs e)
        {
            // A box holding "  " or "x1" reads as 0 here, because Val skips blanks and stops at
            // the first character that cannot be part of a number.
            if (Conversion.Val(WDefLangTextBox.Text) == 0d)
            {
                if (DefLangChk.Checked)
                    WDefLangTextBox.Text = Conversions.ToString(100);
                else
                {
                    WDefLangTextBox.Text = Conversions.ToString(0);
                }
            }

            // Reads the box again because the first step may have just changed it from "0" to
            // "100".
            if (Conversion.Val(WDefLangTextBox.Text) != 0d)
            {
                if (DefLangChk.Checked)
                    WDefLangTextBox.Text = Conversions.ToString(Conversion.Val(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[16].Width));
                else
                {
                    WDefLangTextBox.Text = Conversions.ToString(0);
                }
            }

            // A zero result hides column 16 and leaves its Width as it was.
            if (Conversion.Val(WDefLangTextBox.Text) == 0d)
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[16].Visible = false;
            else
            {
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[16].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[16].Width = (int)Math.Round(Conversion.Val(WDefLangTextBox.Text));
            }
        }

        /// <summary>
        /// Box handler for column 16. Any non-zero value shows the column and sets its width, and
        /// any zero value hides it; the tick follows the value in both cases.
        /// </summary>
        private void WDefLangTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WDefLangTextBox.Text) == 0d)
            {
                // Clearing the tick runs DefLangChk_CheckedChanged only when it was ticked before,
                // and that handler then writes "0" back into this box.
                DefLangChk.Checked = false;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[16].Visible = false;
            }
            else
            {
                DefLangChk.Checked = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[16].Visible = true;
                // Val keeps the fraction, and Math.Round rounds halves to the even integer, so
                // "12.5" gives 12 and "13.5" gives 14 before the MinimumWidth floor is applied.
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[16].Width = Math.Max(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[16].MinimumWidth, (int)Math.Round(Conversion.Val(WDefLangTextBox.Text)));
            }
        }

        /// <summary>
        /// Tick handler for column 17, built like the one for column 16. A zero box gets 100 when
        /// ticked. A non-zero box is replaced by the grid's width when ticked, or by "0" when
        /// unticked. The last step shows or hides the column from the result.
        /// </summary>
        private void ItemCodeChk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WItemCodeTextBox.Text) == 0d)
            {
                // The ticked default of 100 is written as text, so column 17 first gets its width
                // through WItemCodeTextBox_TextChanged.
                if (ItemCodeChk.Checked)
                    WItemCodeTextBox.Text = Conversions.ToString(100);
                else
                {
                    WItemCodeTextBox.Text = Conversions.ToString(0);
                }
            }

            // When unticked, this step always writes "0", so an unticked box never keeps a
            // non-zero number after this handler.
            if (Conversion.Val(WItemCodeTextBox.Text) != 0d)
            {
                if (ItemCodeChk.Checked)
                    WItemCodeTextBox.Text = Conversions.ToString(Conversion.Val(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[17].Width));
                else
                {
                    WItemCodeTextBox.Text = Conversions.ToString(0);
                }
            }

            // Example: with the box at "0", ticking ends here with text "100" and column 17
            // visible at width 100.
            if (Conversion.Val(WItemCodeTextBox.Text) == 0d)
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[17].Visible = false;
            else
            {
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[17].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[17].Width = (int)Math.Round(Conversion.Val(WItemCodeTextBox.Text));
            }
        }

        /// <summary>
        /// Box handler for column 17. Val skips spaces inside the number, so "1 20" gives a width
        /// of 120, and it reads only the leading number, so "90px" gives 90.
        /// </summary>
        private void WItemCodeTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WItemCodeTextBox.Text) == 0d)
            {
                ItemCodeChk.Checked = false;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[17].Visible = false;
            }
            else
            {
                ItemCodeChk.Checked = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[17].Visible = true;
                // "75.5" becomes 76 here, since Math.Round sends a half to the even neighbour.
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[17].Width = (int)Math.Round(Conversion.Val(WItemCodeTextBox.Text));
            }
        }

        /// <summary>
        /// Tick handler for column 18. Unticking while the box holds "150" skips the first step and
        /// writes "0" in the second, which hides column 18 through WBarCodeTextBox_TextChanged; the
        /// last step then hides it again.
        /// </summary>
        private void BarcodeChk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WBarCodeTextBox.Text) == 0d)
            {
                if (BarcodeChk.Checked)
                    WBarCodeTextBox.Text = Conversions.ToString(100);
                else
                {
                    WBarCodeTextBox.Text = Conversions.ToString(0);
                }
            }

            // After this step a ticked box holds column 18's own width, whatever number it held
            // before.
            if (Conversion.Val(WBarCodeTextBox.Text) != 0d)
            {
                if (BarcodeChk.Checked)
                    WBarCodeTextBox.Text = Conversions.ToString(Conversion.Val(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[18].Width));
                else
                {
                    WBarCodeTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WBarCodeTextBox.Text) == 0d)
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[18].Visible = false;
            else
            {
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[18].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[18].Width = (int)Math.Round(Conversion.Val(WBarCodeTextBox.Text));
            }
        }

        /// <summary>
        /// Box handler for column 18. A zero value unticks and hides, and anything else ticks,
        /// shows and resizes the column, in that order.
        /// </summary>
        private void WBarCodeTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WBarCodeTextBox.Text) == 0d)
            {
                BarcodeChk.Checked = false;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[18].Visible = false;
            }
            else
            {
                BarcodeChk.Checked = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[18].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[18].Width = (int)Math.Round(Conversion.Val(WBarCodeTextBox.Text));
            }
        }

        /// <summary>
        /// Tick handler for column 19. If the box already holds a number, say 70, while the tick is
        /// off, ticking skips the 100 default and replaces the 70 with the width column 19 already
        /// has.
        /// </summary>
        private void Modechk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WModeTextBox.Text) == 0d)
            {
                if (Modechk.Checked)
                    WModeTextBox.Text = Conversions.ToString(100);
                else
                {
                    WModeTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WModeTextBox.Text) != 0d)
            {
                if (Modechk.Checked)
                    WModeTextBox.Text = Conversions.ToString(Conversion.Val(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[19].Width));
                else
                {
                    WModeTextBox.Text = Conversions.ToString(0);
                }
            }

            // Zero hides column 19; any other value both shows it and writes the width, so a shown
            // column always gets the box's number.
            if (Conversion.Val(WModeTextBox.Text) == 0d)
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[19].Visible = false;
            else
            {
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[19].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[19].Width = (int)Math.Round(Conversion.Val(WModeTextBox.Text));
            }
        }

        /// <summary>
        /// Box handler for column 19. After each edit, a zero value leaves the tick off and the
        /// column hidden, and a non-zero value leaves the tick on and the column shown.
        /// </summary>
        private void WModeTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WModeTextBox.Text) == 0d)
            {
                Modechk.Checked = false;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[19].Visible = false;
            }
            else
            {
                Modechk.Checked = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[19].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[19].Width = (int)Math.Round(Conversion.Val(WModeTextBox.Text));
            }
        }

        /// <summary>
        /// Tick handler for column 20, following the same default, copy-back and apply steps as the
        /// handlers above.
        /// </summary>
        private void UnitChk_CheckedChanged(object sender, EventArgs e)
        {
            // Val always takes "." as the decimal point whatever the current culture, so "80,5"
            // reads as 80 and "80.5" as 80.5.
            if (Conversion.Val(WUnitTextBox.Text) == 0d)
            {
                if (UnitChk.Checked)
                    WUnitTextBox.Text = Conversions.ToString(100);
                else
                {
                    WUnitTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WUnitTextBox.Text) != 0d)
            {
                if (UnitChk.Checked)
                    WUnitTextBox.Text = Conversions.ToString(Conversion.Val(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[20].Width));
                else
                {
                    WUnitTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WUnitTextBox.Text) == 0d)
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[20].Visible = false;
            else
            {
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[20].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[20].Width = (int)Math.Round(Conversion.Val(WUnitTextBox.Text));
            }
        }

        /// <summary>
        /// Box handler for column 20; each edit is read again from the start of the text, so the
        /// column follows the whole current entry, not just the last key.
        /// </summary>
        private void WUnitTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WUnitTextBox.Text) == 0d)
            {
                UnitChk.Checked = false;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[20].Visible = false;
            }
            else
            {
                UnitChk.Checked = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[20].Visible = true;
                // "80.5" becomes 80 here, because Math.Round sends halves to the even integer.
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[20].Width = (int)Math.Round(Conversion.Val(WUnitTextBox.Text));
            }
        }

        /// <summary>
        /// Tick handler for column 21. Ticking from a blank box goes through "" to "100", then to
        /// column 21's reported width, ending with the column shown.
        /// </summary>
        private void CategoryChk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WCategoryTextBox.Text) == 0d)
            {
                if (CategoryChk.Checked)
                    WCategoryTextBox.Text = Conversions.ToString(100);
                else
                {
                    WCategoryTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WCategoryTextBox.Text) != 0d)
            {
                if (CategoryChk.Checked)
                    WCategoryTextBox.Text = Conversions.ToString(Conversion.Val(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[21].Width));
                else
                {
                    WCategoryTextBox.Text = Conversions.ToString(0);
                }
            }

            // Both the ticked and unticked paths reach this step, so it is the one place where
            // column 21's visibility is settled after a tick change.
            if (Conversion.Val(WCategoryTextBox.Text) == 0d)
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[21].Visible = false;
            else
            {
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[21].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[21].Width = (int)Math.Round(Conversion.Val(WCategoryTextBox.Text));
            }
        }

        /// <summary>
        /// Box handler for column 21; zero unticks and hides the column, and non-zero ticks, shows
        /// and sizes it.
        /// </summary>
        private void WCategoryTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WCategoryTextBox.Text) == 0d)
            {
                CategoryChk.Checked = false;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[21].Visible = false;
            }
            else
            {
                CategoryChk.Checked = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[21].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[21].Width = (int)Math.Round(Conversion.Val(WCategoryTextBox.Text));
            }
        }

        /// <summary>
        /// Tick handler for column 22, with the same three steps and the same starting width of 100
        /// as the other item columns.
        /// </summary>
        private void ManufacurerChk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WManufacurerTextBox.Text) == 0d)
            {
                if (ManufacurerChk.Checked)
                    WManufacurerTextBox.Text = Conversions.ToString(100);
                else
                {
                    WManufacurerTextBox.Text = Conversions.ToString(0);
                }
            }

            // The box may have just been set to "100" by the first step, so this reads it again
            // instead of reusing the earlier result.
            if (Conversion.Val(WManufacurerTextBox.Text) != 0d)
            {
                if (ManufacurerChk.Checked)
                    WManufacurerTextBox.Text = Conversions.ToString(Conversion.Val(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[22].Width));
                else
                {
                    WManufacurerTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WManufacurerTextBox.Text) == 0d)
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[22].Visible = false;
            else
            {
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[22].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[22].Width = (int)Math.Round(Conversion.Val(WManufacurerTextBox.Text));
            }
        }

        /// <summary>
        /// Box handler for column 22. A box holding "0" or nothing readable leaves the column
        /// hidden and the tick off.
        /// </summary>
        private void WManufacurerTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WManufacurerTextBox.Text) == 0d)
            {
                ManufacurerChk.Checked = false;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[22].Visible = false;
            }
            else
            {
                ManufacurerChk.Checked = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[22].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[22].Width = (int)Math.Round(Conversion.Val(WManufacurerTextBox.Text));
            }
        }

        /// <summary>
        /// Tick handler for column 23. Each of the three checks re-reads WRackTextBox.Text rather
        /// than keeping a local value, because each assignment before it runs
        /// WRackTextBox_TextChanged, which can change column 23 first.
        /// </summary>
        private void RackChk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WRackTextBox.Text) == 0d)
            {
                if (RackChk.Checked)
                    WRackTextBox.Text = Conversions.ToString(100);
                else
                {
                    WRackTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WRackTextBox.Text) != 0d)
            {
                if (RackChk.Checked)
                    WRackTextBox.Text = Conversions.ToString(Conversion.Val(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[23].Width));
                else
                {
                    WRackTextBox.Text = Conversions.ToString(0);
                }
            }

            // Ends with column 23 hidden for "0" and shown at the box's width otherwise.
            if (Conversion.Val(WRackTextBox.Text) == 0d)
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[23].Visible = false;
            else
            {
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[23].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[23].Width = (int)Math.Round(Conversion.Val(WRackTextBox.Text));
            }
        }

        /// <summary>
        /// Box handler for column 23; each non-zero edit writes Visible and then Width, each zero
        /// edit only hides.
        /// </summary>
        private void WRackTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WRackTextBox.Text) == 0d)
            {
                RackChk.Checked = false;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[23].Visible = false;
            }
            else
            {
                RackChk.Checked = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[23].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[23].Width = (int)Math.Round(Conversion.Val(WRackTextBox.Text));
            }
        }

        /// <summary>
        /// Tick handler for column 24; unticking always leaves the box at "0" and column 24 hidden,
        /// whatever width was typed before.
        /// </summary>
        private void BatchChk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WBatchCodeTextBox.Text) == 0d)
            {
                if (BatchChk.Checked)
                    WBatchCodeTextBox.Text = Conversions.ToString(100);
                else
                {
                    WBatchCodeTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WBatchCodeTextBox.Text) != 0d)
            {
                if (BatchChk.Checked)
                    WBatchCodeTextBox.Text = Conversions.ToString(Conversion.Val(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[24].Width));
                else
                {
                    WBatchCodeTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WBatchCodeTextBox.Text) == 0d)
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[24].Visible = false;
            else
            {
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[24].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[24].Width = (int)Math.Round(Conversion.Val(WBatchCodeTextBox.Text));
            }
        }

        /// <summary>
        /// Box handler for column 24.
        /// </summary>
        private void WBatchCodeTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WBatchCodeTextBox.Text) == 0d)
            {
                // Unticking runs BatchChk_CheckedChanged only when the box was ticked; that
                // handler then writes "0", so a cleared box ends showing "0".
                BatchChk.Checked = false;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[24].Visible = false;
            }
            else
            {
                BatchChk.Checked = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[24].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[24].Width = (int)Math.Round(Conversion.Val(WBatchCodeTextBox.Text));
            }
        }

        /// <summary>
        /// Tick handler for column 25. Ticking from a blank box: Val("") is 0, so the box gets
        /// "100"; the text handler shows column 25 at 100; the second step copies "100" back from
        /// the grid, and the last step keeps the width at 100.
        /// </summary>
        private void ExpiryChk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WExpDateTextBox.Text) == 0d)
            {
                if (ExpiryChk.Checked)
                    WExpDateTextBox.Text = Conversions.ToString(100);
                else
                {
                    WExpDateTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WExpDateTextBox.Text) != 0d)
            {
                if (ExpiryChk.Checked)
                    WExpDateTextBox.Text = Conversions.ToString(Conversion.Val(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[25].Width));
                else
                {
                    WExpDateTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WExpDateTextBox.Text) == 0d)
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[25].Visible = false;
            else
            {
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[25].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[25].Width = (int)Math.Round(Conversion.Val(WExpDateTextBox.Text));
            }
        }

        /// <summary>
        /// Box handler for column 25; the tick, the column's Visible flag and its Width are all
        /// driven from the one Val reading of the box.
        /// </summary>
        private void WExpDateTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WExpDateTextBox.Text) == 0d)
            {
                ExpiryChk.Checked = false;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[25].Visible = false;
            }
            else
            {
                ExpiryChk.Checked = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[25].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[25].Width = (int)Math.Round(Conversion.Val(WExpDateTextBox.Text));
            }
        }

        /// <summary>
        /// Tick handler for column 26, with the same three steps as the other item columns and a
        /// ticked default of 100.
        /// </summary>
        private void TaxClassChk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WTaxClassTextBox.Text) == 0d)
            {
                if (TaxClassChk.Checked)
                    WTaxClassTextBox.Text = Conversions.ToString(100);
                else
                {
                    WTaxClassTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WTaxClassTextBox.Text) != 0d)
            {
                if (TaxClassChk.Checked)
                    WTaxClassTextBox.Text = Conversions.ToString(Conversion.Val(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[26].Width));
                else
                {
                    WTaxClassTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WTaxClassTextBox.Text) == 0d)
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[26].Visible = false;
            else
            {
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[26].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[26].Width = (int)Math.Round(Conversion.Val(WTaxClassTextBox.Text));
            }
        }

        /// <summary>
        /// Box handler for column 26; a value such as "0.4" is not zero for Val, so it ticks and
        /// shows the column, and only then is it rounded to 0 for Width.
        /// </summary>
        private void WTaxClassTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WTaxClassTextBox.Text) == 0d)
            {
                TaxClassChk.Checked = false;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[26].Visible = false;
            }
            else
            {
                TaxClassChk.Checked = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[26].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[26].Width = (int)Math.Round(Conversion.Val(WTaxClassTextBox.Text));
            }
        }

        /// <summary>
        /// Tick handler for column 28; the Qty pair writes to index 28, where the other item pairs
        /// above use 16 to 26, and otherwise follows the same steps with a default of 100.
        /// </summary>
        private void QtyChk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WQtyTextBox.Text) == 0d)
            {
                if (QtyChk.Checked)
                    WQtyTextBox.Text = Conversions.ToString(100);
                else
                {
                    WQtyTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WQtyTextBox.Text) != 0d)
            {
                if (QtyChk.Checked)
                    WQtyTextBox.Text = Conversions.ToString(Conversion.Val(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[28].Width));
                else
                {
                    WQtyTextBox.Text = Conversions.ToString(0);
                }
            }

            if (Conversion.Val(WQtyTextBox.Text) == 0d)
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[28].Visible = false;
            else
            {
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[28].Visible = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[28].Width = (int)Math.Round(Conversion.Val(WQtyTextBox.Text));
            }
        }

        /// <summary>
        /// Box handler for column 28. Zero unticks and hides the column; any other value ticks and
        /// shows it and sets its width with a MinimumWidth floor, as for columns 14 and 16.
        /// </summary>
        private void WQtyTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WQtyTextBox.Text) == 0d)
            {
                QtyChk.Checked = false;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[28].Visible = false;
            }
            else
            {
                QtyChk.Checked = true;
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[28].Visible = true;
                // Example: with MinimumWidth 20, an entry of "3" gives 20 and "150" gives 150.
                My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[28].Width = Math.Max(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[28].MinimumWidth, (int)Math.Round(Conversion.Val(WQtyTextBox.Text)));
            }
        }
    }
}
