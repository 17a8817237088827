using System;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class InvQuickPrintFrm : System.Windows.Forms.Form
    {
        private void Standard_Without_VAT_1()
        {
            var argRTB = RichTextBox1;
            argRTB.Clear();
            argRTB.SelectionAlignment = HorizontalAlignment.Center;
            argRTB.SelectionFont = new Font("Consolas", 13f, FontStyle.Bold);
            argRTB.AppendText(My.MyProject.Forms.MdiMainFrm.ComNameTextBox.Text + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Center;
            argRTB.SelectionFont = new Font("Consolas", 8.0f, FontStyle.Regular);
            argRTB.AppendText(My.MyProject.Forms.MdiMainFrm.ComAddressTextBox.Text + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Center;
            argRTB.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            argRTB.AppendText(" " + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            argRTB.AppendText("----------------------------------" + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Center;
            argRTB.SelectionFont = new Font("Consolas", 14f, FontStyle.Bold);
            argRTB.AppendText(Conversions.ToString(Operators.ConcatenateObject(My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[53].Value, Environment.NewLine)));
            argRTB.SelectionAlignment = HorizontalAlignment.Center;
            argRTB.SelectionFont = new Font("Consolas", 2f, FontStyle.Regular);
            argRTB.AppendText(" " + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            argRTB.AppendText(Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[55].Value, " : "), My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[56].Value), My.MyProject.Forms.MainTransaction2.VcNoTxt.Text), My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[57].Value), Environment.NewLine)));
            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            argRTB.AppendText("Date : " + My.MyProject.Forms.MainTransaction2.DatePicMain.Text + " - " + My.MyProject.Forms.MainTransaction2.TimePicMain.Text + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            argRTB.AppendText("User : " + My.MyProject.Forms.MainTransaction2.UserLbL.Text + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            argRTB.AppendText("Sales Man : " + My.MyProject.Forms.MainTransaction2.EmployeeTxt.Text + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            argRTB.AppendText("Customer : " + My.MyProject.Forms.MainTransaction2.PartyMain.Text + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            argRTB.AppendText("Mob : " + My.MyProject.Forms.MainTransaction2.PartyMOB.Text + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            argRTB.AppendText(My.MyProject.Forms.MainTransaction2.PartyAddressTxt.Text + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Center;
            argRTB.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            argRTB.AppendText(" " + Environment.NewLine);
            if (VATDetailsChk.Checked)
            {
                argRTB.SelectionAlignment = HorizontalAlignment.Left;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                argRTB.AppendText("----------------------------------" + Environment.NewLine);
                argRTB.AppendText("Description  Qty  Rate  VAT%  Total" + Environment.NewLine);
                argRTB.AppendText("----------------------------------" + Environment.NewLine);
                int loopTo = My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1;
                for (int i = 0; i <= loopTo; i++)
                {
                    string itemName = Convert.ToString(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[15].Value);
                    decimal qtyValue;
                    qtyValue = default;
                    decimal.TryParse(Convert.ToString(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[28].Value), out qtyValue);
                    string qty = qtyValue.ToString("0.00");
                    decimal rateValue;
                    rateValue = default;
                    decimal.TryParse(Convert.ToString(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[31].Value), out rateValue);
                    string price = rateValue.ToString("0.000");
                    decimal vatValue;
                    vatValue = default;
                    decimal.TryParse(Convert.ToString(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[27].Value), out vatValue);
                    string rate = vatValue.ToString("0") + "%";
                    string total = My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[49].FormattedValue.ToString();
                    string desc = itemName;
                    var chunks = new System.Collections.Generic.List<string>();
                    while (desc.Length > 0)
                    {
                        if (desc.Length > 10)
                        {
                            chunks.Add(desc.Substring(0, 10));
                            desc = desc.Substring(10);
                        }
                        else
                        {
                            chunks.Add(desc);
                            desc = "";
                        }
                    }

                    if (chunks.Count == 0)
                        chunks.Add("");

                    argRTB.AppendText(chunks[0].PadRight(10) + qty.PadLeft(6) + " " + price.PadLeft(7) + " " + rate.PadLeft(3) + " " + total.PadLeft(6) + Environment.NewLine);
                    int loopTo1 = chunks.Count - 1;
                    for (int j = 1; j <= loopTo1; j++)
                        argRTB.AppendText(chunks[j].PadRight(10) + Environment.NewLine);
                }

                argRTB.AppendText("----------------------------------" + Environment.NewLine);
            }
            else
            {
                argRTB.SelectionAlignment = HorizontalAlignment.Left;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                argRTB.SelectionAlignment = HorizontalAlignment.Left;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                argRTB.AppendText("----------------------------------" + Environment.NewLine);
                argRTB.SelectionAlignment = HorizontalAlignment.Left;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                argRTB.AppendText("S.  Item               Qty     Total" + Environment.NewLine);
                argRTB.SelectionAlignment = HorizontalAlignment.Left;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                argRTB.AppendText("----------------------------------" + Environment.NewLine);
                int loopTo2 = My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1;
                for (int i = 0; i <= loopTo2; i++)
                {
                    string serial = Convert.ToString(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[14].Value);
                    string itemName = Convert.ToString(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[15].Value);
                    decimal qtyValue;
                    qtyValue = default;
                    decimal.TryParse(Convert.ToString(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[28].Value), out qtyValue);
                    string qty = qtyValue.ToString("0.00");
                    string total = My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[45].FormattedValue.ToString();
                    var chunks = new System.Collections.Generic.List<string>();
                    while (itemName.Length > 0)
                    {
                        if (itemName.Length > 15)
                        {
                            chunks.Add(itemName.Substring(0, 15));
                            itemName = itemName.Substring(15);
                        }
                        else
                        {
                            chunks.Add(itemName);
                            itemName = "";
                        }
                    }

                    if (chunks.Count == 0)
                        chunks.Add("");

                    argRTB.SelectionAlignment = HorizontalAlignment.Left;
                    argRTB.AppendText(serial.PadRight(2) + "  " + chunks[0].PadRight(15) + qty.PadLeft(6) + "  " + total.PadLeft(9) + Environment.NewLine);
                    var loopTo3 = chunks.Count - 1;
                    for (int j = 1; j <= loopTo3; j++)
                    {
                        argRTB.SelectionAlignment = HorizontalAlignment.Left;
                        argRTB.AppendText("    " + chunks[j].PadRight(15) + Environment.NewLine);
                    }
                }

                argRTB.SelectionAlignment = HorizontalAlignment.Left;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                argRTB.AppendText("----------------------------------" + Environment.NewLine);
            }

            argRTB.SelectionAlignment = HorizontalAlignment.Center;
            argRTB.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            argRTB.AppendText(" " + Environment.NewLine);

            int widthLeft = 35;
            int widthNet = 25;

            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            argRTB.AppendText(TwoCol("Grand Total", My.MyProject.Forms.MainTransaction2.TotalBillAmt.Text, widthLeft) + Environment.NewLine);

            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            argRTB.AppendText(TwoCol("Discount", My.MyProject.Forms.MainTransaction2.PurBillDiscountTextBox.Text, widthLeft) + Environment.NewLine);

            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            argRTB.AppendText(TwoCol("Round Off", My.MyProject.Forms.MainTransaction2.Label69.Text, widthLeft) + Environment.NewLine);

            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            argRTB.AppendText("-------------  " + My.MyProject.Forms.MdiMainFrm.ComSymbolTextBox.Text + "  -------------" + Environment.NewLine);

            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 14f, FontStyle.Bold);
            argRTB.AppendText(TwoCol("Net Total", My.MyProject.Forms.MainTransaction2.BillAmountNet.Text, widthNet) + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            argRTB.AppendText("----------------------------------" + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Center;
            argRTB.SelectionFont = new Font("Consolas", 9f, FontStyle.Regular);
            argRTB.AppendText(My.MyProject.Forms.MainTransaction2.InWords.Text + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Center;
            argRTB.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            argRTB.AppendText(" " + Environment.NewLine);
            if ((My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text ?? "") == "Cash")
            {
                argRTB.SelectionAlignment = HorizontalAlignment.Center;
                argRTB.SelectionFont = new Font("Consolas", 9f, FontStyle.Bold);
                argRTB.AppendText("Paid : " + My.MyProject.Forms.MainTransaction2.MOPPaidAmtTxt.Text + "  Change : " + My.MyProject.Forms.MainTransaction2.MOPBalAmtTxt.Text + Environment.NewLine);
            }

            argRTB.SelectionAlignment = HorizontalAlignment.Center;
            argRTB.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            argRTB.AppendText(" " + Environment.NewLine);
            if ((My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text ?? "") == "Cash")
            {
                argRTB.SelectionAlignment = HorizontalAlignment.Left;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                argRTB.AppendText(TwoCol(My.MyProject.Forms.MainTransaction2.MOPCashAccCombo.Text, My.MyProject.Forms.MainTransaction2.MOPBillAmtTxt.Text, widthLeft) + Environment.NewLine);
            }

            if ((My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text ?? "") == "Bank")
            {
                argRTB.SelectionAlignment = HorizontalAlignment.Left;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                argRTB.AppendText(TwoCol(My.MyProject.Forms.MainTransaction2.BankCmb.Text, My.MyProject.Forms.MainTransaction2.BankAmt.Text, widthLeft) + Environment.NewLine);
            }

            if ((My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text ?? "") == "Credit")
            {
                argRTB.SelectionAlignment = HorizontalAlignment.Left;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                argRTB.AppendText(TwoCol("Credit", My.MyProject.Forms.MainTransaction2.MOPPartyBillAmt.Text, widthLeft) + Environment.NewLine);
            }

            if ((My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text ?? "") == "Mixed")
            {
                argRTB.SelectionAlignment = HorizontalAlignment.Left;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                argRTB.AppendText(TwoCol(My.MyProject.Forms.MainTransaction2.MixCashCmb.Text, My.MyProject.Forms.MainTransaction2.MixCashAmt.Text, widthLeft) + Environment.NewLine);
                argRTB.SelectionAlignment = HorizontalAlignment.Left;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                argRTB.AppendText(TwoCol(My.MyProject.Forms.MainTransaction2.MixBankCmb.Text, My.MyProject.Forms.MainTransaction2.MixBankAmt.Text, widthLeft) + Environment.NewLine);
                argRTB.SelectionAlignment = HorizontalAlignment.Left;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                argRTB.AppendText(TwoCol("Credit", My.MyProject.Forms.MainTransaction2.MixPartyAmt.Text, widthLeft) + Environment.NewLine);
            }

            if ((My.MyProject.Forms.MdiMainFrm.BankTranferIDorIBANTextBox.Text ?? "") != "")
            {
                argRTB.SelectionAlignment = HorizontalAlignment.Center;
                argRTB.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
                argRTB.AppendText(" " + Environment.NewLine);
                argRTB.SelectionAlignment = HorizontalAlignment.Left;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                argRTB.AppendText("----------------------------------" + Environment.NewLine);
                argRTB.SelectionAlignment = HorizontalAlignment.Center;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                argRTB.AppendText("SCAN TO PAY" + Environment.NewLine);
                if (My.MyProject.Forms.MdiMainFrm.BankPaymetnQRPictureBox.Image != null)
                {
                    int qrSize = 144; // pixels
                    var qrBmp = new Bitmap(qrSize, qrSize);
                    using (var g = Graphics.FromImage(qrBmp))
                    {
                        g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic;
                        g.DrawImage(My.MyProject.Forms.MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, qrSize, qrSize);
                    }

                    RichTextBox1.SelectionStart = RichTextBox1.TextLength;
                    RichTextBox1.SelectionLength = 0;
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center;
                    Clipboard.SetImage(qrBmp);
                    RichTextBox1.Paste();
                    RichTextBox1.AppendText(Environment.NewLine);
                }

                argRTB.SelectionAlignment = HorizontalAlignment.Center;
                argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                argRTB.AppendText(My.MyProject.Forms.MdiMainFrm.BankTranferIDorIBANTextBox.Text + Environment.NewLine);
            }

            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            argRTB.AppendText("----------------------------------" + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Center;
            argRTB.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            argRTB.AppendText(" " + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Left;
            argRTB.SelectionFont = new Font("Consolas", 8.0f, FontStyle.Regular);
            argRTB.AppendText(Conversions.ToString(Operators.ConcatenateObject(My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[71].Value, Environment.NewLine)));
            argRTB.SelectionAlignment = HorizontalAlignment.Center;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            argRTB.AppendText("..." + Environment.NewLine);
            argRTB.SelectionAlignment = HorizontalAlignment.Center;
            argRTB.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            argRTB.AppendText("." + Environment.NewLine);
            argRTB = null;
        }
    }
}
