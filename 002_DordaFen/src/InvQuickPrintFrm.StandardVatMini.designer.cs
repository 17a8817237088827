using System;
using System.Data.SqlClient;
using System.Data.OleDb;
using System.Drawing;
using System.Windows.Forms;
using System.Collections.Generic;
using System.ComponentModel;
using Microsoft.VisualBasic;
using System.Drawing.Printing;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class InvQuickPrintFrm : Form
    {
        private void Standard_VAT_Mini_1()
        {
            var Poster = RichTextBox1;
            Poster.Clear();
            Poster.SelectionAlignment = HorizontalAlignment.Center;
            Poster.SelectionFont = new Font("Consolas", 13f, FontStyle.Bold);
            Poster.AppendText(DordaFen.My.MyProject.Forms.MdiMainFrm.ComNameTextBox.Text + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Center;
            Poster.SelectionFont = new Font("Consolas", 8f, FontStyle.Regular);
            Poster.AppendText(DordaFen.My.MyProject.Forms.MdiMainFrm.ComAddressTextBox.Text + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Center;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            Poster.AppendText("VAT No. : " + DordaFen.My.MyProject.Forms.MdiMainFrm.ComTaxNoTextBox.Text + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Center;
            Poster.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            Poster.AppendText(" " + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Left;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            Poster.AppendText("----------------------------------" + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Center;
            Poster.SelectionFont = new Font("Consolas", 14f, FontStyle.Bold);
            Poster.AppendText(Conversions.ToString(Operators.ConcatenateObject(DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[53].Value, Environment.NewLine)));
            Poster.SelectionAlignment = HorizontalAlignment.Center;
            Poster.SelectionFont = new Font("Consolas", 2f, FontStyle.Regular);
            Poster.AppendText(" " + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Left;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            Poster.AppendText(Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[55].Value, " : "), DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[56].Value), DordaFen.My.MyProject.Forms.MainTransaction2.VcNoTxt.Text), DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[57].Value), Environment.NewLine)));
            Poster.SelectionAlignment = HorizontalAlignment.Left;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            Poster.AppendText("Date : " + DordaFen.My.MyProject.Forms.MainTransaction2.DatePicMain.Text + " - " + DordaFen.My.MyProject.Forms.MainTransaction2.TimePicMain.Text + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Center;
            Poster.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            Poster.AppendText(" " + Environment.NewLine);
            if (VATDetailsChk.Checked)
            {
                Poster.SelectionAlignment = HorizontalAlignment.Left;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                Poster.AppendText("----------------------------------" + Environment.NewLine);
                Poster.AppendText("Description  Qty  Rate  VAT%  Total" + Environment.NewLine);
                Poster.AppendText("----------------------------------" + Environment.NewLine);
                int rowsCount = DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1;
                for (int i = 0, loopTo = rowsCount; i <= loopTo; i++)
                {
                    // Description
                    string desc = Convert.ToString(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[15].Value);

                    // Qty
                    decimal tmpQty;
                    tmpQty = default;
                    decimal.TryParse(Convert.ToString(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[28].Value), out tmpQty);
                    string qtyStr = tmpQty.ToString("0.00");

                    // Rate
                    decimal rate;
                    rate = default;
                    decimal.TryParse(Convert.ToString(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[31].Value), out rate);
                    string rateStr = rate.ToString("0.000");

                    // VAT percentage
                    decimal vatPerc;
                    vatPerc = default;
                    decimal.TryParse(Convert.ToString(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[27].Value), out vatPerc);
                    string vatStr = vatPerc.ToString("0") + "%";

                    // Total
                    string total = DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[49].FormattedValue.ToString();

                    // Wrapping desc to 10 chars
                    string remainingText = desc;
                    var wrappedLines = new List<string>();
                    while (remainingText.Length > 0)
                    {
                        if (remainingText.Length > 10)
                        {
                            wrappedLines.Add(remainingText.Substring(0, 10));
                            remainingText = remainingText.Substring(10);
                        }
                        else
                        {
                            wrappedLines.Add(remainingText);
                            remainingText = "";
                        }
                    }
                    if (wrappedLines.Count == 0) wrappedLines.Add("");
                    Poster.AppendText(wrappedLines[0].PadRight(10) + qtyStr.PadLeft(6) + " " + rateStr.PadLeft(7) + " " + vatStr.PadLeft(3) + " " + total.PadLeft(6) + Environment.NewLine);
                    int tmpInt3 = wrappedLines.Count - 1;
                    for (int k = 1, loopTo1 = tmpInt3; k <= loopTo1; k++)
                        Poster.AppendText(wrappedLines[k].PadRight(10) + Environment.NewLine);
                }
                Poster.AppendText("----------------------------------" + Environment.NewLine);
            }
            else
            {
                Poster.SelectionAlignment = HorizontalAlignment.Left;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                Poster.SelectionAlignment = HorizontalAlignment.Left;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                Poster.AppendText("----------------------------------" + Environment.NewLine);
                Poster.SelectionAlignment = HorizontalAlignment.Left;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                Poster.AppendText("S.  Item               Qty     Total" + Environment.NewLine);
                Poster.SelectionAlignment = HorizontalAlignment.Left;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                Poster.AppendText("----------------------------------" + Environment.NewLine);
                int rowsCount = DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1;
                for (int i = 0, loopTo2 = rowsCount; i <= loopTo2; i++)
                {
                    string remainingText = Convert.ToString(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[14].Value);
                    string sn = Convert.ToString(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[15].Value);
                    decimal tmpQty;
                    tmpQty = default;
                    decimal.TryParse(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[28].Value.ToString(), out tmpQty);
                    string qtyStr = tmpQty.ToString("0.00");
                    string total = DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[45].FormattedValue.ToString();
                    var wrappedLines = new List<string>();
                    while (sn.Length > 0)
                    {
                        if (sn.Length > 15)
                        {
                            wrappedLines.Add(sn.Substring(0, 15));
                            sn = sn.Substring(15);
                        }
                        else
                        {
                            wrappedLines.Add(sn);
                            sn = "";
                        }
                    }
                    Poster.SelectionAlignment = HorizontalAlignment.Left;
                    if (wrappedLines.Count == 0) wrappedLines.Add("");
                    Poster.AppendText(remainingText.PadRight(2) + "  " + wrappedLines[0].PadRight(15) + qtyStr.PadLeft(6) + "  " + total.PadLeft(9) + Environment.NewLine);
                    int tmpInt3 = wrappedLines.Count - 1;
                    for (int k = 1, loopTo3 = tmpInt3; k <= loopTo3; k++)
                    {
                        Poster.SelectionAlignment = HorizontalAlignment.Left;
                        Poster.AppendText("    " + wrappedLines[k].PadRight(15) + Environment.NewLine);
                    }
                }
                Poster.SelectionAlignment = HorizontalAlignment.Left;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                Poster.AppendText("----------------------------------" + Environment.NewLine);
            }

            // TOTALS SECTION WITH RIGHT-ALIGNED VALUES
            Poster.SelectionAlignment = HorizontalAlignment.Center;
            Poster.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            Poster.AppendText(" " + Environment.NewLine);

            // Define column widths for alignment
            int labelWidth = 35;
            int valueWidth = 25;

            // TOTALS SECTION - Right aligned amounts
            Poster.SelectionAlignment = HorizontalAlignment.Left;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            Poster.AppendText(TwoCol("Total Excl VAT", DordaFen.My.MyProject.Forms.MainTransaction2.TotalBillAmt.Text, labelWidth) + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Left;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            Poster.AppendText(TwoCol("Discount", DordaFen.My.MyProject.Forms.MainTransaction2.PurBillDiscountTextBox.Text, labelWidth) + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Left;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            Poster.AppendText(TwoCol("Taxable", DordaFen.My.MyProject.Forms.MainTransaction2.TaxableTotalTXT.Text, labelWidth) + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Left;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            Poster.AppendText(TwoCol("Non Taxable", DordaFen.My.MyProject.Forms.MainTransaction2.NonTaxableTxt.Text, labelWidth) + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Left;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            Poster.AppendText(TwoCol("Total VAT 10%", DordaFen.My.MyProject.Forms.MainTransaction2.TotalTaxTxt.Text, labelWidth) + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Left;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            Poster.AppendText(TwoCol("Round Off", DordaFen.My.MyProject.Forms.MainTransaction2.Label69.Text, labelWidth) + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Left;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            Poster.AppendText("-------------  " + DordaFen.My.MyProject.Forms.MdiMainFrm.ComSymbolTextBox.Text + "  -------------" + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Left;
            Poster.SelectionFont = new Font("Consolas", 14f, FontStyle.Bold);
            Poster.AppendText(TwoCol("Total Incl VAT", DordaFen.My.MyProject.Forms.MainTransaction2.BillAmountNet.Text, valueWidth) + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Left;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            Poster.AppendText("----------------------------------" + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Center;
            Poster.SelectionFont = new Font("Consolas", 9f, FontStyle.Regular);
            Poster.AppendText(DordaFen.My.MyProject.Forms.MainTransaction2.InWords.Text + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Center;
            Poster.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            Poster.AppendText(" " + Environment.NewLine);

            // PAYMENT SECTION
            if (Operators.CompareString(DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Cash", false) == 0)
            {
                Poster.SelectionAlignment = HorizontalAlignment.Center;
                Poster.SelectionFont = new Font("Consolas", 9f, FontStyle.Bold);
                Poster.AppendText("Paid : " + DordaFen.My.MyProject.Forms.MainTransaction2.MOPPaidAmtTxt.Text + "  Change : " + DordaFen.My.MyProject.Forms.MainTransaction2.MOPBalAmtTxt.Text + Environment.NewLine);
            }
            Poster.SelectionAlignment = HorizontalAlignment.Center;
            Poster.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            Poster.AppendText(" " + Environment.NewLine);
            if (Operators.CompareString(DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Cash", false) == 0)
            {
                Poster.SelectionAlignment = HorizontalAlignment.Left;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                Poster.AppendText(TwoCol(DordaFen.My.MyProject.Forms.MainTransaction2.MOPCashAccCombo.Text, DordaFen.My.MyProject.Forms.MainTransaction2.MOPBillAmtTxt.Text, labelWidth) + Environment.NewLine);
            }
            if (Operators.CompareString(DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Bank", false) == 0)
            {
                Poster.SelectionAlignment = HorizontalAlignment.Left;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                Poster.AppendText(TwoCol(DordaFen.My.MyProject.Forms.MainTransaction2.BankCmb.Text, DordaFen.My.MyProject.Forms.MainTransaction2.BankAmt.Text, labelWidth) + Environment.NewLine);
            }
            if (Operators.CompareString(DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Credit", false) == 0)
            {
                Poster.SelectionAlignment = HorizontalAlignment.Left;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                Poster.AppendText(TwoCol("Credit", DordaFen.My.MyProject.Forms.MainTransaction2.MOPPartyBillAmt.Text, labelWidth) + Environment.NewLine);
            }
            if (Operators.CompareString(DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Mixed", false) == 0)
            {
                Poster.SelectionAlignment = HorizontalAlignment.Left;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                Poster.AppendText(TwoCol(DordaFen.My.MyProject.Forms.MainTransaction2.MixCashCmb.Text, DordaFen.My.MyProject.Forms.MainTransaction2.MixCashAmt.Text, labelWidth) + Environment.NewLine);
                Poster.SelectionAlignment = HorizontalAlignment.Left;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                Poster.AppendText(TwoCol(DordaFen.My.MyProject.Forms.MainTransaction2.MixBankCmb.Text, DordaFen.My.MyProject.Forms.MainTransaction2.MixBankAmt.Text, labelWidth) + Environment.NewLine);
                Poster.SelectionAlignment = HorizontalAlignment.Left;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                Poster.AppendText(TwoCol("Credit", DordaFen.My.MyProject.Forms.MainTransaction2.MixPartyAmt.Text, labelWidth) + Environment.NewLine);
            }
            if (Operators.CompareString(DordaFen.My.MyProject.Forms.MdiMainFrm.BankTranferIDorIBANTextBox.Text, "", false) != 0)
            {
                Poster.SelectionAlignment = HorizontalAlignment.Center;
                Poster.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
                Poster.AppendText(" " + Environment.NewLine);
                Poster.SelectionAlignment = HorizontalAlignment.Left;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                Poster.AppendText("----------------------------------" + Environment.NewLine);
                Poster.SelectionAlignment = HorizontalAlignment.Center;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                Poster.AppendText("SCAN TO PAY" + Environment.NewLine);
                if (DordaFen.My.MyProject.Forms.MdiMainFrm.BankPaymetnQRPictureBox.Image is object)
                {
                    // HIGH QUALITY QR CODE PASTE IMPLEMENTATION
                    int qrSize = 144;                           // Final size of the QR image
                    var qrBitmap = new Bitmap(qrSize, qrSize);  // Blank bitmap to hold high-res image
                    using (Graphics g = Graphics.FromImage(qrBitmap))
                    {
                        g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic; // Ensures smooth scaling
                        g.DrawImage(DordaFen.My.MyProject.Forms.MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, qrSize, qrSize); // Draw high-res image
                    }
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength;                                     // Set caret to end
                    RichTextBox1.SelectionLength = 0;                                                          // No selection
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center;                              // Align center
                    Clipboard.SetImage(qrBitmap);                                                              // Set bitmap to clipboard
                    RichTextBox1.Paste();                                                                      // Paste image
                    RichTextBox1.AppendText(Environment.NewLine);                                              // Add newline
                }
                Poster.SelectionAlignment = HorizontalAlignment.Center;
                Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                Poster.AppendText(DordaFen.My.MyProject.Forms.MdiMainFrm.BankTranferIDorIBANTextBox.Text + Environment.NewLine);
            }
            Poster.SelectionAlignment = HorizontalAlignment.Left;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            Poster.AppendText("----------------------------------" + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Center;
            Poster.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            Poster.AppendText(" " + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Left;
            Poster.SelectionFont = new Font("Consolas", 8f, FontStyle.Regular);
            Poster.AppendText(Conversions.ToString(Operators.ConcatenateObject(DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[71].Value, Environment.NewLine)));
            Poster.SelectionAlignment = HorizontalAlignment.Center;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            Poster.AppendText("..." + Environment.NewLine);
            Poster.SelectionAlignment = HorizontalAlignment.Center;
            Poster.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            Poster.AppendText("." + Environment.NewLine);
            Poster = null;
        }
    }
}
