/*
 * Builds a printable receipt by clearing RichTextBox1 and appending formatted lines read from
 * other open forms. The company header comes from MdiMainFrm, and the voucher heading, order
 * details, item rows, totals and payment lines come from MainTransaction2. Before each AppendText
 * the code sets SelectionAlignment and SelectionFont, so each piece takes the style set just
 * before it. VATDetailsChk picks one of two item-table layouts. An optional scan-to-pay image is
 * inserted through the clipboard, and a footer is taken from the voucher settings row, which must
 * be selected before this runs.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
	public partial class InvQuickPrintFrm : Form
	{
		/// <summary>
		/// Rewrites the receipt from scratch on each call. It reads CurrentRow of
		/// VoucherSettingTBLDataGridView in the header and footer, so a grid with no current row
		/// makes those lines throw a NullReferenceException before the receipt is complete.
		/// </summary>
		private void Restaurant_VAT_Mini_1()
		{
			RichTextBox richTextBox1 = RichTextBox1;
			// Clearing first keeps repeated calls from stacking one receipt under another.
			richTextBox1.Clear();
			// obj, richTextBox1 and RichTextBox1 all refer to the same control, which is why the
			// image block further down can use RichTextBox1 directly.
			RichTextBox obj = richTextBox1;
			obj.SelectionAlignment = HorizontalAlignment.Center;
			obj.SelectionFont = new Font("Consolas", 13f, FontStyle.Bold);
			obj.AppendText(DordaFen.My.MyProject.Forms.MdiMainFrm.ComNameTextBox.Text + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Center;
			obj.SelectionFont = new Font("Consolas", 8f, FontStyle.Regular);
			obj.AppendText(DordaFen.My.MyProject.Forms.MdiMainFrm.ComAddressTextBox.Text + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Center;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
			obj.AppendText("VAT No. : " + DordaFen.My.MyProject.Forms.MdiMainFrm.ComTaxNoTextBox.Text + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Center;
			// A single space in a 5-point font acts as a thin vertical gap between blocks; the
			// 2-point line below gives an even smaller gap.
			obj.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
			obj.AppendText(" " + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
			obj.AppendText("----------------------------------" + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Center;
			obj.SelectionFont = new Font("Consolas", 14f, FontStyle.Bold);
			// Cell 53 of the selected voucher settings row supplies the large centred heading;
			// ConcatenateObject lets the untyped cell value be joined with the newline.
			obj.AppendText(Conversions.ToString(Operators.ConcatenateObject(DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[53].Value, Environment.NewLine)));
			obj.SelectionAlignment = HorizontalAlignment.Center;
			obj.SelectionFont = new Font("Consolas", 2f, FontStyle.Regular);
			obj.AppendText(" " + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
			// The line is joined as cell 55, " : ", cell 56, VcNoTxt, cell 57. For example, cells
			// "No", "A-" and "/X" with VcNoTxt "17" print "No : A-17/X".
			obj.AppendText(Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[55].Value, " : "), DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[56].Value), DordaFen.My.MyProject.Forms.MainTransaction2.VcNoTxt.Text), DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[57].Value), Environment.NewLine)));
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
			obj.AppendText("Date : " + DordaFen.My.MyProject.Forms.MainTransaction2.DatePicMain.Text + " - " + DordaFen.My.MyProject.Forms.MainTransaction2.TimePicMain.Text + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
			obj.AppendText("Waiter : " + DordaFen.My.MyProject.Forms.MainTransaction2.EmployeeTxt.Text + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
			obj.AppendText("Order Type : " + DordaFen.My.MyProject.Forms.MainTransaction2.ordertypttxt.Text + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
			obj.AppendText("Location : " + DordaFen.My.MyProject.Forms.MainTransaction2.orderrefertxt.Text + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Center;
			obj.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
			obj.AppendText(" " + Environment.NewLine);
			// Checked gives the wide table with rate and VAT columns; unchecked gives the compact
			// serial/item/qty/total table.
			if (VATDetailsChk.Checked)
			{
				obj.SelectionAlignment = HorizontalAlignment.Left;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
				obj.AppendText("----------------------------------" + Environment.NewLine);
				obj.AppendText("Description  Qty  Rate  VAT%  Total" + Environment.NewLine);
				obj.AppendText("----------------------------------" + Environment.NewLine);
				// The loop runs from 0 to RowCount - 1, so an empty grid gives RowCount 0, num -1,
				// and only the header and closing rule are printed.
				int num = checked(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1);
				for (int i = 0; i <= num; i = checked(i + 1))
				{
					// Convert.ToString turns a null cell into an empty string, so a blank
					// description yields no chunks and the row falls back to "" in the description
					// column.
					string text = Convert.ToString(RuntimeHelpers.GetObjectValue(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[15].Value));
					decimal result = 0m;
					// A value that fails to parse leaves result at 0, so it prints as "0.00"
					// instead of throwing; parsing follows the current culture.
					decimal.TryParse(Convert.ToString(RuntimeHelpers.GetObjectValue(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[28].Value)), out result);
					string text2 = result.ToString("0.00");
					decimal result2 = 0m;
					decimal.TryParse(Convert.ToString(RuntimeHelpers.GetObjectValue(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[31].Value)), out result2);
					string text3 = result2.ToString("0.000");
					decimal result3 = 0m;
					// The VAT rate prints with no decimals and a trailing percent sign, so 15
					// becomes "15%".
					decimal.TryParse(Convert.ToString(RuntimeHelpers.GetObjectValue(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[27].Value)), out result3);
					string text4 = result3.ToString("0") + "%";
					// FormattedValue uses the grid column's own display format, unlike the three
					// parsed numbers above.
					string text5 = DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[49].FormattedValue.ToString();
					string text6 = text;
					List<string> list = new List<string>();
					// Splits the description into 10-character chunks. A 23-character name gives
					// chunks of 10, 10 and 3, and only the first shares the line with the numbers.
					while (text6.Length > 0)
					{
						if (text6.Length > 10)
						{
							list.Add(text6.Substring(0, 10));
							text6 = text6.Substring(10);
						}
						else
						{
							list.Add(text6);
							text6 = "";
						}
					}
					// Column widths are 10 + 6 + 1 + 7 + 1 + 3 + 1 + 6 = 35 characters. PadLeft
					// never truncates, so a value wider than its column, such as "100%", pushes
					// the later columns right.
					obj.AppendText((list.Count > 0 ? list[0] : "").PadRight(10) + text2.PadLeft(6) + " " + text3.PadLeft(7) + " " + text4.PadLeft(3) + " " + text5.PadLeft(6) + Environment.NewLine);
					// Continuation chunks go on their own lines with no numbers; a description of
					// 10 characters or fewer adds none.
					for (int count = 1; count <= checked(list.Count - 1); count = checked(count + 1))
					{
						obj.AppendText(list[count].PadRight(10) + Environment.NewLine);
					}
				}
				obj.AppendText("----------------------------------" + Environment.NewLine);
			}
			else
			{
				// The compact layout has no rate or VAT columns and wraps the item name at 15
				// characters instead of 10.
				obj.SelectionAlignment = HorizontalAlignment.Left;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
				obj.SelectionAlignment = HorizontalAlignment.Left;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
				obj.AppendText("----------------------------------" + Environment.NewLine);
				obj.SelectionAlignment = HorizontalAlignment.Left;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
				obj.AppendText("S.  Item               Qty     Total" + Environment.NewLine);
				obj.SelectionAlignment = HorizontalAlignment.Left;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
				obj.AppendText("----------------------------------" + Environment.NewLine);
				int num2 = checked(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1);
				for (int i = 0; i <= num2; i = checked(i + 1))
				{
					// Cell 14 fills the two-character serial column; cell 15 is the same
					// description cell the VAT layout uses.
					string text7 = Convert.ToString(RuntimeHelpers.GetObjectValue(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[14].Value));
					string text8 = Convert.ToString(RuntimeHelpers.GetObjectValue(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[15].Value));
					decimal result4 = 0m;
					decimal.TryParse(Convert.ToString(RuntimeHelpers.GetObjectValue(DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[28].Value)), out result4);
					string text9 = result4.ToString("0.00");
					string text10 = DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[i].Cells[45].FormattedValue.ToString();
					List<string> list2 = new List<string>();
					// This consumes text8 chunk by chunk. A 32-character name gives 15, 15 and 2,
					// so it takes three printed lines.
					while (text8.Length > 0)
					{
						if (text8.Length > 15)
						{
							list2.Add(text8.Substring(0, 15));
							text8 = text8.Substring(15);
						}
						else
						{
							list2.Add(text8);
							text8 = "";
						}
					}
					obj.SelectionAlignment = HorizontalAlignment.Left;
					// Widths are 2 + 2 + 15 + 6 + 2 + 9 = 36 characters. Cell 28 fills the Qty
					// column here, as in the VAT layout, and cell 45 supplies the formatted total.
					obj.AppendText(text7.PadRight(2) + "  " + (list2.Count > 0 ? list2[0] : "").PadRight(15) + text9.PadLeft(6) + "  " + text10.PadLeft(9) + Environment.NewLine);
					for (int count2 = 1; count2 <= checked(list2.Count - 1); count2 = checked(count2 + 1))
					{
						obj.SelectionAlignment = HorizontalAlignment.Left;
						// Four leading spaces match the serial column plus its gap, so wrapped
						// name chunks start under the first chunk.
						obj.AppendText("    " + list2[count2].PadRight(15) + Environment.NewLine);
					}
				}
				obj.SelectionAlignment = HorizontalAlignment.Left;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
				obj.AppendText("----------------------------------" + Environment.NewLine);
			}
			obj.SelectionAlignment = HorizontalAlignment.Center;
			obj.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
			obj.AppendText(" " + Environment.NewLine);
			// num3 is the width passed to TwoCol for the 10-point lines. num4 is the smaller width
			// used for the single 14-point "Total Incl VAT" line.
			int num3 = 35;
			int num4 = 25;
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
			// Each totals line pairs a fixed label with the text shown in the matching
			// MainTransaction2 control, so the amounts print exactly as displayed there.
			obj.AppendText(TwoCol("Total Excl VAT", DordaFen.My.MyProject.Forms.MainTransaction2.TotalBillAmt.Text, num3) + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
			obj.AppendText(TwoCol("Discount", DordaFen.My.MyProject.Forms.MainTransaction2.PurBillDiscountTextBox.Text, num3) + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
			obj.AppendText(TwoCol("Taxable", DordaFen.My.MyProject.Forms.MainTransaction2.TaxableTotalTXT.Text, num3) + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
			obj.AppendText(TwoCol("Non Taxable", DordaFen.My.MyProject.Forms.MainTransaction2.NonTaxableTxt.Text, num3) + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
			// The label text is fixed; the amount comes from whatever TotalTaxTxt shows.
			obj.AppendText(TwoCol("Total VAT 10%", DordaFen.My.MyProject.Forms.MainTransaction2.TotalTaxTxt.Text, num3) + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
			obj.AppendText(TwoCol("Round Off", DordaFen.My.MyProject.Forms.MainTransaction2.Label69.Text, num3) + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
			// A separator with the company currency symbol from MdiMainFrm in its middle
			// introduces the grand total.
			obj.AppendText("-------------  " + DordaFen.My.MyProject.Forms.MdiMainFrm.ComSymbolTextBox.Text + "  -------------" + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 14f, FontStyle.Bold);
			obj.AppendText(TwoCol("Total Incl VAT", DordaFen.My.MyProject.Forms.MainTransaction2.BillAmountNet.Text, num4) + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
			obj.AppendText("----------------------------------" + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Center;
			obj.SelectionFont = new Font("Consolas", 9f, FontStyle.Regular);
			// The amount in words is copied as displayed in MainTransaction2.InWords.
			obj.AppendText(DordaFen.My.MyProject.Forms.MainTransaction2.InWords.Text + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Center;
			obj.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
			obj.AppendText(" " + Environment.NewLine);
			// CompareString with TextCompare false is a case-sensitive binary comparison, so only
			// the exact text "Cash" prints the paid and change amounts.
			if (Operators.CompareString(DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Cash", TextCompare: false) == 0)
			{
				obj.SelectionAlignment = HorizontalAlignment.Center;
				obj.SelectionFont = new Font("Consolas", 9f, FontStyle.Bold);
				obj.AppendText("Paid : " + DordaFen.My.MyProject.Forms.MainTransaction2.MOPPaidAmtTxt.Text + "  Change : " + DordaFen.My.MyProject.Forms.MainTransaction2.MOPBalAmtTxt.Text + Environment.NewLine);
			}
			obj.SelectionAlignment = HorizontalAlignment.Center;
			obj.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
			obj.AppendText(" " + Environment.NewLine);
			// A second Cash check after the spacer adds the cash account and amount line. The four
			// mode checks are separate ifs, but since they test one text value against different
			// strings, at most one of them matches.
			if (Operators.CompareString(DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Cash", TextCompare: false) == 0)
			{
				obj.SelectionAlignment = HorizontalAlignment.Left;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
				obj.AppendText(TwoCol(DordaFen.My.MyProject.Forms.MainTransaction2.MOPCashAccCombo.Text, DordaFen.My.MyProject.Forms.MainTransaction2.MOPBillAmtTxt.Text, num3) + Environment.NewLine);
			}
			if (Operators.CompareString(DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Bank", TextCompare: false) == 0)
			{
				obj.SelectionAlignment = HorizontalAlignment.Left;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
				obj.AppendText(TwoCol(DordaFen.My.MyProject.Forms.MainTransaction2.BankCmb.Text, DordaFen.My.MyProject.Forms.MainTransaction2.BankAmt.Text, num3) + Environment.NewLine);
			}
			if (Operators.CompareString(DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Credit", TextCompare: false) == 0)
			{
				obj.SelectionAlignment = HorizontalAlignment.Left;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
				obj.AppendText(TwoCol("Credit", DordaFen.My.MyProject.Forms.MainTransaction2.MOPPartyBillAmt.Text, num3) + Environment.NewLine);
			}
			// Mixed payment prints three lines: the cash account and amount, the bank account and
			// amount, and the credit amount.
			if (Operators.CompareString(DordaFen.My.MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text, "Mixed", TextCompare: false) == 0)
			{
				obj.SelectionAlignment = HorizontalAlignment.Left;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
				obj.AppendText(TwoCol(DordaFen.My.MyProject.Forms.MainTransaction2.MixCashCmb.Text, DordaFen.My.MyProject.Forms.MainTransaction2.MixCashAmt.Text, num3) + Environment.NewLine);
				obj.SelectionAlignment = HorizontalAlignment.Left;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
				obj.AppendText(TwoCol(DordaFen.My.MyProject.Forms.MainTransaction2.MixBankCmb.Text, DordaFen.My.MyProject.Forms.MainTransaction2.MixBankAmt.Text, num3) + Environment.NewLine);
				obj.SelectionAlignment = HorizontalAlignment.Left;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
				obj.AppendText(TwoCol("Credit", DordaFen.My.MyProject.Forms.MainTransaction2.MixPartyAmt.Text, num3) + Environment.NewLine);
			}
			// The whole scan-to-pay block appears only when the transfer ID text in MdiMainFrm is
			// non-empty. The picture inside it is optional and is skipped when no image is loaded.
			if (Operators.CompareString(DordaFen.My.MyProject.Forms.MdiMainFrm.BankTranferIDorIBANTextBox.Text, "", TextCompare: false) != 0)
			{
				obj.SelectionAlignment = HorizontalAlignment.Center;
				obj.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
				obj.AppendText(" " + Environment.NewLine);
				obj.SelectionAlignment = HorizontalAlignment.Left;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
				obj.AppendText("----------------------------------" + Environment.NewLine);
				obj.SelectionAlignment = HorizontalAlignment.Center;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
				obj.AppendText("SCAN TO PAY" + Environment.NewLine);
				if (DordaFen.My.MyProject.Forms.MdiMainFrm.BankPaymetnQRPictureBox.Image != null)
				{
					// The QR image is redrawn into a 144 by 144 pixel bitmap with bicubic
					// interpolation, so its printed size stays the same whatever the source
					// resolution.
					int num5 = 144;
					Bitmap bitmap = new Bitmap(num5, num5);
					using (Graphics graphics = Graphics.FromImage(bitmap))
					{
						graphics.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic;
						graphics.DrawImage(DordaFen.My.MyProject.Forms.MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, num5, num5);
					}
					// Moving the caret to the end with an empty selection makes the paste land
					// after the text already appended, centred like the heading above it.
					RichTextBox1.SelectionStart = RichTextBox1.TextLength;
					RichTextBox1.SelectionLength = 0;
					RichTextBox1.SelectionAlignment = HorizontalAlignment.Center;
					// RichTextBox has no direct image insert here, so the bitmap goes through the
					// clipboard. This replaces whatever the user had copied, and Clipboard calls
					// need an STA thread such as the UI thread.
					Clipboard.SetImage(bitmap);
					RichTextBox1.Paste();
					// The newline keeps the transfer ID text below from sitting on the same line
					// as the pasted image.
					RichTextBox1.AppendText(Environment.NewLine);
				}
				obj.SelectionAlignment = HorizontalAlignment.Center;
				obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Bold);
				obj.AppendText(DordaFen.My.MyProject.Forms.MdiMainFrm.BankTranferIDorIBANTextBox.Text + Environment.NewLine);
			}
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
			obj.AppendText("----------------------------------" + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Center;
			obj.SelectionFont = new Font("Consolas", 5f, FontStyle.Regular);
			obj.AppendText(" " + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Left;
			obj.SelectionFont = new Font("Consolas", 8f, FontStyle.Regular);
			// Cell 71 of the selected voucher settings row supplies the left-aligned footer text
			// in a small font.
			obj.AppendText(Conversions.ToString(Operators.ConcatenateObject(DordaFen.My.MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[71].Value, Environment.NewLine)));
			obj.SelectionAlignment = HorizontalAlignment.Center;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
			// The receipt always ends with these two short centred lines after the footer.
			obj.AppendText("..." + Environment.NewLine);
			obj.SelectionAlignment = HorizontalAlignment.Center;
			obj.SelectionFont = new Font("Consolas", 10f, FontStyle.Regular);
			obj.AppendText("." + Environment.NewLine);
		}
	}
}
