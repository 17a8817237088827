/*
 * Copies the current column widths of the two grids on MainTransaction2 into this settings form's
 * text boxes, then saves and closes the form. Every step tests one fixed column index: a visible
 * column gives its pixel width as text and a hidden one gives "0", so 0 in a box stands for
 * hidden. TransactionsTBLDataGridView feeds most boxes, and ItemHeadTblDataGridView feeds the
 * WSearch boxes. After all reads, the item search grid is hidden, pending edits are committed
 * through Validate and VoucherSettingTBLBindingSource.EndEdit, and TableAdapterManager.UpdateAll
 * writes DordaFenDBDataSet. The indexes are hard-coded, so the grids' Columns order must stay in
 * step with these numbers.
 */
namespace DordaFen
{
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.Windows.Forms;

    public partial class TransactionsColumnWidthSettings : Form
    {
        /// <summary>
        /// Handles the capture button. Each step reads one fixed column index from one of
        /// MainTransaction2's two grids and writes into its own text box, so no step depends on
        /// another. The listed order (14, 16 … 49, 64 … 101, then 50, 111, 10, 129 down to 123) has
        /// no effect on the result. If an index is beyond a grid's column count, Columns[] throws
        /// ArgumentOutOfRangeException. The boxes filled before that point keep their new values,
        /// and nothing is hidden, saved or closed.
        /// </summary>
        private void Button35_Click(object sender, EventArgs e)
        {
            // Every step below has this shape. MainTransaction2 comes from My.Forms, which returns
            // the form's default instance and creates one if none exists, so the widths read are
            // those of that instance. The column is looked up twice, once for Visible and once for
            // Width. Width is boxed and passed to Conversion.Val, which returns a Double.
            // Conversions.ToString turns that back into text, so a width of 120 gives "120".
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[14].Visible) this.WSnoTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[14].Width)); else {
                // A hidden column writes 0 instead of the width it still holds. A visible column's
                // Width cannot go below its MinimumWidth, which is at least 2, so a visible column
                // never writes 0, and 0 marks a hidden column only.
                this.WSnoTextBox.Text = Conversions.ToString(0);
            }
            // Index 15 is not read by any step, so no box here reflects that column.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[16].Visible) this.WDefLangTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[16].Width)); else {
                // Setting Text raises that box's TextChanged event when the new text differs from
                // the old, so any handler attached to a box runs during this step.
                this.WDefLangTextBox.Text = Conversions.ToString(0);
            }
            // Widths are whole pixels, so the Double from Conversion.Val has no fraction and the
            // text shows no decimal separator: 85 becomes "85", not "85.0".
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[17].Visible) this.WItemCodeTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[17].Width)); else {
                this.WItemCodeTextBox.Text = Conversions.ToString(0);
            }
            // Only Visible and Width are read. The header text, name and DisplayIndex play no
            // part, so a column the user dragged to another screen position is still found by its
            // index in Columns.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[18].Visible) this.WBarCodeTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[18].Width)); else {
                this.WBarCodeTextBox.Text = Conversions.ToString(0);
            }
            // Example: if column 19 is visible at 150 pixels, WModeTextBox gets "150". If that
            // column is hidden, the box gets "0" even though its Width may still be 150.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[19].Visible) this.WModeTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[19].Width)); else {
                this.WModeTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[20].Visible) this.WUnitTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[20].Width)); else {
                this.WUnitTextBox.Text = Conversions.ToString(0);
            }
            // Reading a width leaves the source grid unchanged. The only change this handler makes
            // to MainTransaction2 is hiding the item search grid after all reads.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[21].Visible) this.WCategoryTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[21].Width)); else {
                this.WCategoryTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[22].Visible) this.WManufacurerTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[22].Width)); else {
                this.WManufacurerTextBox.Text = Conversions.ToString(0);
            }
            // Each box is overwritten, not appended to, so pressing the button twice with an
            // unchanged grid gives the same text.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[23].Visible) this.WRackTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[23].Width)); else {
                this.WRackTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[24].Visible) this.WBatchCodeTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[24].Width)); else {
                this.WBatchCodeTextBox.Text = Conversions.ToString(0);
            }
            // Once column 25 is hidden, WExpDateTextBox shows "0" whatever width that column last
            // had, so the box no longer carries that width.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[25].Visible) this.WExpDateTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[25].Width)); else {
                this.WExpDateTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[26].Visible) this.WTaxClassTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[26].Width)); else {
                this.WTaxClassTextBox.Text = Conversions.ToString(0);
            }
            // Index 27 is skipped between 26 and 28, so this stretch covers 14, 16 through 26, and
            // then 28.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[28].Visible) this.WQtyTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[28].Width)); else {
                this.WQtyTextBox.Text = Conversions.ToString(0);
            }
            // Indexes 29 and 30 are skipped. From 31 the reads run without a gap up to 49.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[31].Visible) this.WRateTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[31].Width)); else {
                this.WRateTextBox.Text = Conversions.ToString(0);
            }
            // Nothing here checks or limits the number, so the box holds exactly what Width was at
            // the moment of the click.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[32].Visible) this.WDiscPerPerQtyTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[32].Width)); else {
                this.WDiscPerPerQtyTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[33].Visible) this.WDiscAmtPerQtyTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[33].Width)); else {
                this.WDiscAmtPerQtyTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[34].Visible) this.WTaxablePerQtyTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[34].Width)); else {
                this.WTaxablePerQtyTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[35].Visible) this.WTaxPerQtyTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[35].Width)); else {
                this.WTaxPerQtyTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[36].Visible) this.WWithTaxPerQtyTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[36].Width)); else {
                this.WWithTaxPerQtyTextBox.Text = Conversions.ToString(0);
            }
            // From 37 to 44 the boxes alternate between Per and Amt names on adjacent indexes.
            // Moving one column within the grid's Columns collection would make these boxes read a
            // neighbouring column.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[37].Visible) this.WSGSTPerTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[37].Width)); else {
                this.WSGSTPerTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[38].Visible) this.WSGSTAmtTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[38].Width)); else {
                this.WSGSTAmtTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[39].Visible) this.WCGSTPerTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[39].Width)); else {
                this.WCGSTPerTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[40].Visible) this.WCGSTAmtTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[40].Width)); else {
                this.WCGSTAmtTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[41].Visible) this.WIGSTPerTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[41].Width)); else {
                this.WIGSTPerTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[42].Visible) this.WIGSTAmtTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[42].Width)); else {
                this.WIGSTAmtTextBox.Text = Conversions.ToString(0);
            }
            // Between the Visible check and the Width read nothing else runs on the UI thread, so
            // both values describe the same state of the column.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[43].Visible) this.WCESSPerTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[43].Width)); else {
                this.WCESSPerTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[44].Visible) this.WCESSAmtTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[44].Width)); else {
                this.WCESSAmtTextBox.Text = Conversions.ToString(0);
            }
            // Indexes 45 to 49 are read in order. After 49 the list jumps to 64, and 50 and 56 are
            // read later, out of sequence.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[45].Visible) this.WGrandTotalTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[45].Width)); else {
                this.WGrandTotalTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[46].Visible) this.WDiscTotalTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[46].Width)); else {
                this.WDiscTotalTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[47].Visible) this.WTaxableTotalTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[47].Width)); else {
                this.WTaxableTotalTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[48].Visible) this.WTaxTotalTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[48].Width)); else {
                this.WTaxTotalTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[49].Visible) this.WNetAmtTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[49].Width)); else {
                this.WNetAmtTextBox.Text = Conversions.ToString(0);
            }
            // Indexes 64 to 71 form the next run without gaps.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[64].Visible) this.WItemDescriptionTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[64].Width)); else {
                this.WItemDescriptionTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[65].Visible) this.WImportingReferenceTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[65].Width)); else {
                this.WImportingReferenceTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[66].Visible) this.WPartyItemReferenceTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[66].Width)); else {
                this.WPartyItemReferenceTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[67].Visible) this.WWarrantyTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[67].Width)); else {
                this.WWarrantyTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[68].Visible) this.WCountryOfOriginTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[68].Width)); else {
                this.WCountryOfOriginTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[69].Visible) this.WCustomize1TextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[69].Width)); else {
                this.WCustomize1TextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[70].Visible) this.WCustomize2TextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[70].Width)); else {
                this.WCustomize2TextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[71].Visible) this.WCustomize3TextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[71].Width)); else {
                this.WCustomize3TextBox.Text = Conversions.ToString(0);
            }
            // Indexes 96 to 101 are read as three Per/Amt pairs on adjacent columns.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[96].Visible) this.WUpdRetailPricePerTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[96].Width)); else {
                this.WUpdRetailPricePerTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[97].Visible) this.WUpdRetailPriceAmtTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[97].Width)); else {
                this.WUpdRetailPriceAmtTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[98].Visible) this.WUpdWholesalePricePerTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[98].Width)); else {
                this.WUpdWholesalePricePerTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[99].Visible) this.WUpdWholesalePriceAmtTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[99].Width)); else {
                this.WUpdWholesalePriceAmtTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[100].Visible) this.WUpdMRPPerTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[100].Width)); else {
                this.WUpdMRPPerTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[101].Visible) this.WUpdMRPAmtTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[101].Width)); else {
                this.WUpdMRPAmtTextBox.Text = Conversions.ToString(0);
            }
            // Index 50 comes after 101 in the list. Its place changes nothing, since each step
            // stands alone.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[50].Visible) this.WCostRateTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[50].Width)); else {
                this.WCostRateTextBox.Text = Conversions.ToString(0);
            }
            // Indexes 111 and 112 are adjacent, and 113 to 115 are not read.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[111].Visible) this.WFreeQtyTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[111].Width)); else {
                this.WFreeQtyTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[112].Visible) this.WFreeAmtTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[112].Width)); else {
                this.WFreeAmtTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[116].Visible) this.WCostPlusTaxTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[116].Width)); else {
                this.WCostPlusTaxTextBox.Text = Conversions.ToString(0);
            }
            // Index 10 is the lowest index read from TransactionsTBLDataGridView.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[10].Visible) this.WEmployeeTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[10].Width)); else {
                this.WEmployeeTextBox.Text = Conversions.ToString(0);
            }
            // Indexes 56 and 76 are single reads outside the runs above.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[56].Visible) this.WLineDescriptionTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[56].Width)); else {
                this.WLineDescriptionTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[76].Visible) this.WStockLocationTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[76].Width)); else {
                this.WStockLocationTextBox.Text = Conversions.ToString(0);
            }
            // Index 129 is the highest one read from TransactionsTBLDataGridView. With 129 columns
            // or fewer this access throws, after the boxes above have already been filled.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[129].Visible) this.WPictureTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[129].Width)); else {
                this.WPictureTextBox.Text = Conversions.ToString(0);
            }
            // Indexes 127, 125 and 123 are read in descending order, and the even indexes between
            // them are skipped.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[127].Visible) this.WLandingCostTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[127].Width)); else {
                this.WLandingCostTextBox.Text = Conversions.ToString(0);
            }
            // Each of these three columns is tested for Visible on its own, so a hidden neighbour
            // does not change the value written here.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[125].Visible) this.WAverageCostTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[125].Width)); else {
                this.WAverageCostTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[123].Visible) this.WLastCostTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[123].Width)); else {
                this.WLastCostTextBox.Text = Conversions.ToString(0);
            }
            // From here the source is ItemHeadTblDataGridView on the same form, read with the same
            // rule of width when visible, 0 when hidden. It needs at least 15 columns because 14
            // is its highest index read.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[2].Visible) this.WSearchDefLangTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[2].Width)); else {
                this.WSearchDefLangTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[3].Visible) this.WSearchItemCodeTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[3].Width)); else {
                this.WSearchItemCodeTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[4].Visible) this.WSearchBarcodeTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[4].Width)); else {
                this.WSearchBarcodeTextBox.Text = Conversions.ToString(0);
            }
            // Indexes 5 to 10 of this grid are not read. Indexes 11 to 14 follow in order.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[11].Visible) this.WSearchCostTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[11].Width)); else {
                this.WSearchCostTextBox.Text = Conversions.ToString(0);
            }
            // Example: column 12 visible at 90 pixels writes "90" to WSearchRetailTextBox.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[12].Visible) this.WSearchRetailTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[12].Width)); else {
                this.WSearchRetailTextBox.Text = Conversions.ToString(0);
            }
            if (DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[13].Visible) this.WSearchWholeSaleTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[13].Width)); else {
                this.WSearchWholeSaleTextBox.Text = Conversions.ToString(0);
            }
            // This is the last read. If no index threw, every box has fresh text by this point.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[14].Visible) this.WSearchMRPTextBox.Text = Conversions.ToString(Conversion.Val((object)DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[14].Width)); else {
                this.WSearchMRPTextBox.Text = Conversions.ToString(0);
            }
            // This hides the item search grid on MainTransaction2, and it happens only after all
            // of that grid's column reads are done. The grid's Visible property is separate from
            // each column's Visible, so hiding the grid does not change the values already
            // written. Nothing in this handler shows the grid again.
            DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Visible = false;
            // Validate runs validation for the control that has focus. A value still being typed
            // there goes through validation, and any data binding push, before EndEdit runs.
            this.Validate();
            // EndEdit applies the pending edit on the binding source's current item to its
            // underlying data. An edit left pending there is not yet a row change for UpdateAll to
            // write.
            this.VoucherSettingTBLBindingSource.EndEdit();
            // UpdateAll runs every table adapter the manager holds against DordaFenDBDataSet. Any
            // other pending change in that DataSet is saved at the same time, not only these
            // widths. There is no try/catch. If the database update throws, the exception leaves
            // this handler before Close, so the form stays open with the edited values.
            this.TableAdapterManager.UpdateAll(this.DordaFenDBDataSet);
            // Close raises FormClosing. If a handler cancels it, the form stays open even though
            // the save has already succeeded.
            this.Close();
        }
    }
}
