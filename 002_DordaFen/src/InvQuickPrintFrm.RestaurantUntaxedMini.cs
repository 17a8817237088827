/*
 * Builds a narrow restaurant receipt without a VAT total into RichTextBox1 and runs the form's
 * startup and preview flow. Company details come from MdiMainFrm, and voucher, line-item, total
 * and payment data come from MainTransaction2. On load, the form fills three printer lists from
 * the installed printers and calls LoadQuickPrintSettings. It then dispatches on TemplateCombo
 * text to one of eight receipt builders; the preview button repeats that dispatch. Two checkboxes
 * show or hide the second and third printer lists, both at load and whenever they change.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Printing;
using System.IO.Compression;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using DordaFen.My;
using Microsoft.VisualBasic.CompilerServices;
using QRCoder;

namespace DordaFen;

public partial class InvQuickPrintFrm : Form
{
	/// <summary>
	/// Character range with the same layout as the Win32 CHARRANGE structure, held in the chrg
	/// field of FORMATRANGE.
	/// </summary>
	private struct CHARRANGE
	{
		/// <summary>
		/// First character of the range; by Win32 convention, cpMin 0 with cpMax -1 covers all the
		/// text.
		/// </summary>
		public int cpMin;

		public int cpMax;
	}

	/// <summary>
	/// Mirrors the Win32 FORMATRANGE structure used by rich edit controls when formatting text for
	/// a device. The field order must stay as it is so the structure marshals with the layout Win32
	/// expects.
	/// </summary>
	private struct FORMATRANGE
	{
		/// <summary>
		/// Device context that the text is rendered onto.
		/// </summary>
		public nint hdc;

		/// <summary>
		/// Device context used for measuring and laying out the text, which may differ from the one
		/// rendered onto.
		/// </summary>
		public nint hdcTarget;

		/// <summary>
		/// Area to render into; Win32 gives these edges in twips.
		/// </summary>
		public RECT rc;

		/// <summary>
		/// Full page area, also in twips.
		/// </summary>
		public RECT rcPage;

		public CHARRANGE chrg;
	}

	/// <summary>
	/// Four integer edges in the Win32 RECT layout, so it can sit inside FORMATRANGE unchanged.
	/// </summary>
	private struct RECT
	{
		public int Left;

		public int Top;

		public int Right;

		public int Bottom;
	}

/// <summary>
/// Writes the receipt top to bottom by appending text at the end of RichTextBox1. Each
/// SelectionAlignment and SelectionFont assignment just before an AppendText sets the formatting
/// that the appended text takes, because the caret stays at the end. Moving any block therefore
/// needs its format lines moved with it.
/// </summary>
private void Restaurant_Without_VAT_Mini_1()
{

            var rtb = RichTextBox1;
            // Clearing first means a second call, for example from the preview button, replaces
            // the receipt instead of adding to it.
            rtb.Clear();

            // === HEADER ===
            rtb.SelectionAlignment = HorizontalAlignment.Center;
            // Consolas is monospaced, so the padded columns and dash rules below line up only
            // while this family is kept.
            rtb.SelectionFont = new Font("Consolas", 13F, FontStyle.Bold);
            rtb.AppendText(MyProject.Forms.MdiMainFrm.ComNameTextBox.Text + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Center;
            rtb.SelectionFont = new Font("Consolas", 8F, FontStyle.Regular);
            rtb.AppendText(MyProject.Forms.MdiMainFrm.ComAddressTextBox.Text + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Center;
            // A blank line in a 5 point font acts as a small vertical gap; the 2 point blank line
            // further down gives an even smaller one.
            rtb.SelectionFont = new Font("Consolas", 5F, FontStyle.Regular);
            rtb.AppendText(" " + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Left;
            rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Regular);
            rtb.AppendText("----------------------------------" + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Center;
            rtb.SelectionFont = new Font("Consolas", 14F, FontStyle.Bold);
            // Cells[53] of the current voucher-setting row becomes the large centred title. This
            // and the other CurrentRow reads throw if the grid has no current row.
            rtb.AppendText(Conversions.ToString(Operators.ConcatenateObject(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[53].Value, Environment.NewLine)));

            rtb.SelectionAlignment = HorizontalAlignment.Center;
            rtb.SelectionFont = new Font("Consolas", 2F, FontStyle.Regular);
            rtb.AppendText(" " + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Left;
            rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
            // Joins Cells[55], " : ", Cells[56], the voucher number text and Cells[57], with no
            // other separators. If the cells held "Bill No", "R-" and "" and the number were 125,
            // the line would read "Bill No : R-125".
            rtb.AppendText(
                Conversions.ToString(
                    Operators.ConcatenateObject(
                        Operators.ConcatenateObject(
                            Operators.ConcatenateObject(
                                Operators.ConcatenateObject(
                                    Operators.ConcatenateObject(
                                        MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[55].Value,
                                        " : "),
                                    MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[56].Value),
                                MyProject.Forms.MainTransaction2.VcNoTxt.Text),
                            MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[57].Value),
                        Environment.NewLine)));

            rtb.SelectionAlignment = HorizontalAlignment.Left;
            rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
            rtb.AppendText("Date : " + MyProject.Forms.MainTransaction2.DatePicMain.Text + " - " + MyProject.Forms.MainTransaction2.TimePicMain.Text + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Left;
            rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
            rtb.AppendText("Waiter : " + MyProject.Forms.MainTransaction2.EmployeeTxt.Text + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Left;
            rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
            rtb.AppendText("Order Type : " + MyProject.Forms.MainTransaction2.ordertypttxt.Text + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Left;
            rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
            rtb.AppendText("Location : " + MyProject.Forms.MainTransaction2.orderrefertxt.Text + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Center;
            rtb.SelectionFont = new Font("Consolas", 5F, FontStyle.Regular);
            rtb.AppendText(" " + Environment.NewLine);


            // === TABLE HEADER ===
            if (VATDetailsChk.Checked)
            {
                rtb.SelectionAlignment = HorizontalAlignment.Left;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Regular);
                rtb.AppendText("----------------------------------" + Environment.NewLine);
                rtb.AppendText("Description  Qty  Rate  VAT%  Total" + Environment.NewLine); // Header row
                rtb.AppendText("----------------------------------" + Environment.NewLine);

                // When the grid has no rows, endRow is -1 and the loop does not run, so only the
                // header and rules are printed.
                int endRow = MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1;
                for (int r = 0; r <= endRow; r++)
                {
                    string itemName = Convert.ToString(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[r].Cells[15].Value);

                    decimal temp = 0;
                    // TryParse sets temp to 0 when the text is blank or not a number in the
                    // current culture, so such a row shows quantity 0.00.
                    decimal.TryParse(Convert.ToString(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[r].Cells[28].Value), out temp);
                    string Qty = temp.ToString("0.00");
                    decimal temp2 = 0;
                    decimal.TryParse(Convert.ToString(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[r].Cells[31].Value), out temp2);
                    string Rate = temp2.ToString("0.000");
                    decimal temp3 = 0;
                    decimal.TryParse(Convert.ToString(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[r].Cells[27].Value), out temp3);
                    // The "0" format drops decimals, so a rate stored as 15.00 prints as "15%".
                    string Tax = temp3.ToString("0") + "%";
                    // FormattedValue uses the grid column's own display format. This branch reads
                    // Cells[49] for the total, while the other branch reads Cells[45].
                    string Total = MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[r].Cells[49].FormattedValue.ToString();

                    // Splits the item name into 10-character pieces. "Chicken Biryani" (15
                    // characters) becomes "Chicken Bi" and "ryani". A null cell converts to an
                    // empty string, so the list stays empty and the first column is blank.
                    string remaining = itemName;
                    List<string> itemLines = new List<string>();
                    while (remaining.Length > 0)
                    {
                        if (remaining.Length > 10)
                        {
                            itemLines.Add(remaining.Substring(0, 10));
                            remaining = remaining.Substring(10);
                        }
                        else
                        {
                            itemLines.Add(remaining);
                            remaining = "";
                        }
                    }

                    // Minimum widths add to 10+6+1+7+1+3+1+6 = 35 characters. PadLeft never
                    // truncates, so a longer quantity or total pushes the later columns to the
                    // right.
                    rtb.AppendText(
                        (itemLines.Count > 0 ? itemLines[0] : "").PadRight(10) +
                        Qty.PadLeft(6) + " " +
                        Rate.PadLeft(7) + " " +
                        Tax.PadLeft(3) + " " +
                        Total.PadLeft(6) +
                        Environment.NewLine);

                    // Remaining pieces of a long name go on their own lines, under the description
                    // column only.
                    for (int i = 1; i < itemLines.Count; i++)
                    {
                        rtb.AppendText(
                            itemLines[i].PadRight(10) +
                            Environment.NewLine);
                    }
                }

                rtb.AppendText("----------------------------------" + Environment.NewLine);
            }
            else
            {
                rtb.SelectionAlignment = HorizontalAlignment.Left;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Regular);

                
                rtb.SelectionAlignment = HorizontalAlignment.Left;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Regular);
                rtb.AppendText("----------------------------------" + Environment.NewLine);

                
                rtb.SelectionAlignment = HorizontalAlignment.Left;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Regular);
                rtb.AppendText("S.  Item               Qty     Total" + Environment.NewLine);

                rtb.SelectionAlignment = HorizontalAlignment.Left;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Regular);
                rtb.AppendText("----------------------------------" + Environment.NewLine);

                int endRow = MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1;
                for (int r = 0; r <= endRow; r++)
                {
                    // Cells[14] supplies the serial column; values longer than two characters
                    // widen that row.
                    string SI = Convert.ToString(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[r].Cells[14].Value);

                    string itemName = Convert.ToString(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[r].Cells[15].Value);

                    decimal temp = 0;
                    decimal.TryParse(Convert.ToString(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[r].Cells[28].Value), out temp);
                    string Qty = temp.ToString("0.00");
                    string Total = MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[r].Cells[45].FormattedValue.ToString();
                    string remaining = itemName;
                    List<string> itemLines = new List<string>();
                    while (remaining.Length > 0)
                    {
                        // In this layout the item column is 15 characters wide, so names wrap at
                        // 15 instead of 10.
                        if (remaining.Length > 15)
                        {
                            itemLines.Add(remaining.Substring(0, 15));
                            remaining = remaining.Substring(15);
                        }
                        else
                        {
                            itemLines.Add(remaining);
                            remaining = "";
                        }
                    }

                    rtb.SelectionAlignment = HorizontalAlignment.Left;
                    // Widths add to 2+2+15+6+2+9 = 36 characters when no value overflows its
                    // padding.
                    rtb.AppendText(
                        SI.PadRight(2) + "  " +
                        (itemLines.Count > 0 ? itemLines[0] : "").PadRight(15) +
                        Qty.PadLeft(6) + "  " +
                        Total.PadLeft(9) +
                        Environment.NewLine);

                    for (int i = 1; i < itemLines.Count; i++)
                    {
                        rtb.SelectionAlignment = HorizontalAlignment.Left;
                        // The four spaces match the two-character serial plus its two-space gap,
                        // so continuation text starts under the item column.
                        rtb.AppendText(
                            "    " + // indent for continuation
                            itemLines[i].PadRight(15) +
                            Environment.NewLine);
                    }
                }

                
                rtb.SelectionAlignment = HorizontalAlignment.Left;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Regular);
                rtb.AppendText("----------------------------------" + Environment.NewLine);
            }
            rtb.SelectionAlignment = HorizontalAlignment.Center;
            rtb.SelectionFont = new Font("Consolas", 5F, FontStyle.Regular);
            rtb.AppendText(" " + Environment.NewLine);
            // Width arguments passed to TwoCol. The smaller value goes with the 14 point Net Total
            // line, where each character is wider than at 10 point.
            int rightWidth = 35;
            int totalWidth = 25;

            rtb.SelectionAlignment = HorizontalAlignment.Left;
            rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
            // Grand total, discount and round-off are copied as the text the transaction form
            // currently shows, without reformatting.
            rtb.AppendText(TwoCol("Grand Total", MyProject.Forms.MainTransaction2.TotalBillAmt.Text, rightWidth) + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Left;
            rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
            rtb.AppendText(TwoCol("Discount", MyProject.Forms.MainTransaction2.PurBillDiscountTextBox.Text, rightWidth) + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Left;
            rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
            rtb.AppendText(TwoCol("Round Off", MyProject.Forms.MainTransaction2.Label69.Text, rightWidth) + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Left;
            rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Regular);
            // The text of ComSymbolTextBox, set between two dash runs, separates the subtotal
            // block from the net total.
            rtb.AppendText("-------------  " + MyProject.Forms.MdiMainFrm.ComSymbolTextBox.Text + "  -------------" + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Left;
            rtb.SelectionFont = new Font("Consolas", 14F, FontStyle.Bold);
            rtb.AppendText(TwoCol("Net Total", MyProject.Forms.MainTransaction2.BillAmountNet.Text, totalWidth) + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Left;
            rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Regular);
            rtb.AppendText("----------------------------------" + Environment.NewLine);

            // In Words
            rtb.SelectionAlignment = HorizontalAlignment.Center;
            rtb.SelectionFont = new Font("Consolas", 9F, FontStyle.Regular);
            // The amount-in-words text is printed as MainTransaction2 already holds it.
            rtb.AppendText(MyProject.Forms.MainTransaction2.InWords.Text + Environment.NewLine);

            rtb.SelectionAlignment = HorizontalAlignment.Center;
            rtb.SelectionFont = new Font("Consolas", 5F, FontStyle.Regular);
            rtb.AppendText(" " + Environment.NewLine);


            // === PAYMENT DETAILS ===
            if (Operators.CompareString(MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Cash", false) == 0)
            {
                rtb.SelectionAlignment = HorizontalAlignment.Center;
                rtb.SelectionFont = new Font("Consolas", 9F, FontStyle.Bold);
                rtb.AppendText("Paid : " + MyProject.Forms.MainTransaction2.MOPPaidAmtTxt.Text + "  Change : " + MyProject.Forms.MainTransaction2.MOPBalAmtTxt.Text + Environment.NewLine);
            }

            rtb.SelectionAlignment = HorizontalAlignment.Center;
            rtb.SelectionFont = new Font("Consolas", 5F, FontStyle.Regular);
            rtb.AppendText(" " + Environment.NewLine);
            if (Operators.CompareString(MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Cash", false) == 0)
            {
                rtb.SelectionAlignment = HorizontalAlignment.Left;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
                rtb.AppendText(TwoCol(MyProject.Forms.MainTransaction2.MOPCashAccCombo.Text, MyProject.Forms.MainTransaction2.MOPBillAmtTxt.Text, rightWidth) + Environment.NewLine);
            }

            // Each payment mode is checked on its own; a mode text that matches none of the four
            // strings prints no payment lines.
            if (Operators.CompareString(MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Bank", false) == 0)
            {
                rtb.SelectionAlignment = HorizontalAlignment.Left;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
                rtb.AppendText(TwoCol(MyProject.Forms.MainTransaction2.BankCmb.Text, MyProject.Forms.MainTransaction2.BankAmt.Text, rightWidth) + Environment.NewLine);
            }

            if (Operators.CompareString(MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Credit", false) == 0)
            {
                rtb.SelectionAlignment = HorizontalAlignment.Left;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
                rtb.AppendText(TwoCol("Credit", MyProject.Forms.MainTransaction2.MOPPartyBillAmt.Text, rightWidth) + Environment.NewLine);
            }

            // Mixed prints all three lines (cash account, bank account and credit), even when one
            // of the amounts is empty or zero.
            if (Operators.CompareString(MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Mixed", false) == 0)
            {
                rtb.SelectionAlignment = HorizontalAlignment.Left;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
                rtb.AppendText(TwoCol(MyProject.Forms.MainTransaction2.MixCashCmb.Text, MyProject.Forms.MainTransaction2.MixCashAmt.Text, rightWidth) + Environment.NewLine);
                rtb.SelectionAlignment = HorizontalAlignment.Left;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
                rtb.AppendText(TwoCol(MyProject.Forms.MainTransaction2.MixBankCmb.Text, MyProject.Forms.MainTransaction2.MixBankAmt.Text, rightWidth) + Environment.NewLine);
                rtb.SelectionAlignment = HorizontalAlignment.Left;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
                rtb.AppendText(TwoCol("Credit", MyProject.Forms.MainTransaction2.MixPartyAmt.Text, rightWidth) + Environment.NewLine);
            }
            // The scan-to-pay section appears only when the transfer ID text is not empty. Inside
            // it, the QR image is optional, but the ID text is always printed.
            if (Operators.CompareString(MyProject.Forms.MdiMainFrm.BankTranferIDorIBANTextBox.Text, "", false) != 0)
            {
                rtb.SelectionAlignment = HorizontalAlignment.Center;
                rtb.SelectionFont = new Font("Consolas", 5F, FontStyle.Regular);
                rtb.AppendText(" " + Environment.NewLine);
                rtb.SelectionAlignment = HorizontalAlignment.Left;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Regular);
                rtb.AppendText("----------------------------------" + Environment.NewLine);
                rtb.SelectionAlignment = HorizontalAlignment.Center;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
                rtb.AppendText("SCAN TO PAY" + Environment.NewLine);
                if (MyProject.Forms.MdiMainFrm.BankPaymetnQRPictureBox.Image != null)
                {
                    // Scale the QR before inserting

                    int qrSize = 144; // pixels

                    Bitmap qrResized = new Bitmap(qrSize, qrSize);
                    using (Graphics g = Graphics.FromImage(qrResized))
                    {
                        g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic;
                        g.DrawImage(MyProject.Forms.MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, qrSize, qrSize);
                    }
                    // Moves the caret to the end with nothing selected, so the paste below inserts
                    // the image after the existing text instead of replacing a selection.
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength;
                    RichTextBox1.SelectionLength = 0;

                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center;
                    // The bitmap is inserted by putting it on the clipboard and pasting, which
                    // replaces whatever the clipboard held. Clipboard calls need an STA thread.
                    Clipboard.SetImage(qrResized);
                    RichTextBox1.Paste();
                    // Ends the image line so the transfer ID text starts on a new line below the
                    // QR.
                    RichTextBox1.AppendText(Environment.NewLine);
                }
                rtb.SelectionAlignment = HorizontalAlignment.Center;
                rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Bold);
                rtb.AppendText(MyProject.Forms.MdiMainFrm.BankTranferIDorIBANTextBox.Text + Environment.NewLine);
            }
            // === FOOTER ===
            rtb.SelectionAlignment = HorizontalAlignment.Left;
            rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Regular);
            rtb.AppendText("----------------------------------" + Environment.NewLine);
            rtb.SelectionAlignment = HorizontalAlignment.Center;
            rtb.SelectionFont = new Font("Consolas", 5F, FontStyle.Regular);
            rtb.AppendText(" " + Environment.NewLine);
            rtb.SelectionAlignment = HorizontalAlignment.Left;
            rtb.SelectionFont = new Font("Consolas", 8F, FontStyle.Regular);
            // Cells[71] of the current voucher-setting row supplies the footer text.
            rtb.AppendText(Conversions.ToString(Operators.ConcatenateObject(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[71].Value, Environment.NewLine)));
            rtb.SelectionAlignment = HorizontalAlignment.Center;
            rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Regular);
            rtb.AppendText("..." + Environment.NewLine);
            rtb.SelectionAlignment = HorizontalAlignment.Center;
            rtb.SelectionFont = new Font("Consolas", 10F, FontStyle.Regular);
            rtb.AppendText("." + Environment.NewLine);

            
            // Clears only the local reference; RichTextBox1 keeps the finished receipt.
            rtb = null;
	}

	/// <summary>
	/// Startup sequence: set up the view for design or normal mode, fill the printer lists, call
	/// LoadQuickPrintSettings, build the chosen template, then sync the extra printer lists with
	/// their checkboxes.
	/// </summary>
	private void InvQuickPrintFrm_Load(object sender, EventArgs e)
	{
		// In design mode, the picture box is hidden and PrintTimer is stopped. Otherwise the
		// picture box fills the form, covering the other controls, and the timer starts.
		if (MyProject.Forms.MainTransaction2.DesignModeChk.Checked)
		{
			PictureBox1.Visible = false;
			PrintTimer.Enabled = false;
		}
		else
		{
			PictureBox1.Visible = true;
			PictureBox1.Dock = DockStyle.Fill;
			PrintTimer.Enabled = true;
		}
		Printer1Cmb.Items.Clear();
		Printer2Cmb.Items.Clear();
		Printer3Cmb.Items.Clear();
		// The same printer names go to all three lists in the same order, so a given index names
		// the same printer in each list.
		foreach (string installedPrinter in PrinterSettings.InstalledPrinters)
		{
			string item = installedPrinter;

			Printer1Cmb.Items.Add(item);
			Printer2Cmb.Items.Add(item);
			Printer3Cmb.Items.Add(item);
		}
		// The template dispatch comes after this call, so whatever TemplateCombo holds once it
		// returns decides the layout.
		LoadQuickPrintSettings();
		// Exact, case-sensitive comparison against eight template names. Any other text builds
		// nothing, and RichTextBox1 keeps its previous contents.
		if (Operators.CompareString(TemplateCombo.Text, "Standard_VAT_1", false) == 0)
		{
			Standard_VAT_1();
		}
		else if (Operators.CompareString(TemplateCombo.Text, "Standard_Without_VAT_1", false) == 0)
		{
			Standard_Without_VAT_1();
		}
		else if (Operators.CompareString(TemplateCombo.Text, "Standard_VAT_Mini_1", false) == 0)
		{
			Standard_VAT_Mini_1();
		}
		else if (Operators.CompareString(TemplateCombo.Text, "Standard_Without_VAT_Mini_1", false) == 0)
		{
			Standard_Without_VAT_Mini_1();
		}
		else if (Operators.CompareString(TemplateCombo.Text, "Restaurant_VAT_1", false) == 0)
		{
			Restaurant_VAT_1();
		}
		else if (Operators.CompareString(TemplateCombo.Text, "Restaurant_Without_VAT_1", false) == 0)
		{
			Restaurant_Without_VAT_1();
		}
		else if (Operators.CompareString(TemplateCombo.Text, "Restaurant_VAT_Mini_1", false) == 0)
		{
			Restaurant_VAT_Mini_1();
		}
		else if (Operators.CompareString(TemplateCombo.Text, "Restaurant_Without_VAT_Mini_1", false) == 0)
		{
			Restaurant_Without_VAT_Mini_1();
		}
		// Applies the same rule as the CheckedChanged handlers, so the extra printer lists match
		// the checkbox states present at load.
		if (SecondPrintChk.Checked)
		{
			Printer2Cmb.Visible = true;
		}
		else
		{
			Printer2Cmb.Visible = false;
		}
		if (ThirdPrintChk.Checked)
		{
			Printer3Cmb.Visible = true;
		}
		else
		{
			Printer3Cmb.Visible = false;
		}
	}

	/// <summary>
	/// Rebuilds the receipt for the template currently named in TemplateCombo, using the same names
	/// and order as the load handler.
	/// </summary>
	private void PreviewBtn_Click(object sender, EventArgs e)
	{
		if (Operators.CompareString(TemplateCombo.Text, "Standard_VAT_1", false) == 0)
		{
			Standard_VAT_1();
		}
		else if (Operators.CompareString(TemplateCombo.Text, "Standard_Without_VAT_1", false) == 0)
		{
			Standard_Without_VAT_1();
		}
		else if (Operators.CompareString(TemplateCombo.Text, "Standard_VAT_Mini_1", false) == 0)
		{
			Standard_VAT_Mini_1();
		}
		else if (Operators.CompareString(TemplateCombo.Text, "Standard_Without_VAT_Mini_1", false) == 0)
		{
			Standard_Without_VAT_Mini_1();
		}
		else if (Operators.CompareString(TemplateCombo.Text, "Restaurant_VAT_1", false) == 0)
		{
			Restaurant_VAT_1();
		}
		else if (Operators.CompareString(TemplateCombo.Text, "Restaurant_Without_VAT_1", false) == 0)
		{
			Restaurant_Without_VAT_1();
		}
		else if (Operators.CompareString(TemplateCombo.Text, "Restaurant_VAT_Mini_1", false) == 0)
		{
			Restaurant_VAT_Mini_1();
		}
		else if (Operators.CompareString(TemplateCombo.Text, "Restaurant_Without_VAT_Mini_1", false) == 0)
		{
			Restaurant_Without_VAT_Mini_1();
		}
	}

	/// <summary>
	/// The second printer list is shown only while its checkbox is ticked.
	/// </summary>
	private void SecondPrintChk_CheckedChanged(object sender, EventArgs e)
	{
		if (SecondPrintChk.Checked)
		{
			Printer2Cmb.Visible = true;
		}
		else
		{
			Printer2Cmb.Visible = false;
		}
	}

	/// <summary>
	/// The third printer list is shown only while its checkbox is ticked.
	/// </summary>
	private void ThirdPrintChk_CheckedChanged(object sender, EventArgs e)
	{
		if (ThirdPrintChk.Checked)
		{
			Printer3Cmb.Visible = true;
		}
		else
		{
			Printer3Cmb.Visible = false;
		}
	}
}
