using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace DordaFen
{
    [DesignerGenerated()]
    public partial class InvQuickPrintFrm : Form
    {

        private void Standard_VAT_1()
        {
            int I;
            int X;
            var withBlock = RichTextBox1;
            withBlock.Clear();

            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 13, FontStyle.Bold);
            withBlock.AppendText(My.MyProject.Forms.MdiMainFrm.ComNameTextBox.Text + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 8, FontStyle.Regular);
            withBlock.AppendText(My.MyProject.Forms.MdiMainFrm.ComAddressTextBox.Text + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
            withBlock.AppendText("VAT No. : " + My.MyProject.Forms.MdiMainFrm.ComTaxNoTextBox.Text + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 5, FontStyle.Regular);
            withBlock.AppendText(" " + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
            withBlock.AppendText("----------------------------------" + Environment.NewLine);

            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 14, FontStyle.Bold);
            withBlock.AppendText(Conversions.ToString(Operators.ConcatenateObject(My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[53].Value, Environment.NewLine)));
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 2, FontStyle.Regular);
            withBlock.AppendText(" " + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
            withBlock.AppendText(Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[55].Value, " : "), My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[56].Value), My.MyProject.Forms.MainTransaction2.VcNoTxt.Text), My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[57].Value), Environment.NewLine)));
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
            withBlock.AppendText("Date : " + My.MyProject.Forms.MainTransaction2.DatePicMain.Text + " - " + My.MyProject.Forms.MainTransaction2.TimePicMain.Text + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
            withBlock.AppendText("User : " + My.MyProject.Forms.MainTransaction2.UserLbL.Text + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
            withBlock.AppendText("Sales Man : " + My.MyProject.Forms.MainTransaction2.EmployeeTxt.Text + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
            withBlock.AppendText("Customer : " + My.MyProject.Forms.MainTransaction2.PartyMain.Text + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
            withBlock.AppendText("Mob : " + My.MyProject.Forms.MainTransaction2.PartyMOB.Text + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
            withBlock.AppendText(My.MyProject.Forms.MainTransaction2.PartyAddressTxt.Text + Environment.NewLine);

            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 5, FontStyle.Regular);
            withBlock.AppendText(" " + Environment.NewLine);

            if (VATDetailsChk.Checked == true)
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
                withBlock.AppendText("----------------------------------" + Environment.NewLine);
                withBlock.AppendText("Description  Qty  Rate  VAT%  Total" + Environment.NewLine);
                withBlock.AppendText("----------------------------------" + Environment.NewLine);

                for (I = 0; I <= My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1; I++)
                {
                    string NameTxt;
                    NameTxt = Convert.ToString(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[15].Value);
                    decimal Rate = default;
                    decimal.TryParse(Convert.ToString(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[28].Value), out Rate);
                    string RateStr = Rate.ToString("0.00");
                    decimal TaxRate = default;
                    decimal.TryParse(Convert.ToString(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[31].Value), out TaxRate);
                    string TaxRateStr = TaxRate.ToString("0.000");
                    decimal TaxAmt = default;
                    decimal.TryParse(Convert.ToString(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[27].Value), out TaxAmt);
                    string TaxAmtStr = TaxAmt.ToString("0") + "%";

                    string NetAmtStr;
                    NetAmtStr = My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[49].FormattedValue.ToString();
                    string QtyStr = NameTxt;
                    List<string> lines = new List<string>();
                    while (QtyStr.Length > 0)
                    {
                        if (QtyStr.Length > 10)
                        {
                            lines.Add(QtyStr.Substring(0, 10));
                            QtyStr = QtyStr.Substring(10);
                        }
                        else
                        {
                            lines.Add(QtyStr);
                            QtyStr = "";
                        }
                    }

                    if (lines.Count == 0)
                        lines.Add("");
                    withBlock.AppendText(lines[0].PadRight(10) + RateStr.PadLeft(6) + " " + TaxRateStr.PadLeft(7) + " " + TaxAmtStr.PadLeft(3) + " " + NetAmtStr.PadLeft(6) + Environment.NewLine);
                    for (X = 1; X <= lines.Count - 1; X++)
                        withBlock.AppendText(lines[X].PadRight(10) + Environment.NewLine);
                }

                withBlock.AppendText("----------------------------------" + Environment.NewLine);
            }
            else
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
                withBlock.AppendText("----------------------------------" + Environment.NewLine);
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
                withBlock.AppendText("S.  Item               Qty     Total" + Environment.NewLine);
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
                withBlock.AppendText("----------------------------------" + Environment.NewLine);

                for (I = 0; I <= My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1; I++)
                {
                    string slNo;
                    string itname;
                    slNo = Convert.ToString(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[14].Value);
                    itname = Convert.ToString(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[15].Value);
                    decimal Rate = default;
                    decimal.TryParse(Convert.ToString(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[28].Value), out Rate);
                    string RateStr = Rate.ToString("0.00");
                    string NetAmt;
                    NetAmt = My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[45].FormattedValue.ToString();
    List<string> lines = new List<string>();
                    while (itname.Length > 0)
                    {
                        if (itname.Length > 15)
                        {
                            lines.Add(itname.Substring(0, 15));
                            itname = itname.Substring(15);
                        }
                        else
                        {
                            lines.Add(itname);
                            itname = "";
                        }
                    }

                    withBlock.SelectionAlignment = HorizontalAlignment.Left;
                    if (lines.Count == 0)
                        lines.Add("");
                    withBlock.AppendText(slNo.PadRight(2) + "  " + lines[0].PadRight(15) + RateStr.PadLeft(6) + "  " + NetAmt.PadLeft(9) + Environment.NewLine);
                    for (X = 1; X <= lines.Count - 1; X++)
                    {
                        withBlock.SelectionAlignment = HorizontalAlignment.Left;
                        withBlock.AppendText("    " + lines[X].PadRight(15) + Environment.NewLine);
                    }
                }

                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
                withBlock.AppendText("----------------------------------" + Environment.NewLine);

            }

            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 5, FontStyle.Regular);
            withBlock.AppendText(" " + Environment.NewLine);
            int wid1, wid2;

            wid1 = 35;
            wid2 = 25;

            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
            withBlock.AppendText(TwoCol("Total Excl VAT", My.MyProject.Forms.MainTransaction2.TotalBillAmt.Text, wid1) + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
            withBlock.AppendText(TwoCol("Discount", My.MyProject.Forms.MainTransaction2.PurBillDiscountTextBox.Text, wid1) + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
            withBlock.AppendText(TwoCol("Taxable", My.MyProject.Forms.MainTransaction2.TaxableTotalTXT.Text, wid1) + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
            withBlock.AppendText(TwoCol("Non Taxable", My.MyProject.Forms.MainTransaction2.NonTaxableTxt.Text, wid1) + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
            withBlock.AppendText(TwoCol("Total VAT 10%", My.MyProject.Forms.MainTransaction2.TotalTaxTxt.Text, wid1) + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
            withBlock.AppendText(TwoCol("Round Off", My.MyProject.Forms.MainTransaction2.Label69.Text, wid1) + Environment.NewLine);

            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
            withBlock.AppendText("-------------  " + My.MyProject.Forms.MdiMainFrm.ComSymbolTextBox.Text + "  -------------" + Environment.NewLine);

            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 14, FontStyle.Bold);
            withBlock.AppendText(TwoCol("Total Incl VAT", My.MyProject.Forms.MainTransaction2.BillAmountNet.Text, wid2) + Environment.NewLine);

            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
            withBlock.AppendText("----------------------------------" + Environment.NewLine);

            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 9, FontStyle.Regular);
            withBlock.AppendText(My.MyProject.Forms.MainTransaction2.InWords.Text + Environment.NewLine);

            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 5, FontStyle.Regular);
            withBlock.AppendText(" " + Environment.NewLine);

            if (Operators.CompareString(My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Cash", false) == 0)
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Center;
                withBlock.SelectionFont = new Font("Consolas", 9, FontStyle.Bold);
                withBlock.AppendText("Paid : " + My.MyProject.Forms.MainTransaction2.MOPPaidAmtTxt.Text + "  Change : " + My.MyProject.Forms.MainTransaction2.MOPBalAmtTxt.Text + Environment.NewLine);
            }

            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 5, FontStyle.Regular);
            withBlock.AppendText(" " + Environment.NewLine);
            if (Operators.CompareString(My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Cash", false) == 0)
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
                withBlock.AppendText(TwoCol(My.MyProject.Forms.MainTransaction2.MOPCashAccCombo.Text, My.MyProject.Forms.MainTransaction2.MOPBillAmtTxt.Text, wid1) + Environment.NewLine);
            }

            if (Operators.CompareString(My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Bank", false) == 0)
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
                withBlock.AppendText(TwoCol(My.MyProject.Forms.MainTransaction2.BankCmb.Text, My.MyProject.Forms.MainTransaction2.BankAmt.Text, wid1) + Environment.NewLine);
            }

            if (Operators.CompareString(My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Credit", false) == 0)
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
                withBlock.AppendText(TwoCol("Credit", My.MyProject.Forms.MainTransaction2.MOPPartyBillAmt.Text, wid1) + Environment.NewLine);

            }

            if (Operators.CompareString(My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Mixed", false) == 0)
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
                withBlock.AppendText(TwoCol(My.MyProject.Forms.MainTransaction2.MixCashCmb.Text, My.MyProject.Forms.MainTransaction2.MixCashAmt.Text, wid1) + Environment.NewLine);
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
                withBlock.AppendText(TwoCol(My.MyProject.Forms.MainTransaction2.MixBankCmb.Text, My.MyProject.Forms.MainTransaction2.MixBankAmt.Text, wid1) + Environment.NewLine);
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
                withBlock.AppendText(TwoCol("Credit", My.MyProject.Forms.MainTransaction2.MixPartyAmt.Text, wid1) + Environment.NewLine);
            }

            if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.BankTranferIDorIBANTextBox.Text, "", false) != 0)
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Center;
                withBlock.SelectionFont = new Font("Consolas", 5, FontStyle.Regular);
                withBlock.AppendText(" " + Environment.NewLine);
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
                withBlock.AppendText("----------------------------------" + Environment.NewLine);
                withBlock.SelectionAlignment = HorizontalAlignment.Center;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
                withBlock.AppendText("SCAN TO PAY" + Environment.NewLine);
                if (My.MyProject.Forms.MdiMainFrm.BankPaymetnQRPictureBox.Image != null)
                {
                    int imageSize = 144;
                    Bitmap resizedImage = new Bitmap(imageSize, imageSize);
                    using (Graphics g = Graphics.FromImage(resizedImage))
                    {
                        g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic;
                        g.DrawImage(My.MyProject.Forms.MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, imageSize, imageSize); // Draw the image
                    }
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength;
                    RichTextBox1.SelectionLength = 0;

                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center;

                    Clipboard.SetImage(resizedImage);
                    RichTextBox1.Paste(); RichTextBox1.AppendText(Environment.NewLine);
                }
                withBlock.SelectionAlignment = HorizontalAlignment.Center;
                withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Bold);
                withBlock.AppendText(My.MyProject.Forms.MdiMainFrm.BankTranferIDorIBANTextBox.Text + Environment.NewLine);
            }

            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
            withBlock.AppendText("----------------------------------" + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 5, FontStyle.Regular);
            withBlock.AppendText(" " + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 8, FontStyle.Regular);
            withBlock.AppendText(Conversions.ToString(Operators.ConcatenateObject(My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[71].Value, Environment.NewLine)));
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
            withBlock.AppendText("..." + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 10, FontStyle.Regular);
            withBlock.AppendText("." + Environment.NewLine);
        }
    }
}
