/*
 * Builds a balance sheet in the AccTBtbl grid from per-ledger totals, after first running
 * PLBtn_Click on the same form. Each ledger head row is visited in turn through its binding
 * source. For each one, the ledger entry binding source is filtered by date range, ledger name and
 * branch, the visible entry rows are summed, and the resulting balance is written back to the
 * ledger head row. Liabilities and Capital ledgers are listed first, followed by a Net Profit row
 * and a Total Liabilities row; Assets ledgers follow, closed by a Closing Stock row and a Total
 * Assets row. Section totals are read back from the grid itself, so the order in which rows are
 * added decides what each total contains.
 */
using System;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
	public partial class TrialBalanceFrm : global::System.Windows.Forms.Form
	{
		/// <summary>
		/// Fills the grid in two passes over the ledger heads: one for Liabilities and Capital, one
		/// for Assets. On any exception it runs the same clear-and-fill sequence once more inside
		/// the catch block.
		/// </summary>
		private void Bsheet_Click(object sender, global::System.EventArgs e)
		{
			// PLBtn_Click runs before the wait cursor is set and outside the try, so an exception
			// from it reaches the caller unhandled. NetProfitTxt and ClosingStk are read later, so
			// whatever text they hold after this call appears in the Net Profit and Closing Stock
			// rows.
			this.PLBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
			this.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
			ProjectData.ClearProjectError();
			try
			{
				// Removes all but the last row: RemoveAt(0) runs Rows.Count - 1 times. With 5 rows
				// the bound is 3, the loop removes 4 rows, and one remains; with 0 or 1 rows the
				// bound is negative and nothing is removed. The remaining row stays in the grid
				// and is included in the column sums below.
				int lastRowToRemove = checked(this.AccTBtblDataGridView.Rows.Count - 2);
				for (int row = 0; row <= lastRowToRemove; row++)
				{
					this.AccTBtblDataGridView.Rows.RemoveAt(0);
				}
				// Column 6 receives a value only on the Total Liabilities and Total Assets rows.
				this.AccTBtblDataGridView.Columns[6].Visible = true;
				// Starting at 1 with a strict "<" against RowCount + 1, the body runs exactly
				// RowCount times. The index itself is unused; the ledger being read is whichever
				// row the binding source has made current.
				int ledgerCount = checked(this.LedgerHeadTblDataGridView.RowCount + 1);
				// The loop reads LedgerHeadTblDataGridView.CurrentRow, so it depends on MoveFirst
				// here and on the MoveNext at the end of each iteration walking that grid's
				// current row through the bound rows in order.
				this.LedgerHeadTblBindingSource.MoveFirst();
				for (int ledgerIndex = 1; ledgerIndex < ledgerCount; ledgerIndex++)
				{
					// Apostrophes in the ledger name and branch are doubled so they stay inside
					// the quoted filter literals; the date texts are inserted as typed. The sums
					// below read LedgerMainTBLDataGridView rather than the binding source, so they
					// rely on that grid showing only the rows this filter keeps.
					this.LedgerMainTBLBindingSource.Filter = "LedDate >= '" + this.StartDate.Text + "'and LedDate <='" + this.EndDate.Text + "'and LedLedgerName ='" + Convert.ToString(this.LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value).Replace("'", "''") + "'and LedBranch ='" + this.BranchCombo.Text.Replace("'", "''") + "'";
					// Accumulates in a string through VB late-bound addition: when the cell holds
					// a number, the string is converted and added numerically. For example, "0" +
					// 150 gives 150, stored as "150", and then "150" + 50 gives "200".
					string debitSum = Conversions.ToString(0);
					for (int row = 0; row <= this.LedgerMainTBLDataGridView.RowCount - 1; row++)
					{
						debitSum = Conversions.ToString(Operators.AddObject(debitSum, this.LedgerMainTBLDataGridView.Rows[row].Cells[12].Value));
					}
					string creditSum = Conversions.ToString(0);
					for (int row = 0; row <= this.LedgerMainTBLDataGridView.RowCount - 1; row++)
					{
						creditSum = Conversions.ToString(Operators.AddObject(creditSum, this.LedgerMainTBLDataGridView.Rows[row].Cells[13].Value));
					}
					// The balance is the cell 12 total minus the cell 13 total, both read with
					// Val. For example, totals of 200 and 450 give -250, which is stored as a
					// number in column 2 of the ledger head row.
					this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitSum) - Conversion.Val(creditSum);
					string balanceText = Conversions.ToString(this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
					string balance = Conversions.ToString(this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
					// The sign is taken from the text form of the balance: -250 becomes "-250",
					// its first character is "-", so isNegative is true. Positive balances keep
					// their text unchanged.
					string sign = Strings.Left(balanceText, 1);
					bool isNegative = Operators.CompareString(sign, "-", false) == 0;
					if (isNegative)
					{
						// Starts at position 1 and replaces at most one "-", which is the leading
						// sign found above, so "-250" becomes "250".
						balance = Strings.Replace(balance, "-", "", 1, 1, CompareMethod.Binary);
					}
					// Both comparisons are case-sensitive exact matches on column 4 of the ledger
					// head row, so only the exact texts Liabilities and Capital qualify; every
					// other category is skipped in this pass.
					bool isLiability = Conversions.ToBoolean(Operators.OrObject(Operators.CompareObjectEqual(this.LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, @"Liabilities", false), Operators.CompareObjectEqual(this.LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, @"Capital", false)));
					if (isLiability)
					{
						// The Double balance is compared with "0" under VB numeric rules, so a
						// ledger whose balance is exactly zero gets no row.
						if (Operators.ConditionalCompareObjectNotEqual(this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, @"0", false))
						{
							// The writes that follow go to AccTBtblDataGridView.CurrentRow, so
							// they rely on AddNew making the new row current in that grid;
							// otherwise they would overwrite whichever row was current before.
							this.AccTBtblBindingSource.AddNew();
							this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(this.LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
							this.AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(this.LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
							// A negative balance, where the cell 13 total exceeds the cell 12
							// total, goes into column 5 as its absolute value; a positive one goes
							// into column 4. The other column gets "0", so -250 shows as 0 and
							// 250.
							if (isNegative)
							{
								this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = @"0";
								this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = balance;
							}
							else
							{
								this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = balance;
								this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = @"0";
							}
						}
					}
					// Moves the ledger head current row forward; without it, every iteration would
					// recompute the first ledger.
					this.LedgerHeadTblBindingSource.MoveNext();
				}
				// The Net Profit row is added before the totals are summed, so NetProfitTxt's text
				// is counted in the column 5 total; its column 4 is "0".
				this.AccTBtblBindingSource.AddNew();
				this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = @"Net Profit";
				this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = @"0";
				this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = this.NetProfitTxt.Text;
				// These sums cover every row in the grid at this point: the row left over from
				// clearing, the Liabilities and Capital rows, and the Net Profit row. Both results
				// are reused later to take the liability section out of the asset totals.
				string liabilityDebitTotal = Conversions.ToString(0);
				for (int row = 0; row <= this.AccTBtblDataGridView.RowCount - 1; row++)
				{
					liabilityDebitTotal = Conversions.ToString(Operators.AddObject(liabilityDebitTotal, this.AccTBtblDataGridView.Rows[row].Cells[4].Value));
				}
				string liabilityCreditTotal = Conversions.ToString(0);
				for (int row = 0; row <= this.AccTBtblDataGridView.RowCount - 1; row++)
				{
					liabilityCreditTotal = Conversions.ToString(Operators.AddObject(liabilityCreditTotal, this.AccTBtblDataGridView.Rows[row].Cells[5].Value));
				}
				// The blank row and the Total Liabilities row are added only after the sums, so
				// the total is not counted in itself here.
				this.AccTBtblBindingSource.AddNew();
				this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				this.AccTBtblBindingSource.AddNew();
				this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = @"Total Liabilities";
				this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(liabilityDebitTotal);
				this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(liabilityCreditTotal);
				// Column 6 holds column 5 minus column 4; totals of 300 and 1,000 show 700.
				this.AccTBtblDataGridView.CurrentRow.Cells[6].Value = Conversion.Val(liabilityCreditTotal) - Conversion.Val(liabilityDebitTotal);
				this.AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = global::System.Drawing.Color.Teal;
				this.AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = global::System.Drawing.Color.White;
				this.AccTBtblBindingSource.AddNew();
				this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				// The count is the same RowCount + 1 as before, and the second pass starts again
				// from the first ledger head row.
				this.LedgerHeadTblBindingSource.MoveFirst();
				ledgerCount = checked(this.LedgerHeadTblDataGridView.RowCount + 1);
				this.LedgerHeadTblBindingSource.MoveFirst();
				for (int ledgerIndex = 1; ledgerIndex < ledgerCount; ledgerIndex++)
				{
					// Each ledger balance is recomputed exactly as in the first pass and written
					// to ledger head column 2 again; only the category test below differs.
					this.LedgerMainTBLBindingSource.Filter = "LedDate >= '" + this.StartDate.Text + "'and LedDate <='" + this.EndDate.Text + "'and LedLedgerName ='" + Convert.ToString(this.LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value).Replace("'", "''") + "'and LedBranch ='" + this.BranchCombo.Text.Replace("'", "''") + "'";
					string debitSum = Conversions.ToString(0);
					for (int row = 0; row <= this.LedgerMainTBLDataGridView.RowCount - 1; row++)
					{
						debitSum = Conversions.ToString(Operators.AddObject(debitSum, this.LedgerMainTBLDataGridView.Rows[row].Cells[12].Value));
					}
					string creditSum = Conversions.ToString(0);
					for (int row = 0; row <= this.LedgerMainTBLDataGridView.RowCount - 1; row++)
					{
						creditSum = Conversions.ToString(Operators.AddObject(creditSum, this.LedgerMainTBLDataGridView.Rows[row].Cells[13].Value));
					}
					this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitSum) - Conversion.Val(creditSum);
					string balanceText = Conversions.ToString(this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
					string balance = Conversions.ToString(this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
					string sign = Strings.Left(balanceText, 1);
					bool isNegative = Operators.CompareString(sign, "-", false) == 0;
					if (isNegative)
					{
						balance = Strings.Replace(balance, "-", "", 1, 1, CompareMethod.Binary);
					}
					// A single case-sensitive match on Assets, so ledgers listed in the first pass
					// are skipped here.
					bool isAsset = Operators.ConditionalCompareObjectEqual(this.LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, @"Assets", false);
					if (isAsset)
					{
						if (Operators.ConditionalCompareObjectNotEqual(this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, @"0", false))
						{
							this.AccTBtblBindingSource.AddNew();
							this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(this.LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
							this.AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(this.LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
							if (isNegative)
							{
								this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = @"0";
								this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = balance;
							}
							else
							{
								this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = balance;
								this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = @"0";
							}
						}
					}
					this.LedgerHeadTblBindingSource.MoveNext();
				}
				// Closing Stock takes ClosingStk's text in column 4 and "0" in column 5. Like Net
				// Profit, it is added before the totals so it is counted in them.
				this.AccTBtblBindingSource.AddNew();
				this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = @"Closing Stock";
				this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = this.ClosingStk.Text;
				this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = @"0";
				// These sums cover the whole grid, including the liability section, the blank
				// separator rows and the Total Liabilities row, which repeats that section's sums.
				string debitTotal = Conversions.ToString(0);
				for (int row = 0; row <= this.AccTBtblDataGridView.RowCount - 1; row++)
				{
					debitTotal = Conversions.ToString(Operators.AddObject(debitTotal, this.AccTBtblDataGridView.Rows[row].Cells[4].Value));
				}
				string creditTotal = Conversions.ToString(0);
				for (int row = 0; row <= this.AccTBtblDataGridView.RowCount - 1; row++)
				{
					creditTotal = Conversions.ToString(Operators.AddObject(creditTotal, this.AccTBtblDataGridView.Rows[row].Cells[5].Value));
				}
				this.AccTBtblBindingSource.AddNew();
				this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				this.AccTBtblBindingSource.AddNew();
				this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = @"Total Assets";
				// debitTotal holds the liability column 4 sum twice, once in its rows and again in
				// Total Liabilities, so it is subtracted twice. Example: liability rows 300, Total
				// Liabilities 300, asset rows 1,000, Closing Stock 200 give 1,800, and 1,800 - 300
				// - 300 = 1,200.
				this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(debitTotal) - Conversion.Val(liabilityDebitTotal) - Conversion.Val(liabilityDebitTotal);
				// Column 5 follows the same rule with liabilityCreditTotal, so the Net Profit
				// amount included in that total is taken out here too.
				this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(creditTotal) - Conversion.Val(liabilityCreditTotal) - Conversion.Val(liabilityCreditTotal);
				// Unlike Total Liabilities, column 6 here is column 4 minus column 5, computed by
				// late-bound subtraction of the two Double values just written.
				this.AccTBtblDataGridView.CurrentRow.Cells[6].Value = Operators.SubtractObject(this.AccTBtblDataGridView.CurrentRow.Cells[4].Value, this.AccTBtblDataGridView.CurrentRow.Cells[5].Value);
				this.AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = global::System.Drawing.Color.Teal;
				this.AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = global::System.Drawing.Color.White;
				// Returns the ledger head selection to its first row after both passes have moved
				// it to the end.
				this.LedgerHeadTblBindingSource.MoveFirst();
				this.Cursor = global::System.Windows.Forms.Cursors.Default;
			}
			catch (Exception projectError)
			{
				// Any exception thrown in the try block leads here. The grid is cleared again and
				// the same liability and asset passes then run again.
				ProjectData.SetProjectError(projectError);
				// Rows the failed attempt had added are removed here, except the grid's last row.
				// Balances already written to ledger head column 2 are recomputed and overwritten.
				this.AccTBtblDataGridView.Columns[6].Visible = true;
				int lastRowToRemove = checked(this.AccTBtblDataGridView.Rows.Count - 2);
				for (int row = 0; row <= lastRowToRemove; row++)
				{
					this.AccTBtblDataGridView.Rows.RemoveAt(0);
				}
				int ledgerCount = checked(this.LedgerHeadTblDataGridView.RowCount + 1);
				this.LedgerHeadTblBindingSource.MoveFirst();
				for (int ledgerIndex = 1; ledgerIndex < ledgerCount; ledgerIndex++)
				{
					// The catch block is not itself guarded, so an exception raised anywhere
					// during this rerun leaves the handler; the finally block still resets the
					// cursor.
					this.LedgerMainTBLBindingSource.Filter = "LedDate >= '" + this.StartDate.Text + "'and LedDate <='" + this.EndDate.Text + "'and LedLedgerName ='" + Convert.ToString(this.LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value).Replace("'", "''") + "'and LedBranch ='" + this.BranchCombo.Text.Replace("'", "''") + "'";
					string debitSum = Conversions.ToString(0);
					for (int row = 0; row <= this.LedgerMainTBLDataGridView.RowCount - 1; row++)
					{
						debitSum = Conversions.ToString(Operators.AddObject(debitSum, this.LedgerMainTBLDataGridView.Rows[row].Cells[12].Value));
					}
					string creditSum = Conversions.ToString(0);
					for (int row = 0; row <= this.LedgerMainTBLDataGridView.RowCount - 1; row++)
					{
						creditSum = Conversions.ToString(Operators.AddObject(creditSum, this.LedgerMainTBLDataGridView.Rows[row].Cells[13].Value));
					}
					this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitSum) - Conversion.Val(creditSum);
					string balanceText = Conversions.ToString(this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
					string balance = Conversions.ToString(this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
					string sign = Strings.Left(balanceText, 1);
					bool isNegative = Operators.CompareString(sign, "-", false) == 0;
					if (isNegative)
					{
						balance = Strings.Replace(balance, "-", "", 1, 1, CompareMethod.Binary);
					}
					bool isLiability = Conversions.ToBoolean(Operators.OrObject(Operators.CompareObjectEqual(this.LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, @"Liabilities", false), Operators.CompareObjectEqual(this.LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, @"Capital", false)));
					if (isLiability)
					{
						if (Operators.ConditionalCompareObjectNotEqual(this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, @"0", false))
						{
							this.AccTBtblBindingSource.AddNew();
							this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(this.LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
							this.AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(this.LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
							if (isNegative)
							{
								this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = @"0";
								this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = balance;
							}
							else
							{
								this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = balance;
								this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = @"0";
							}
						}
					}
					this.LedgerHeadTblBindingSource.MoveNext();
				}
				this.AccTBtblBindingSource.AddNew();
				this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = @"Net Profit";
				this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = @"0";
				this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = this.NetProfitTxt.Text;
				string liabilityDebitTotal = Conversions.ToString(0);
				for (int row = 0; row <= this.AccTBtblDataGridView.RowCount - 1; row++)
				{
					liabilityDebitTotal = Conversions.ToString(Operators.AddObject(liabilityDebitTotal, this.AccTBtblDataGridView.Rows[row].Cells[4].Value));
				}
				string liabilityCreditTotal = Conversions.ToString(0);
				for (int row = 0; row <= this.AccTBtblDataGridView.RowCount - 1; row++)
				{
					liabilityCreditTotal = Conversions.ToString(Operators.AddObject(liabilityCreditTotal, this.AccTBtblDataGridView.Rows[row].Cells[5].Value));
				}
				this.AccTBtblBindingSource.AddNew();
				this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				this.AccTBtblBindingSource.AddNew();
				this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = @"Total Liabilities";
				this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(liabilityDebitTotal);
				this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(liabilityCreditTotal);
				this.AccTBtblDataGridView.CurrentRow.Cells[6].Value = Conversion.Val(liabilityCreditTotal) - Conversion.Val(liabilityDebitTotal);
				this.AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = global::System.Drawing.Color.Teal;
				this.AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = global::System.Drawing.Color.White;
				this.AccTBtblBindingSource.AddNew();
				this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				this.LedgerHeadTblBindingSource.MoveFirst();
				ledgerCount = checked(this.LedgerHeadTblDataGridView.RowCount + 1);
				this.LedgerHeadTblBindingSource.MoveFirst();
				for (int ledgerIndex = 1; ledgerIndex < ledgerCount; ledgerIndex++)
				{
					this.LedgerMainTBLBindingSource.Filter = "LedDate >= '" + this.StartDate.Text + "'and LedDate <='" + this.EndDate.Text + "'and LedLedgerName ='" + Convert.ToString(this.LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value).Replace("'", "''") + "'and LedBranch ='" + this.BranchCombo.Text.Replace("'", "''") + "'";
					string debitSum = Conversions.ToString(0);
					for (int row = 0; row <= this.LedgerMainTBLDataGridView.RowCount - 1; row++)
					{
						debitSum = Conversions.ToString(Operators.AddObject(debitSum, this.LedgerMainTBLDataGridView.Rows[row].Cells[12].Value));
					}
					string creditSum = Conversions.ToString(0);
					for (int row = 0; row <= this.LedgerMainTBLDataGridView.RowCount - 1; row++)
					{
						creditSum = Conversions.ToString(Operators.AddObject(creditSum, this.LedgerMainTBLDataGridView.Rows[row].Cells[13].Value));
					}
					this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitSum) - Conversion.Val(creditSum);
					string balanceText = Conversions.ToString(this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
					string balance = Conversions.ToString(this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
					string sign = Strings.Left(balanceText, 1);
					bool isNegative = Operators.CompareString(sign, "-", false) == 0;
					if (isNegative)
					{
						balance = Strings.Replace(balance, "-", "", 1, 1, CompareMethod.Binary);
					}
					bool isAsset = Operators.ConditionalCompareObjectEqual(this.LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, @"Assets", false);
					if (isAsset)
					{
						if (Operators.ConditionalCompareObjectNotEqual(this.LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, @"0", false))
						{
							this.AccTBtblBindingSource.AddNew();
							this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(this.LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
							this.AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(this.LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
							if (isNegative)
							{
								this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = @"0";
								this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = balance;
							}
							else
							{
								this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = balance;
								this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = @"0";
							}
						}
					}
					this.LedgerHeadTblBindingSource.MoveNext();
				}
				this.AccTBtblBindingSource.AddNew();
				this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = @"Closing Stock";
				this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = this.ClosingStk.Text;
				this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = @"0";
				string debitTotal = Conversions.ToString(0);
				for (int row = 0; row <= this.AccTBtblDataGridView.RowCount - 1; row++)
				{
					debitTotal = Conversions.ToString(Operators.AddObject(debitTotal, this.AccTBtblDataGridView.Rows[row].Cells[4].Value));
				}
				string creditTotal = Conversions.ToString(0);
				for (int row = 0; row <= this.AccTBtblDataGridView.RowCount - 1; row++)
				{
					creditTotal = Conversions.ToString(Operators.AddObject(creditTotal, this.AccTBtblDataGridView.Rows[row].Cells[5].Value));
				}
				this.AccTBtblBindingSource.AddNew();
				this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				this.AccTBtblBindingSource.AddNew();
				this.AccTBtblDataGridView.CurrentRow.Cells[2].Value = @"Total Assets";
				// The same double subtraction as in the try block removes the liability section
				// and its Total Liabilities row from the asset figures.
				this.AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(debitTotal) - Conversion.Val(liabilityDebitTotal) - Conversion.Val(liabilityDebitTotal);
				this.AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(creditTotal) - Conversion.Val(liabilityCreditTotal) - Conversion.Val(liabilityCreditTotal);
				this.AccTBtblDataGridView.CurrentRow.Cells[6].Value = Operators.SubtractObject(this.AccTBtblDataGridView.CurrentRow.Cells[4].Value, this.AccTBtblDataGridView.CurrentRow.Cells[5].Value);
				this.AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = global::System.Drawing.Color.Teal;
				this.AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = global::System.Drawing.Color.White;
				this.LedgerHeadTblBindingSource.MoveFirst();
				this.Cursor = global::System.Windows.Forms.Cursors.Default;
				// Clears the error recorded by SetProjectError at the start of this handler once
				// the rerun has completed.
				ProjectData.ClearProjectError();
			}
			finally
			{
				// Runs on every exit, including an exception escaping the catch block, so the wait
				// cursor set at the start is replaced.
				this.Cursor = global::System.Windows.Forms.Cursors.Default;
			}
		}
	}
}
