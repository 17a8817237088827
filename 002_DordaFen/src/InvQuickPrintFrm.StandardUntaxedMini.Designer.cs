using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class InvQuickPrintFrm : System.Windows.Forms.Form
    {
        private void Standard_Without_VAT_Mini_1()
        {
            var withBlock = RichTextBox1;
            withBlock.Clear();
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 13f, FontStyle.Bold);
            withBlock.AppendText(My.MyProject.Forms.MdiMainFrm.ComNameTextBox.Text + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 8f, FontStyle.Regular);
            withBlock.AppendText(My.MyProject.Forms.MdiMainFrm.ComAddressTextBox.Text + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            withBlock.AppendText(" " + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            withBlock.AppendText("----------------------------------" + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 14f, FontStyle.Bold);
            withBlock.AppendText(Conversions.ToString(Operators.ConcatenateObject(My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[53].Value, Environment.NewLine)));
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 2f, FontStyle.Regular);
            withBlock.AppendText(" " + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            withBlock.AppendText(Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[55].Value, " : "), My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[56].Value), My.MyProject.Forms.MainTransaction2.VcNoTxt.Text), My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[57].Value), Environment.NewLine)));
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            withBlock.AppendText("Date : " + My.MyProject.Forms.MainTransaction2.DatePicMain.Text + " - " + My.MyProject.Forms.MainTransaction2.TimePicMain.Text + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            withBlock.AppendText(" " + Environment.NewLine);
            if (VATDetailsChk.Checked)
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                withBlock.AppendText("----------------------------------" + Environment.NewLine);
                withBlock.AppendText("Description  Qty  Rate  VAT%  Total" + Environment.NewLine);
                withBlock.AppendText("----------------------------------" + Environment.NewLine);
                int s = checked(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1);
                for (int i = 0, loopTo = s; i <= loopTo; i++)
                {
                    string ItemDescriptionListStrr = Convert.ToString(RuntimeHelpers.GetObjectValue(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[15].Value));
                    decimal sGrpNumRate = 0m;
                    decimal.TryParse(Convert.ToString(RuntimeHelpers.GetObjectValue(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[28].Value)), out sGrpNumRate);
                    string Sgprate = sGrpNumRate.ToString("0.00");
                    decimal sGrpNumQty = 0m;
                    decimal.TryParse(Convert.ToString(RuntimeHelpers.GetObjectValue(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[31].Value)), out sGrpNumQty);
                    string SgpQty = sGrpNumQty.ToString("0.000");
                    decimal sgrpnumVAT = 0m;
                    decimal.TryParse(Convert.ToString(RuntimeHelpers.GetObjectValue(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[27].Value)), out sgrpnumVAT);
                    string sgpVAT = sgrpnumVAT.ToString("0") + "%";
                    string SgpNetAmt2 = My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[49].FormattedValue.ToString();
                    string currentTextb2 = ItemDescriptionListStrr;
                    var ListItems2 = new List<string>();
                    while (currentTextb2.Length > 0)
                    {
                        if (currentTextb2.Length > 10)
                        {
                            ListItems2.Add(currentTextb2.Substring(0, 10));
                            currentTextb2 = currentTextb2.Substring(10);
                        }
                        else
                        {
                            ListItems2.Add(currentTextb2);
                            currentTextb2 = "";
                        }
                    }

                    if (ListItems2.Count == 0)
                        ListItems2.Add("");
                    withBlock.AppendText(ListItems2[0].PadRight(10) + Sgprate.PadLeft(6) + " " + SgpQty.PadLeft(7) + " " + sgpVAT.PadLeft(3) + " " + SgpNetAmt2.PadLeft(6) + Environment.NewLine);
                    int loopTo1 = checked(ListItems2.Count - 1);
                    for (int j = 1, loopTo2 = loopTo1; j <= loopTo2; j++)
                        withBlock.AppendText(ListItems2[j].PadRight(10) + Environment.NewLine);
                }

                withBlock.AppendText("----------------------------------" + Environment.NewLine);
            }
            else
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                withBlock.AppendText("----------------------------------" + Environment.NewLine);
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                withBlock.AppendText("S.  Item               Qty     Total" + Environment.NewLine);
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                withBlock.AppendText("----------------------------------" + Environment.NewLine);
                int ii = checked(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1);
                for (int i = 0, loopTo3 = ii; i <= loopTo3; i++)
                {
                    string SgpSlNo = Convert.ToString(RuntimeHelpers.GetObjectValue(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[14].Value));
                    string ItemDescriptionListStrr = Convert.ToString(RuntimeHelpers.GetObjectValue(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[15].Value));
                    decimal sGrpNumQty = 0m;
                    decimal.TryParse(Convert.ToString(RuntimeHelpers.GetObjectValue(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[28].Value)), out sGrpNumQty);
                    string sGrpQty = sGrpNumQty.ToString("0.00");
                    string SgpNetAmt = My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[45].FormattedValue.ToString();
                    string currentTextb = ItemDescriptionListStrr;
                    var ListItems = new List<string>();
                    while (currentTextb.Length > 0)
                    {
                        if (currentTextb.Length > 15)
                        {
                            ListItems.Add(currentTextb.Substring(0, 15));
                            currentTextb = currentTextb.Substring(15);
                        }
                        else
                        {
                            ListItems.Add(currentTextb);
                            currentTextb = "";
                        }
                    }

                    withBlock.SelectionAlignment = HorizontalAlignment.Left;
                    if (ListItems.Count == 0)
                        ListItems.Add("");
                    withBlock.AppendText(SgpSlNo.PadRight(2) + "  " + ListItems[0].PadRight(15) + sGrpQty.PadLeft(6) + "  " + SgpNetAmt.PadLeft(9) + Environment.NewLine);
                    int loopTo4 = checked(ListItems.Count - 1);
                    for (int j = 1, loopTo5 = loopTo4; j <= loopTo5; j++)
                    {
                        withBlock.SelectionAlignment = HorizontalAlignment.Left;
                        withBlock.AppendText("    " + ListItems[j].PadRight(15) + Environment.NewLine);
                    }
                }

                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                withBlock.AppendText("----------------------------------" + Environment.NewLine);
            }

            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            withBlock.AppendText(" " + Environment.NewLine);
            int hh = 35;
            int hh1 = 25;
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            withBlock.AppendText(TwoCol("Grand Total", My.MyProject.Forms.MainTransaction2.TotalBillAmt.Text, hh) + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            withBlock.AppendText(TwoCol("Discount", My.MyProject.Forms.MainTransaction2.PurBillDiscountTextBox.Text, hh) + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
            withBlock.AppendText(TwoCol("Round Off", My.MyProject.Forms.MainTransaction2.Label69.Text, hh) + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            withBlock.AppendText("-------------  " + My.MyProject.Forms.MdiMainFrm.ComSymbolTextBox.Text + "  -------------" + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 14f, FontStyle.Bold);
            withBlock.AppendText(TwoCol("Net Total", My.MyProject.Forms.MainTransaction2.BillAmountNet.Text, hh1) + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            withBlock.AppendText("----------------------------------" + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 9f, FontStyle.Regular);
            withBlock.AppendText(My.MyProject.Forms.MainTransaction2.InWords.Text + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            withBlock.AppendText(" " + Environment.NewLine);
            if (Operators.CompareString(My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Cash", false) == 0)
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Center;
                withBlock.SelectionFont = new Font("Consolas", 9f, FontStyle.Bold);
                withBlock.AppendText("Paid : " + My.MyProject.Forms.MainTransaction2.MOPPaidAmtTxt.Text + "  Change : " + My.MyProject.Forms.MainTransaction2.MOPBalAmtTxt.Text + Environment.NewLine);
            }

            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            withBlock.AppendText(" " + Environment.NewLine);
            if (Operators.CompareString(My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Cash", false) == 0)
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                withBlock.AppendText(TwoCol(My.MyProject.Forms.MainTransaction2.MOPCashAccCombo.Text, My.MyProject.Forms.MainTransaction2.MOPBillAmtTxt.Text, hh) + Environment.NewLine);
            }

            if (Operators.CompareString(My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Bank", false) == 0)
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                withBlock.AppendText(TwoCol(My.MyProject.Forms.MainTransaction2.BankCmb.Text, My.MyProject.Forms.MainTransaction2.BankAmt.Text, hh) + Environment.NewLine);
            }

            if (Operators.CompareString(My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Credit", false) == 0)
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                withBlock.AppendText(TwoCol("Credit", My.MyProject.Forms.MainTransaction2.MOPPartyBillAmt.Text, hh) + Environment.NewLine);
            }

            if (Operators.CompareString(My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Mixed", false) == 0)
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                withBlock.AppendText(TwoCol(My.MyProject.Forms.MainTransaction2.MixCashCmb.Text, My.MyProject.Forms.MainTransaction2.MixCashAmt.Text, hh) + Environment.NewLine);
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                withBlock.AppendText(TwoCol(My.MyProject.Forms.MainTransaction2.MixBankCmb.Text, My.MyProject.Forms.MainTransaction2.MixBankAmt.Text, hh) + Environment.NewLine);
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                withBlock.AppendText(TwoCol("Credit", My.MyProject.Forms.MainTransaction2.MixPartyAmt.Text, hh) + Environment.NewLine);
            }

            if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.BankTranferIDorIBANTextBox.Text, "", false) != 0)
            {
                withBlock.SelectionAlignment = HorizontalAlignment.Center;
                withBlock.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
                withBlock.AppendText(" " + Environment.NewLine);
                withBlock.SelectionAlignment = HorizontalAlignment.Left;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
                withBlock.AppendText("----------------------------------" + Environment.NewLine);
                withBlock.SelectionAlignment = HorizontalAlignment.Center;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                withBlock.AppendText("SCAN TO PAY" + Environment.NewLine);
                if (My.MyProject.Forms.MdiMainFrm.BankPaymetnQRPictureBox.Image is object)
                {
                    int d = 144;
                    var finalImg = new System.Drawing.Bitmap(d, d);
                    using (var g = System.Drawing.Graphics.FromImage(finalImg))
                    {
                        g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic;
                        g.DrawImage(My.MyProject.Forms.MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, d, d);
                    }

                    RichTextBox1.SelectionStart = RichTextBox1.TextLength;
                    RichTextBox1.SelectionLength = 0;
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center;
                    Clipboard.SetImage(finalImg);
                    RichTextBox1.Paste();
                    RichTextBox1.AppendText(Environment.NewLine);
                }

                withBlock.SelectionAlignment = HorizontalAlignment.Center;
                withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
                withBlock.AppendText(My.MyProject.Forms.MdiMainFrm.BankTranferIDorIBANTextBox.Text + Environment.NewLine);
            }

            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            withBlock.AppendText("----------------------------------" + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
            withBlock.AppendText(" " + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Left;
            withBlock.SelectionFont = new Font("Consolas", 8f, FontStyle.Regular);
            withBlock.AppendText(Conversions.ToString(Operators.ConcatenateObject(My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[71].Value, Environment.NewLine)));
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            withBlock.AppendText("..." + Environment.NewLine);
            withBlock.SelectionAlignment = HorizontalAlignment.Center;
            withBlock.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
            withBlock.AppendText("." + Environment.NewLine);
            withBlock = null;
        }
    }
}
