/*
 * Handlers for an item-entry form that suggest a barcode, trim text fields, load ledger heads by a
 * typed type and keep second-unit prices in proportion to bigger-unit prices. The barcode is
 * either a prefix plus the next serial number or the item name, depending on a status textbox. The
 * four TextChanged handlers share one rule: each rewrites all four second-unit fields from the
 * bigger-unit values scaled by Qty2nd/QtyBigger. Numbers are parsed with Conversion.Val, which
 * reads the leading numeric part of the text, so non-numeric text counts as zero instead of
 * throwing.
 */
#pragma warning disable CS0108
namespace DordaFen
{
    using System;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System.Windows.Forms;

    public partial class NewItemFrm : Form
    {
        private void RefreshBarcode_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // The comparison is exact and case-sensitive, so any status other than "Enable" falls
            // back to using the item name.
            if (BarcodeStatusTextBox.Text == "Enable")
            {
                // The adapter's connection string is copied from Form1's DTConText textbox before
                // filling, so the fill runs against whatever database that textbox names.
                SerialsTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                SerialsTBLTableAdapter.Fill(DordaFenDBDataSet.SerialsTBL);
                // The next number comes from BarcodeStaringTextBox, not from table rows. For
                // example, "1000" gives Val 1000 + 1 = 1001, and prefix "IT" yields "IT1001". A
                // blank or non-numeric start gives Val 0, so the suffix is "1".
                var I = Conversions.ToString(Conversion.Val(BarcodeStaringTextBox.Text) + 1d);
                BarCodeTxt.Text = BarcodePrefixTextBox.Text + I;
            }
            else
            {
                // When barcodes are disabled, the item name is copied as the barcode unchanged.
                BarCodeTxt.Text = ItemNameTxt.Text;
            }
        }
        private void FillByLedLedgerTypeToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                // Rows are filtered by the raw toolstrip text. Any exception is reported in a
                // message box and not rethrown.
                LedgerHeadTblTableAdapter.FillByLedLedgerType(DordaFenDBDataSet.LedgerHeadTbl, LedLedgerTypeToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }
        private void ItemNameDefLangTxt_LostFocus(object sender, EventArgs e)
        {
            // Trimming on focus loss removes leading and trailing whitespace before the value is
            // used elsewhere.
            ItemNameDefLangTxt.Text = ItemNameDefLangTxt.Text.Trim();
        }
        private void BarCodeTxt_LostFocus(object sender, EventArgs e)
        {
            BarCodeTxt.Text = BarCodeTxt.Text.Trim();
        }

        private void CostBigger_TextChanged(object sender, EventArgs e)
        {
            // Recomputes only when a smaller quantity is entered and the bigger quantity is not
            // zero. All four derived fields are rewritten whenever any one bigger-unit value changes.
            if (Qty2nd.Text != "" && Conversion.Val(QtyBigger.Text) != 0d)
            {
                // The division happens before the multiplication. For example, CostBigger 120,
                // QtyBigger 12 and Qty2nd 1 give 120 / 12 * 1 = 10. A non-empty but non-numeric
                // Qty2nd passes the check above and turns all four fields into "0".
                Cost2nd.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                RetailAmt2nd.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                WholeSale2nd.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                MRPPrice2nd.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
            }
        }

        /// <summary>
        /// Identical to CostBigger_TextChanged, so editing any bigger-unit price gives the same
        /// four results.
        /// </summary>
        private void RetailAmtBigger_TextChanged(object sender, EventArgs e)
        {
            if (Qty2nd.Text != "" && Conversion.Val(QtyBigger.Text) != 0d)
            {
                Cost2nd.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                RetailAmt2nd.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                WholeSale2nd.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                MRPPrice2nd.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
            }
        }

        /// <summary>
        /// Same recompute as CostBigger_TextChanged, triggered by the wholesale price.
        /// </summary>
        private void WholeSaleBigger_TextChanged(object sender, EventArgs e)
        {
            if (Qty2nd.Text != "" && Conversion.Val(QtyBigger.Text) != 0d)
            {
                Cost2nd.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                RetailAmt2nd.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                WholeSale2nd.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                MRPPrice2nd.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
            }
        }

        /// <summary>
        /// Same recompute as CostBigger_TextChanged, triggered by the MRP price.
        /// </summary>
        private void MRPPriceBigger_TextChanged(object sender, EventArgs e)
        {
            if (Qty2nd.Text != "" && Conversion.Val(QtyBigger.Text) != 0d)
            {
                Cost2nd.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                RetailAmt2nd.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                WholeSale2nd.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                MRPPrice2nd.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
            }
        }
    }
}
#pragma warning restore CS0108
