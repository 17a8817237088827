namespace DordaFen
{
    public partial class InvQuickPrintFrm : global::System.Windows.Forms.Form
    {
        private void Restaurant_VAT_1()
        {
            global::System.Windows.Forms.RichTextBox printform = RichTextBox1;
            printform.Clear();
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(13.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText(global::DordaFen.My.MyProject.Forms.MdiMainFrm.ComNameTextBox.Text + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(8.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText(global::DordaFen.My.MyProject.Forms.MdiMainFrm.ComAddressTextBox.Text + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText("VAT No. : " + global::DordaFen.My.MyProject.Forms.MdiMainFrm.ComTaxNoTextBox.Text + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(5.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText(" " + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText("----------------------------------" + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(14.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText(global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[53].Value, global::Microsoft.VisualBasic.Constants.vbCrLf)));
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(2.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText(" " + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText(global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[55].Value, " : "), global::DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[56].Value), global::DordaFen.My.MyProject.Forms.MainTransaction2.VcNoTxt.Text), global::DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[57].Value), global::Microsoft.VisualBasic.Constants.vbCrLf)));
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText("Date : " + global::DordaFen.My.MyProject.Forms.MainTransaction2.DatePicMain.Text + " - " + global::DordaFen.My.MyProject.Forms.MainTransaction2.TimePicMain.Text + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText("User : " + global::DordaFen.My.MyProject.Forms.MainTransaction2.UserLbL.Text + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText("Waiter : " + global::DordaFen.My.MyProject.Forms.MainTransaction2.EmployeeTxt.Text + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText("Order Type : " + global::DordaFen.My.MyProject.Forms.MainTransaction2.ordertypttxt.Text + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText("Location : " + global::DordaFen.My.MyProject.Forms.MainTransaction2.orderrefertxt.Text + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText("Customer : " + global::DordaFen.My.MyProject.Forms.MainTransaction2.PartyMain.Text + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText("Mob : " + global::DordaFen.My.MyProject.Forms.MainTransaction2.PartyMOB.Text + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText(global::DordaFen.My.MyProject.Forms.MainTransaction2.PartyAddressTxt.Text + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(5.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText(" " + global::Microsoft.VisualBasic.Constants.vbCrLf);
            if (VATDetailsChk.Checked == true)
            {
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
                printform.AppendText("----------------------------------" + global::Microsoft.VisualBasic.Constants.vbCrLf);
                printform.AppendText("Description  Qty  Rate  VAT%  Total" + global::Microsoft.VisualBasic.Constants.vbCrLf);
                printform.AppendText("----------------------------------" + global::Microsoft.VisualBasic.Constants.vbCrLf);
                int counter = global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1;
                for (int I = 0, loopTo = counter; I <= loopTo; I++)
                {
                    string nstr = global::System.Convert.ToString(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[15].Value);
                    decimal rate = default;
                    decimal.TryParse(global::System.Convert.ToString(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[28].Value), out rate);
                    string rstr = rate.ToString("0.00");
                    decimal qty = default;
                    decimal.TryParse(global::System.Convert.ToString(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[31].Value), out qty);
                    string qstr = qty.ToString("0.000");
                    decimal vatRate = default;
                    decimal.TryParse(global::System.Convert.ToString(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[27].Value), out vatRate);
                    string vatStr = vatRate.ToString("0") + "%";
                    string tstr = global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[49].FormattedValue.ToString();
                    string str = nstr;
                    var parts = new global::System.Collections.Generic.List<string>();
                    while (str.Length > 0)
                    {
                        if (str.Length > 10)
                        {
                            parts.Add(str.Substring(0, 10));
                            str = str.Substring(10);
                        }
                        else
                        {
                            parts.Add(str);
                            str = "";
                        }
                    }
                    if (parts.Count == 0)
                        parts.Add("");
                    printform.AppendText(parts[0].PadRight(10) + rstr.PadLeft(6) + " " + qstr.PadLeft(7) + " " + vatStr.PadLeft(3) + " " + tstr.PadLeft(6) + global::Microsoft.VisualBasic.Constants.vbCrLf);
                    int counter2 = parts.Count - 1;
                    for (int C = 1, loopTo1 = counter2; C <= loopTo1; C++)
                        printform.AppendText(parts[C].PadRight(10) + global::Microsoft.VisualBasic.Constants.vbCrLf);
                }
                printform.AppendText("----------------------------------" + global::Microsoft.VisualBasic.Constants.vbCrLf);
            }
            else
            {
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
                printform.AppendText("----------------------------------" + global::Microsoft.VisualBasic.Constants.vbCrLf);
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
                printform.AppendText("S.  Item               Qty     Total" + global::Microsoft.VisualBasic.Constants.vbCrLf);
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
                printform.AppendText("----------------------------------" + global::Microsoft.VisualBasic.Constants.vbCrLf);
                int counter = global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1;
                for (int I = 0, loopTo2 = counter; I <= loopTo2; I++)
                {
                    string sns = global::System.Convert.ToString(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[14].Value);
                    string nstr = global::System.Convert.ToString(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[15].Value);
                    decimal rate = default;
                    decimal.TryParse(global::System.Convert.ToString(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[28].Value), out rate);
                    string rstr = rate.ToString("0.00");
                    string tstr = global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[I].Cells[45].FormattedValue.ToString();
                    var parts = new global::System.Collections.Generic.List<string>();
                    while (nstr.Length > 0)
                    {
                        if (nstr.Length > 15)
                        {
                            parts.Add(nstr.Substring(0, 15));
                            nstr = nstr.Substring(15);
                        }
                        else
                        {
                            parts.Add(nstr);
                            nstr = "";
                        }
                    }
                    printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                    if (parts.Count == 0)
                        parts.Add("");
                    printform.AppendText(sns.PadRight(2) + "  " + parts[0].PadRight(15) + rstr.PadLeft(6) + "  " + tstr.PadLeft(9) + global::Microsoft.VisualBasic.Constants.vbCrLf);
                    var loopTo3 = parts.Count - 1;
                    for (int C = 1; C <= loopTo3; C++)
                    {
                        printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                        printform.AppendText("    " + parts[C].PadRight(15) + global::Microsoft.VisualBasic.Constants.vbCrLf);
                    }
                }
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
                printform.AppendText("----------------------------------" + global::Microsoft.VisualBasic.Constants.vbCrLf);
            }

            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(5.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText(" " + global::Microsoft.VisualBasic.Constants.vbCrLf);
            int left1 = 35;
            int left2 = 25;

            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText(TwoCol("Total Excl VAT", global::DordaFen.My.MyProject.Forms.MainTransaction2.TotalBillAmt.Text, left1) + global::Microsoft.VisualBasic.Constants.vbCrLf);

            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText(TwoCol("Discount", global::DordaFen.My.MyProject.Forms.MainTransaction2.PurBillDiscountTextBox.Text, left1) + global::Microsoft.VisualBasic.Constants.vbCrLf);

            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText(TwoCol("Taxable", global::DordaFen.My.MyProject.Forms.MainTransaction2.TaxableTotalTXT.Text, left1) + global::Microsoft.VisualBasic.Constants.vbCrLf);

            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText(TwoCol("Non Taxable", global::DordaFen.My.MyProject.Forms.MainTransaction2.NonTaxableTxt.Text, left1) + global::Microsoft.VisualBasic.Constants.vbCrLf);

            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText(TwoCol("Total VAT 10%", global::DordaFen.My.MyProject.Forms.MainTransaction2.TotalTaxTxt.Text, left1) + global::Microsoft.VisualBasic.Constants.vbCrLf);

            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText(TwoCol("Round Off", global::DordaFen.My.MyProject.Forms.MainTransaction2.Label69.Text, left1) + global::Microsoft.VisualBasic.Constants.vbCrLf);

            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText("-------------  " + global::DordaFen.My.MyProject.Forms.MdiMainFrm.ComSymbolTextBox.Text + "  -------------" + global::Microsoft.VisualBasic.Constants.vbCrLf);

            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(14.0d), global::System.Drawing.FontStyle.Bold);
            printform.AppendText(TwoCol("Total Incl VAT", global::DordaFen.My.MyProject.Forms.MainTransaction2.BillAmountNet.Text, left2) + global::Microsoft.VisualBasic.Constants.vbCrLf);

            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText("----------------------------------" + global::Microsoft.VisualBasic.Constants.vbCrLf);

            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(9.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText(global::DordaFen.My.MyProject.Forms.MainTransaction2.InWords.Text + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(5.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText(" " + global::Microsoft.VisualBasic.Constants.vbCrLf);

            if (global::DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text == "Cash")
            {
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(9.0d), global::System.Drawing.FontStyle.Bold);
                printform.AppendText("Paid : " + global::DordaFen.My.MyProject.Forms.MainTransaction2.MOPPaidAmtTxt.Text + "  Change : " + global::DordaFen.My.MyProject.Forms.MainTransaction2.MOPBalAmtTxt.Text + global::Microsoft.VisualBasic.Constants.vbCrLf);
            }
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(5.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText(" " + global::Microsoft.VisualBasic.Constants.vbCrLf);

            if (global::DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text == "Cash")
            {
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
                printform.AppendText(TwoCol(global::DordaFen.My.MyProject.Forms.MainTransaction2.MOPCashAccCombo.Text, global::DordaFen.My.MyProject.Forms.MainTransaction2.MOPBillAmtTxt.Text, left1) + global::Microsoft.VisualBasic.Constants.vbCrLf);
            }
            if (global::DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text == "Bank")
            {
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
                printform.AppendText(TwoCol(global::DordaFen.My.MyProject.Forms.MainTransaction2.BankCmb.Text, global::DordaFen.My.MyProject.Forms.MainTransaction2.BankAmt.Text, left1) + global::Microsoft.VisualBasic.Constants.vbCrLf);
            }
            if (global::DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text == "Credit")
            {
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
                printform.AppendText(TwoCol("Credit", global::DordaFen.My.MyProject.Forms.MainTransaction2.MOPPartyBillAmt.Text, left1) + global::Microsoft.VisualBasic.Constants.vbCrLf);
            }
            if (global::DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text == "Mixed")
            {
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
                printform.AppendText(TwoCol(global::DordaFen.My.MyProject.Forms.MainTransaction2.MixCashCmb.Text, global::DordaFen.My.MyProject.Forms.MainTransaction2.MixCashAmt.Text, left1) + global::Microsoft.VisualBasic.Constants.vbCrLf);
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
                printform.AppendText(TwoCol(global::DordaFen.My.MyProject.Forms.MainTransaction2.MixBankCmb.Text, global::DordaFen.My.MyProject.Forms.MainTransaction2.MixBankAmt.Text, left1) + global::Microsoft.VisualBasic.Constants.vbCrLf);
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
                printform.AppendText(TwoCol("Credit", global::DordaFen.My.MyProject.Forms.MainTransaction2.MixPartyAmt.Text, left1) + global::Microsoft.VisualBasic.Constants.vbCrLf);
            }

            if (global::DordaFen.My.MyProject.Forms.MdiMainFrm.BankTranferIDorIBANTextBox.Text != "")
            {
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(5.0d), global::System.Drawing.FontStyle.Regular);
                printform.AppendText(" " + global::Microsoft.VisualBasic.Constants.vbCrLf);
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
                printform.AppendText("----------------------------------" + global::Microsoft.VisualBasic.Constants.vbCrLf);
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
                printform.AppendText("SCAN TO PAY" + global::Microsoft.VisualBasic.Constants.vbCrLf);
                if (global::DordaFen.My.MyProject.Forms.MdiMainFrm.BankPaymetnQRPictureBox.Image != null)
                {
                    int size = 144;
                    var bmp = new global::System.Drawing.Bitmap(size, size);
                    using (var g = global::System.Drawing.Graphics.FromImage(bmp))
                    {
                        g.InterpolationMode = global::System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic;
                        g.DrawImage(global::DordaFen.My.MyProject.Forms.MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, size, size);
                    }
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength;
                    RichTextBox1.SelectionLength = 0;
                    RichTextBox1.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
                    global::System.Windows.Forms.Clipboard.SetImage(bmp);
                    RichTextBox1.Paste();
                    RichTextBox1.AppendText(global::Microsoft.VisualBasic.Constants.vbCrLf);
                }
                printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
                printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Bold);
                printform.AppendText(global::DordaFen.My.MyProject.Forms.MdiMainFrm.BankTranferIDorIBANTextBox.Text + global::Microsoft.VisualBasic.Constants.vbCrLf);
            }

            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText("----------------------------------" + global::Microsoft.VisualBasic.Constants.vbCrLf);

            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(5.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText(" " + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Left;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(8.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText(global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[71].Value, global::Microsoft.VisualBasic.Constants.vbCrLf)));
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText("..." + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform.SelectionAlignment = global::System.Windows.Forms.HorizontalAlignment.Center;
            printform.SelectionFont = new global::System.Drawing.Font("Consolas", (float)(10.0d), global::System.Drawing.FontStyle.Regular);
            printform.AppendText("." + global::Microsoft.VisualBasic.Constants.vbCrLf);
            printform = null;
        }
    }
}
