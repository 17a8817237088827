/*
 * Keeps pairs of controls on this form, a checkbox and a width textbox, in step with one column
 * each of MainTransaction2's TransactionsTBLDataGridView: columns 43 to 49 and 64 to 69. A textbox
 * value of zero hides its column and unticks its checkbox. Any nonzero value shows the column,
 * ticks the checkbox and becomes the column width in pixels. Each CheckedChanged handler does its
 * work by rewriting its textbox: it seeds 100 when ticked over an empty or zero box, copies back
 * the grid's width when ticked, and writes 0 when unticked. The two handlers of a pair can
 * therefore re-enter each other, because each one assigns to the other's control.
 */
using DordaFen.My;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class TransactionsColumnWidthSettings : Form
    {
        /// <summary>
        /// Conversion.Val reads only the leading number of the text and returns 0 for empty or
        /// non-numeric text. So "", "abc" and "0" all hide column 43, while "120px" gives a width
        /// of 120.
        /// </summary>
        private void WCESSPerTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WCESSPerTextBox.Text) == 0d)
            {
                cessperchk.Checked = false;
                // Columns are addressed by position, so inserting, removing or reordering grid
                // columns shifts which column each pair controls. An index past the last column
                // makes this indexer throw.
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[43].Visible = false;
            }
            else
            {
                // Setting Checked raises CheckedChanged only when the value actually changes. Any
                // handler attached to that event runs right here, before the width below is
                // applied.
                cessperchk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[43].Visible = true;
                // Math.Round uses banker's rounding here, so "12.5" gives 12 and "13.5" gives 14.
                // DataGridViewColumn.Width rejects values below the column's MinimumWidth, so a
                // text such as "-5" makes this assignment throw.
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[43].Width = (int)Math.Round(Conversion.Val(WCESSPerTextBox.Text));
            }
        }

        /// <summary>
        /// Works in three sequential steps on WCESSAmtTextBox, then on column 44. For example,
        /// ticking over an empty box: step one writes "100", step two sees 100 and replaces it with
        /// column 44's current width, and step three shows the column at that width. Unticking over
        /// "120": step one is skipped, step two writes "0", and step three hides the column.
        /// </summary>
        private void CessAmtchk_CheckedChanged(object sender, EventArgs e)
        {
            // Empty, non-numeric and zero text all count as zero here. Ticking therefore always
            // starts from at least 100 rather than leaving the column visible with no usable
            // width.
            if (Conversion.Val(WCESSAmtTextBox.Text) == 0d)
            {
                if (CessAmtchk.Checked)
                    WCESSAmtTextBox.Text = Conversions.ToString(100);
                else
                    WCESSAmtTextBox.Text = Conversions.ToString(0);
            }

            // This is a separate if, not an else. A zero that the first block has just turned into
            // "100" is seen as nonzero here within the same call.
            if (Conversion.Val(WCESSAmtTextBox.Text) != 0d)
            {
                if (CessAmtchk.Checked)
                    WCESSAmtTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[44].Width));
                else
                    WCESSAmtTextBox.Text = Conversions.ToString(0);
            }

            // Repeats the visibility and width work of WCESSAmtTextBox_TextChanged. Column 44
            // therefore ends in the state the final text describes, whether or not that
            // TextChanged handler ran during the assignments above.
            if (Conversion.Val(WCESSAmtTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[44].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[44].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[44].Width = (int)Math.Round(Conversion.Val(WCESSAmtTextBox.Text));
            }
        }

        /// <summary>
        /// If CessAmtchk_CheckedChanged is attached to CessAmtchk, moving the box from zero to
        /// nonzero re-enters it at the Checked assignment. Trace for typing "8" into an empty box
        /// while column 44 is 100 wide: Checked flips to true, the nested handler sees 8 and
        /// overwrites the text with "100", and this handler then applies Val of the current text,
        /// 100.
        /// </summary>
        private void WCESSAmtTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WCESSAmtTextBox.Text) == 0d)
            {
                // Going from nonzero to zero flips Checked to false. An attached CheckedChanged
                // handler then writes "0" again, which leaves the text unchanged before the column
                // is hidden below.
                CessAmtchk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[44].Visible = false;
            }
            else
            {
                CessAmtchk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[44].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[44].Width = (int)Math.Round(Conversion.Val(WCESSAmtTextBox.Text));
            }
        }

        /// <summary>
        /// Same three steps as CessAmtchk_CheckedChanged, bound to WGrandTotalTextBox and column
        /// 45. The final if re-reads the text, because the two blocks above may each have replaced
        /// it.
        /// </summary>
        private void totexclchk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WGrandTotalTextBox.Text) == 0d)
            {
                if (totexclchk.Checked)
                    WGrandTotalTextBox.Text = Conversions.ToString(100);
                else
                    WGrandTotalTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WGrandTotalTextBox.Text) != 0d)
            {
                if (totexclchk.Checked)
                    WGrandTotalTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[45].Width));
                else
                    WGrandTotalTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WGrandTotalTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[45].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[45].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[45].Width = (int)Math.Round(Conversion.Val(WGrandTotalTextBox.Text));
            }
        }

        /// <summary>
        /// The rounded value of the text becomes column 45's width, so "85.4" gives 85 and "85.6"
        /// gives 86. Any value that parses to zero hides the column instead.
        /// </summary>
        private void WGrandTotalTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WGrandTotalTextBox.Text) == 0d)
            {
                totexclchk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[45].Visible = false;
            }
            else
            {
                totexclchk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[45].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[45].Width = (int)Math.Round(Conversion.Val(WGrandTotalTextBox.Text));
            }
        }

        /// <summary>
        /// When totaldischk is unticked, both blocks end with the text "0": the first writes it for
        /// a zero box and the second for a nonzero one. Unticking therefore always hides column 46,
        /// whatever the box held.
        /// </summary>
        private void totaldischk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WDiscTotalTextBox.Text) == 0d)
            {
                if (totaldischk.Checked)
                    WDiscTotalTextBox.Text = Conversions.ToString(100);
                else
                    WDiscTotalTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WDiscTotalTextBox.Text) != 0d)
            {
                if (totaldischk.Checked)
                    WDiscTotalTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[46].Width));
                else
                    WDiscTotalTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WDiscTotalTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[46].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[46].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[46].Width = (int)Math.Round(Conversion.Val(WDiscTotalTextBox.Text));
            }
        }

        /// <summary>
        /// Hiding only clears Visible and leaves column 46's Width as it was. The Width is written
        /// only on the nonzero path.
        /// </summary>
        private void WDiscTotalTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WDiscTotalTextBox.Text) == 0d)
            {
                totaldischk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[46].Visible = false;
            }
            else
            {
                totaldischk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[46].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[46].Width = (int)Math.Round(Conversion.Val(WDiscTotalTextBox.Text));
            }
        }

        /// <summary>
        /// Ticking totaltaxablechk while the box holds non-numeric text such as "abc" counts as
        /// zero. That text is replaced by "100" before column 47 is shown.
        /// </summary>
        private void totaltaxablechk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WTaxableTotalTextBox.Text) == 0d)
            {
                if (totaltaxablechk.Checked)
                    WTaxableTotalTextBox.Text = Conversions.ToString(100);
                else
                    WTaxableTotalTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WTaxableTotalTextBox.Text) != 0d)
            {
                if (totaltaxablechk.Checked)
                    WTaxableTotalTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[47].Width));
                else
                    WTaxableTotalTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WTaxableTotalTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[47].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[47].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[47].Width = (int)Math.Round(Conversion.Val(WTaxableTotalTextBox.Text));
            }
        }

        /// <summary>
        /// Val skips spaces and tabs anywhere in the text, so "1 20" gives a width of 120 for
        /// column 47 and a blank-only box hides it.
        /// </summary>
        private void WTaxableTotalTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WTaxableTotalTextBox.Text) == 0d)
            {
                totaltaxablechk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[47].Visible = false;
            }
            else
            {
                totaltaxablechk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[47].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[47].Width = (int)Math.Round(Conversion.Val(WTaxableTotalTextBox.Text));
            }
        }

        /// <summary>
        /// Same sequence for column 48. The order of the three ifs matters: moving the seeding step
        /// after the copy step would leave a freshly ticked zero box at "100" without first reading
        /// the grid width.
        /// </summary>
        private void taxchk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WTaxTotalTextBox.Text) == 0d)
            {
                if (taxchk.Checked)
                    WTaxTotalTextBox.Text = Conversions.ToString(100);
                else
                    WTaxTotalTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WTaxTotalTextBox.Text) != 0d)
            {
                if (taxchk.Checked)
                    WTaxTotalTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[48].Width));
                else
                    WTaxTotalTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WTaxTotalTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[48].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[48].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[48].Width = (int)Math.Round(Conversion.Val(WTaxTotalTextBox.Text));
            }
        }

        /// <summary>
        /// Val also accepts "&amp;H" and "&amp;O" prefixes, so "&amp;H64" gives a width of 100 for
        /// column 48. Leading digits before any other character are used, so "48abc" gives 48.
        /// </summary>
        private void WTaxTotalTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WTaxTotalTextBox.Text) == 0d)
            {
                taxchk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[48].Visible = false;
            }
            else
            {
                taxchk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[48].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[48].Width = (int)Math.Round(Conversion.Val(WTaxTotalTextBox.Text));
            }
        }

        /// <summary>
        /// Drives WNetAmtTextBox and column 49 with the same seed, copy and apply steps. Unticking
        /// ends with "0" in the box and the column hidden.
        /// </summary>
        private void totalinclchk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WNetAmtTextBox.Text) == 0d)
            {
                if (totalinclchk.Checked)
                    WNetAmtTextBox.Text = Conversions.ToString(100);
                else
                    WNetAmtTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WNetAmtTextBox.Text) != 0d)
            {
                if (totalinclchk.Checked)
                    WNetAmtTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[49].Width));
                else
                    WNetAmtTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WNetAmtTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[49].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[49].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[49].Width = (int)Math.Round(Conversion.Val(WNetAmtTextBox.Text));
            }
        }

        /// <summary>
        /// Keeps totalinclchk ticked exactly while the box parses to nonzero. A negative entry such
        /// as "-1" still counts as nonzero here and is passed on as the width of column 49.
        /// </summary>
        private void WNetAmtTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WNetAmtTextBox.Text) == 0d)
            {
                totalinclchk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[49].Visible = false;
            }
            else
            {
                totalinclchk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[49].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[49].Width = (int)Math.Round(Conversion.Val(WNetAmtTextBox.Text));
            }
        }

        /// <summary>
        /// Indexes jump from 49 to 64 at this point. Column 64 follows the same rules as the
        /// earlier pairs, driven by itemdeschk and WItemDescriptionTextBox.
        /// </summary>
        private void itemdeschk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WItemDescriptionTextBox.Text) == 0d)
            {
                if (itemdeschk.Checked)
                    WItemDescriptionTextBox.Text = Conversions.ToString(100);
                else
                    WItemDescriptionTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WItemDescriptionTextBox.Text) != 0d)
            {
                if (itemdeschk.Checked)
                    WItemDescriptionTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[64].Width));
                else
                    WItemDescriptionTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WItemDescriptionTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[64].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[64].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[64].Width = (int)Math.Round(Conversion.Val(WItemDescriptionTextBox.Text));
            }
        }

        /// <summary>
        /// Column 64's visibility follows the parsed text alone, so "0.4" still counts as nonzero
        /// and shows the column. Math.Round then turns 0.4 into a width of 0, which is below any
        /// positive MinimumWidth.
        /// </summary>
        private void WItemDescriptionTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WItemDescriptionTextBox.Text) == 0d)
            {
                itemdeschk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[64].Visible = false;
            }
            else
            {
                itemdeschk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[64].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[64].Width = (int)Math.Round(Conversion.Val(WItemDescriptionTextBox.Text));
            }
        }

        /// <summary>
        /// Same three steps for column 65 through importingrefchk and WImportingReferenceTextBox.
        /// The seed value of 100 is used only when the box parses to zero at the moment of the
        /// tick.
        /// </summary>
        private void importingrefchk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WImportingReferenceTextBox.Text) == 0d)
            {
                if (importingrefchk.Checked)
                    WImportingReferenceTextBox.Text = Conversions.ToString(100);
                else
                    WImportingReferenceTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WImportingReferenceTextBox.Text) != 0d)
            {
                if (importingrefchk.Checked)
                    WImportingReferenceTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[65].Width));
                else
                    WImportingReferenceTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WImportingReferenceTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[65].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[65].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[65].Width = (int)Math.Round(Conversion.Val(WImportingReferenceTextBox.Text));
            }
        }

        /// <summary>
        /// Column 65 mirrors the box on each text change. Setting importingrefchk to the value it
        /// already has raises no CheckedChanged, so steady typing of nonzero digits does not
        /// re-enter the checkbox handler.
        /// </summary>
        private void WImportingReferenceTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WImportingReferenceTextBox.Text) == 0d)
            {
                importingrefchk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[65].Visible = false;
            }
            else
            {
                importingrefchk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[65].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[65].Width = (int)Math.Round(Conversion.Val(WImportingReferenceTextBox.Text));
            }
        }

        /// <summary>
        /// For column 66, driven by partyitemrefchk and WPartyItemReferenceTextBox. Steps one and
        /// two may both write the text in one call: first "100", then the grid width.
        /// </summary>
        private void partyitemrefchk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WPartyItemReferenceTextBox.Text) == 0d)
            {
                if (partyitemrefchk.Checked)
                    WPartyItemReferenceTextBox.Text = Conversions.ToString(100);
                else
                    WPartyItemReferenceTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WPartyItemReferenceTextBox.Text) != 0d)
            {
                if (partyitemrefchk.Checked)
                    WPartyItemReferenceTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[66].Width));
                else
                    WPartyItemReferenceTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WPartyItemReferenceTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[66].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[66].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[66].Width = (int)Math.Round(Conversion.Val(WPartyItemReferenceTextBox.Text));
            }
        }

        /// <summary>
        /// Column 66 is shown and sized only on the nonzero path. A zero leaves its last Width in
        /// place while it is hidden.
        /// </summary>
        private void WPartyItemReferenceTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WPartyItemReferenceTextBox.Text) == 0d)
            {
                partyitemrefchk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[66].Visible = false;
            }
            else
            {
                partyitemrefchk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[66].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[66].Width = (int)Math.Round(Conversion.Val(WPartyItemReferenceTextBox.Text));
            }
        }

        /// <summary>
        /// For column 67 via waranntychk and WWarrantyTextBox. Whatever the starting text, the box
        /// ends with either "0" or the grid width as text after this handler runs.
        /// </summary>
        private void waranntychk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WWarrantyTextBox.Text) == 0d)
            {
                if (waranntychk.Checked)
                    WWarrantyTextBox.Text = Conversions.ToString(100);
                else
                    WWarrantyTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WWarrantyTextBox.Text) != 0d)
            {
                if (waranntychk.Checked)
                    WWarrantyTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[67].Width));
                else
                    WWarrantyTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WWarrantyTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[67].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[67].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[67].Width = (int)Math.Round(Conversion.Val(WWarrantyTextBox.Text));
            }
        }

        /// <summary>
        /// Rounded width for column 67, for example "99.5" gives 100 and "98.5" gives 98 under
        /// banker's rounding.
        /// </summary>
        private void WWarrantyTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WWarrantyTextBox.Text) == 0d)
            {
                waranntychk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[67].Visible = false;
            }
            else
            {
                waranntychk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[67].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[67].Width = (int)Math.Round(Conversion.Val(WWarrantyTextBox.Text));
            }
        }

        /// <summary>
        /// Same pattern for column 68 with contryoforiginchk and WCountryOfOriginTextBox. The
        /// visibility of column 68 after a click depends only on the final text, not directly on
        /// Checked.
        /// </summary>
        private void contryoforiginchk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WCountryOfOriginTextBox.Text) == 0d)
            {
                if (contryoforiginchk.Checked)
                    WCountryOfOriginTextBox.Text = Conversions.ToString(100);
                else
                    WCountryOfOriginTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WCountryOfOriginTextBox.Text) != 0d)
            {
                if (contryoforiginchk.Checked)
                    WCountryOfOriginTextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[68].Width));
                else
                    WCountryOfOriginTextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WCountryOfOriginTextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[68].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[68].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[68].Width = (int)Math.Round(Conversion.Val(WCountryOfOriginTextBox.Text));
            }
        }

        /// <summary>
        /// Keeps contryoforiginchk and column 68 in step with the parsed box value. Zero hides and
        /// unticks; nonzero ticks, shows and sizes the column.
        /// </summary>
        private void WCountryOfOriginTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WCountryOfOriginTextBox.Text) == 0d)
            {
                contryoforiginchk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[68].Visible = false;
            }
            else
            {
                contryoforiginchk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[68].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[68].Width = (int)Math.Round(Conversion.Val(WCountryOfOriginTextBox.Text));
            }
        }

        /// <summary>
        /// Last pair, for column 69 via custom1chk and WCustomize1TextBox. Like the others, the
        /// text is seeded with 100 when ticked over zero and forced to "0" when unticked.
        /// </summary>
        private void custom1chk_CheckedChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WCustomize1TextBox.Text) == 0d)
            {
                if (custom1chk.Checked)
                    WCustomize1TextBox.Text = Conversions.ToString(100);
                else
                    WCustomize1TextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WCustomize1TextBox.Text) != 0d)
            {
                if (custom1chk.Checked)
                    WCustomize1TextBox.Text = Conversions.ToString(Conversion.Val(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[69].Width));
                else
                    WCustomize1TextBox.Text = Conversions.ToString(0);
            }

            if (Conversion.Val(WCustomize1TextBox.Text) == 0d)
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[69].Visible = false;
            else
            {
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[69].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[69].Width = (int)Math.Round(Conversion.Val(WCustomize1TextBox.Text));
            }
        }

        /// <summary>
        /// Column 69 follows the box on each text change. A text that parses to zero, including "",
        /// hides the column and unticks custom1chk.
        /// </summary>
        private void WCustomize1TextBox_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(WCustomize1TextBox.Text) == 0d)
            {
                custom1chk.Checked = false;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[69].Visible = false;
            }
            else
            {
                custom1chk.Checked = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[69].Visible = true;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[69].Width = (int)Math.Round(Conversion.Val(WCustomize1TextBox.Text));
            }
        }
    }
}
