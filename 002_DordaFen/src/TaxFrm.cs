/*
 * Builds a tax return summary when the report button is pressed. It first loads four data tables
 * for the chosen date range. It then walks three category lists (output, input and payment) and
 * fills each category row with amounts summed from matching filtered transactions. Every sum works
 * the same way: a binding-source Filter narrows a table, then a loop adds one column of the grid
 * showing it. The three lists are then totalled, and output tax minus input tax gives the payable
 * figure. Filters and the text boxes A11 and A22 are shared scratch state, so the order of steps
 * inside each category matters.
 */
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using DordaFen.My;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
	public partial class TaxFrm : Form
	{
		/// <summary>
		/// Runs as one long synchronous pass on the UI thread. Its inputs are the two date pickers,
		/// the branch combo and the voucher-name combos. It writes its results straight into three
		/// grids and a set of total text boxes and returns nothing.
		/// </summary>
		private void ViewReport_Click(object sender, EventArgs e)
		{
			// The wait cursor and the disabled button stay in place for the whole computation and
			// are only restored near the end, after the last total has been written.
			Cursor = Cursors.WaitCursor;
			ViewReport.Enabled = false;
			// Both generation stamps take the moment the report is run, and they are set before
			// any data is loaded.
			generatedatpicker.Value = DateTime.Now;
			reportgeneratedtime.Value = DateTime.Now;
			// The four button handlers run first, in this order, and receive this method's sender
			// and event arguments. Whatever they do is finished before any table adapter below is
			// refilled.
			bt1_Click(RuntimeHelpers.GetObjectValue(sender), e);
			bt2_Click(RuntimeHelpers.GetObjectValue(sender), e);
			bt3_Click(RuntimeHelpers.GetObjectValue(sender), e);
			bt4_Click(RuntimeHelpers.GetObjectValue(sender), e);
			// Each adapter gets its connection string from the text of a box on the main form just
			// before its fill, so all four tables load through that same connection text.
			TransactionsTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
			// Three of the fills receive the pickers' values converted to strings. The
			// customs-date fill further down receives the DateTime values themselves, so a change
			// to one adapter's query parameters must keep to the type it is given here.
			TransactionsTBLTableAdapter.FillByMDateRange(DordaFenDBDataSet.TransactionsTBL, Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));

			// The ledger voucher table is loaded here and later summed only by the payment
			// categories.
			LedgerVoucherTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
			this.LedgerVoucherTBLTableAdapter.FillByDateRange(this.DordaFenDBDataSet.LedgerVoucherTBL, Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));

			// The profit margin table is loaded here and later read only by the Profit Margin
			// Scheme output branch.
			ProfitMarginTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
			this.ProfitMarginTBLTableAdapter.FillByDateRange(this.DordaFenDBDataSet.ProfitMarginTBL, Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));

			TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
			// This table is filtered later on its own customs date column rather than on MDate, so
			// it gets its own fill with the raw dates.
			this.TransactionSingleTBLTableAdapter.FillByMSCustomsDate(this.DordaFenDBDataSet.TransactionSingleTBL, DateTimePicker1.Value, DateTimePicker2.Value);

			// Restricting the category head list to output rows decides which labels the loop
			// below visits and in what order.
			TaxCategoryHeadBindingSource.Filter = "TAXCatShortNo = 'OUTPUT'";
			// The count is RowCount plus one and the index starts at one, so the loop runs exactly
			// RowCount times. With 7 visible rows, outputCount is 8 and outputIndex goes 1 through
			// 7. Val turns the int into a Double only for the comparison.
			int outputCount = TaxCategoryHeadDataGridView.RowCount + 1;
			// The loop reads CurrentRow instead of indexing rows. It therefore starts from the
			// first position and relies on each MoveNext below also moving the grid's current row
			// to the next category.
			TaxCategoryHeadBindingSource.MoveFirst();
			int outputIndex = 1;
			// Each pass handles the single category row that is current, writing into cells 1, 2
			// and 3 of that row only.
			while (outputIndex < Conversion.Val(outputCount))
			{
				// The category tests are separate if statements, not else-if. The labels differ,
				// so at most one branch fills a row. A label that matches none leaves that row's
				// cells as they were, and those values still count in the totals at the end. The
				// comparison is exact and case-sensitive because text compare is off.
				if (Operators.ConditionalCompareObjectEqual(TaxCategoryHeadDataGridView.CurrentRow.Cells[0].Value, "Standard Rated Sales", false))
				{
					// Takes Standard Rated Sales rows with a non-zero tax percent. Zero-percent
					// rows of the same category are picked up by the Zero Rated Domestic Sales
					// branch instead, so the two filters split the category without overlap. The
					// date bounds compare the pickers' display text.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesCmbo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxPer <>'" + Conversions.ToString(Conversion.Val(0)) + "'";
					// Every sum in this method starts from the string "0" and is rebuilt on each
					// pass with late-bound addition. If the filter leaves no rows, the last index
					// is -1, the loop body is skipped and the sum stays "0".
					string voucherSum = Conversions.ToString(0);
					// RowCount is read after the Filter is set, so it counts only the rows the new
					// filter leaves visible in the grid.
					int voucherLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherRow = 0;
					while (voucherRow <= voucherLast)
					{
						// Each cell is added through VB's late-bound + and the result is turned
						// back into text, so the running total round-trips through a string on
						// every row.
						voucherSum = Conversions.ToString(Operators.AddObject(voucherSum, TransactionsTBLDataGridView.Rows[voucherRow].Cells[13].Value));
						voucherRow += 1;
					}
					// Column 13 of the sales rows becomes the amount cell. The same column summed
					// over return rows fills the adjustment cell next.
					TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = voucherSum;

					// Same conditions as the sales filter but with the sales-return voucher name,
					// so this sum is the returns counterpart of the amount just written.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesRtnCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxPer <>'" + Conversions.ToString(Conversion.Val(0)) + "'";
					string returnSum = Conversions.ToString(0);
					int returnLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnRow = 0;
					while (returnRow <= returnLast)
					{
						returnSum = Conversions.ToString(Operators.AddObject(returnSum, TransactionsTBLDataGridView.Rows[returnRow].Cells[13].Value));
						returnRow++;
					}
					// Returns go to the adjustment cell as a positive figure; they are not
					// subtracted from the amount cell.
					TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = returnSum;

					// The sales filter is applied again because the previous step replaced it with
					// the returns filter. Without this line the tax loop would add return rows.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesCmbo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxPer <>'" + Conversions.ToString(Conversion.Val(0)) + "'";
					string voucherTaxSum = Conversions.ToString(0);
					int voucherTaxLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherTaxRow = 0;
					while (voucherTaxRow <= voucherTaxLast)
					{
						voucherTaxSum = Conversions.ToString(Operators.AddObject(voucherTaxSum, TransactionsTBLDataGridView.Rows[voucherTaxRow].Cells[14].Value));
						voucherTaxRow++;
					}
					// A11 and A22 carry the two tax sums as text so the tax cell can be computed
					// once both loops are done. Every branch that uses them overwrites them, so
					// their values only matter within one branch.
					A11.Text = voucherTaxSum;

					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesRtnCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxPer <>'" + Conversions.ToString(Conversion.Val(0)) + "'";
					string returnTaxSum = Conversions.ToString(0);
					int returnTaxLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnTaxRow = 0;
					while (returnTaxRow <= returnTaxLast)
					{
						returnTaxSum = Conversions.ToString(Operators.AddObject(returnTaxSum, TransactionsTBLDataGridView.Rows[returnTaxRow].Cells[14].Value));
						returnTaxRow++;
					}
					A22.Text = returnTaxSum;
					// The tax cell is sales tax minus return tax, both taken from column 14. For
					// example, sales tax 150 and return tax 20 give 130. Val reads the leading
					// number of the text, so a blank box counts as 0.
					TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = Conversion.Val(A11.Text) - Conversion.Val(A22.Text);

				}

				// This branch and the other non-standard output branches sum column 15 instead of
				// 13 and force the tax cell to 0. They add to the amount and adjustment totals but
				// never to output tax.
				if (Operators.ConditionalCompareObjectEqual(TaxCategoryHeadDataGridView.CurrentRow.Cells[0].Value, "Sales To Registered Tax Payers In Other GCC States", false))
				{
					// No tax-percent condition applies here, so every row of this category in the
					// range is counted at whatever rate it carries.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesCmbo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Sales To Registered Tax Payers In Other GCC States'";
					string voucherSum = Conversions.ToString(0);
					int voucherLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherRow = 0;
					while (voucherRow <= voucherLast)
					{
						voucherSum = Conversions.ToString(Operators.AddObject(voucherSum, TransactionsTBLDataGridView.Rows[voucherRow].Cells[15].Value));
						voucherRow++;
					}
					// Amount from sales vouchers; the returns sum for the same category follows
					// into cell 2.
					TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = voucherSum;

					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesRtnCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Sales To Registered Tax Payers In Other GCC States'";
					string returnSum = Conversions.ToString(0);
					int returnLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnRow = 0;
					while (returnRow <= returnLast)
					{
						returnSum = Conversions.ToString(Operators.AddObject(returnSum, TransactionsTBLDataGridView.Rows[returnRow].Cells[15].Value));
						returnRow++;
					}
					TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = returnSum;
					TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = 0;
				}

				if (Operators.ConditionalCompareObjectEqual(TaxCategoryHeadDataGridView.CurrentRow.Cells[0].Value, "Sales Subject To Domestic Reverse Charge Mechanism", false))
				{
					// Domestic reverse charge sales use the same two-pass pattern on column 15
					// with tax fixed at 0.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesCmbo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Sales Subject To Domestic Reverse Charge Mechanism'";
					string voucherSum = Conversions.ToString(0);
					int voucherLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherRow = 0;
					while (voucherRow <= voucherLast)
					{
						voucherSum = Conversions.ToString(Operators.AddObject(voucherSum, TransactionsTBLDataGridView.Rows[voucherRow].Cells[15].Value));
						voucherRow++;
					}
					TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = voucherSum;

					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesRtnCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Sales Subject To Domestic Reverse Charge Mechanism'";
					string returnSum = Conversions.ToString(0);
					int returnLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnRow = 0;
					while (returnRow <= returnLast)
					{
						returnSum = Conversions.ToString(Operators.AddObject(returnSum, TransactionsTBLDataGridView.Rows[returnRow].Cells[15].Value));
						returnRow++;
					}
					TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = returnSum;
					TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = 0;
				}

				if (Operators.ConditionalCompareObjectEqual(TaxCategoryHeadDataGridView.CurrentRow.Cells[0].Value, "Zero Rated Domestic Sales", false))
				{
					// Zero-rated sales are Standard Rated Sales rows at a zero tax percent. Their
					// tax class must be neither the class named in the profit-margin combo nor
					// EXEMPT, which keeps them apart from the profit margin and exempt branches.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesCmbo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxClass <>'" + ProfitMarginCmb.Text + "'and MTaxClass <>'EXEMPT'and MTaxPer ='" + Conversions.ToString(Conversion.Val(0)) + "'";
					string voucherSum = Conversions.ToString(0);
					int voucherLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherRow = 0;
					while (voucherRow <= voucherLast)
					{
						voucherSum = Conversions.ToString(Operators.AddObject(voucherSum, TransactionsTBLDataGridView.Rows[voucherRow].Cells[15].Value));
						voucherRow++;
					}
					TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = voucherSum;

					// The returns pass uses identical class and percent conditions, so sales and
					// returns are measured against the same definition of zero-rated.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesRtnCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxClass <>'" + ProfitMarginCmb.Text + "'and MTaxClass <>'EXEMPT'and MTaxPer ='" + Conversions.ToString(Conversion.Val(0)) + "'";
					string returnSum = Conversions.ToString(0);
					int returnLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnRow = 0;
					while (returnRow <= returnLast)
					{
						returnSum = Conversions.ToString(Operators.AddObject(returnSum, TransactionsTBLDataGridView.Rows[returnRow].Cells[15].Value));
						returnRow++;
					}
					TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = returnSum;
					TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = 0;
				}

				if (Operators.ConditionalCompareObjectEqual(TaxCategoryHeadDataGridView.CurrentRow.Cells[0].Value, "Exports", false))
				{
					// Export rows are matched on their own category name with no class or percent
					// condition.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesCmbo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Exports'";
					string voucherSum = Conversions.ToString(0);
					int voucherLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherRow = 0;
					while (voucherRow <= voucherLast)
					{
						voucherSum = Conversions.ToString(Operators.AddObject(voucherSum, TransactionsTBLDataGridView.Rows[voucherRow].Cells[15].Value));
						voucherRow++;
					}
					TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = voucherSum;

					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesRtnCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Exports'";
					string returnSum = Conversions.ToString(0);
					int returnLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnRow = 0;
					while (returnRow <= returnLast)
					{
						returnSum = Conversions.ToString(Operators.AddObject(returnSum, TransactionsTBLDataGridView.Rows[returnRow].Cells[15].Value));
						returnRow++;
					}
					TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = returnSum;
					TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = 0;
				}

				if (Operators.ConditionalCompareObjectEqual(TaxCategoryHeadDataGridView.CurrentRow.Cells[0].Value, "Exempt Sales", false))
				{
					// Unlike most filters here, this one uses spaced AND keywords and compares
					// MTaxPer with a bare number. It groups the two category names in parentheses
					// so the OR cannot bypass the date, voucher and branch conditions.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' AND MDate <= '" + DateTimePicker2.Text + "' AND MVoucherName = '" + SalesCmbo.Text + "' AND MBranch = '" + BranchCmb.Text + "' AND (MTAXCatShortNo = 'Standard Rated Sales' OR MTAXCatShortNo = 'Exempt Sales') " + "AND MTaxClass <> '" + ProfitMarginCmb.Text + "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0";
					string voucherSum = Conversions.ToString(0);
					int voucherLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherRow = 0;
					while (voucherRow <= voucherLast)
					{
						voucherSum = Conversions.ToString(Operators.AddObject(voucherSum, TransactionsTBLDataGridView.Rows[voucherRow].Cells[15].Value));
						voucherRow++;
					}
					TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = voucherSum;

					// Returns of exempt sales use the same grouped condition with the sales-return
					// voucher name.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' AND MDate <= '" + DateTimePicker2.Text + "' AND MVoucherName = '" + SalesRtnCombo.Text + "' AND MBranch = '" + BranchCmb.Text + "' AND (MTAXCatShortNo = 'Standard Rated Sales' OR MTAXCatShortNo = 'Exempt Sales') " + "AND MTaxClass <> '" + ProfitMarginCmb.Text + "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0";
					string returnSum = Conversions.ToString(0);
					int returnLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnRow = 0;
					while (returnRow <= returnLast)
					{
						returnSum = Conversions.ToString(Operators.AddObject(returnSum, TransactionsTBLDataGridView.Rows[returnRow].Cells[15].Value));
						returnRow++;
					}
					TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = returnSum;
					TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = 0;
				}

				// Profit margin sales come from their own table, filtered only by date, sales
				// voucher name and branch. There is no returns pass for this category.
				if (Operators.ConditionalCompareObjectEqual(TaxCategoryHeadDataGridView.CurrentRow.Cells[0].Value, "Profit Margin Scheme", false))
				{
					// The filter goes on the profit margin binding source, so the RowCount read
					// next comes from the profit margin grid, not the transactions grid.
					ProfitMarginTBLBindingSource.Filter = "PMDate >= '" + DateTimePicker1.Text + "'and PMDate <='" + DateTimePicker2.Text + "'and PMVcName ='" + SalesCmbo.Text + "'and PMBranch ='" + BranchCmb.Text + "'";
					string taxSum = Conversions.ToString(0);
					int taxLast = ProfitMarginTBLDataGridView.RowCount - 1;
					int taxRow = 0;
					while (taxRow <= taxLast)
					{
						// Column 13 of the profit margin rows is summed as this category's tax.
						taxSum = Conversions.ToString(Operators.AddObject(taxSum, ProfitMarginTBLDataGridView.Rows[taxRow].Cells[13].Value));
						taxRow++;
					}
					// Unlike the other non-standard output branches, this one writes a real tax
					// figure, so profit margin tax is included in output tax.
					TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = taxSum;

					string amountSum = Conversions.ToString(0);
					int amountLast = ProfitMarginTBLDataGridView.RowCount - 1;
					int amountRow = 0;
					while (amountRow <= amountLast)
					{
						// Column 12 of the same filtered rows becomes the amount cell; the filter
						// is not changed between the two loops, so both see the same rows.
						amountSum = Conversions.ToString(Operators.AddObject(amountSum, ProfitMarginTBLDataGridView.Rows[amountRow].Cells[12].Value));
						amountRow++;
					}
					TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = amountSum;
					// The adjustment cell is set to the string "0" because no returns are
					// collected for this scheme.
					TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "0";
				}
				// Moving the binding source moves the grid to the next output category. The loop
				// counts passes rather than testing the position, since MoveNext on the last row
				// leaves the position where it is.
				TaxCategoryHeadBindingSource.MoveNext();
				outputIndex += 1;
			}
			// Returning to the first row leaves the output grid showing its top category once the
			// loop is done.
			TaxCategoryHeadBindingSource.MoveFirst();

			//End of OutPut

			TaxCategoryHeadBindingSource1.Filter = "TAXCatShortNo = 'INPUT'";
			// The input pass repeats the output pattern on a second binding source filtered to
			// INPUT rows, writing into DataGridView1 and using the purchase and purchase-return
			// voucher names in place of the sales ones.
			int inputCount = DataGridView1.RowCount + 1;
			TaxCategoryHeadBindingSource1.MoveFirst();
			int inputIndex = 1;
			// One pass per visible input row, by the same count-plus-one rule as the output loop.
			while (inputIndex < Conversion.Val(inputCount))
			{
				if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, "Standard Rated Domestic Purchases", false))
				{
					// Standard rated purchases take only non-zero tax percent rows, mirroring the
					// sales case; the zero-percent rows of this category go to Zero Rated
					// Purchases.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" + Conversions.ToString(Conversion.Val(0)) + "'";
					string voucherSum = Conversions.ToString(0);
					int voucherLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherRow = 0;
					while (voucherRow <= voucherLast)
					{
						voucherSum = Conversions.ToString(Operators.AddObject(voucherSum, TransactionsTBLDataGridView.Rows[voucherRow].Cells[13].Value));
						voucherRow += 1;
					}
					DataGridView1.CurrentRow.Cells[1].Value = voucherSum;

					// The return-voucher version of the same filter; its column 13 sum becomes the
					// adjustment cell.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" + Conversions.ToString(Conversion.Val(0)) + "'";
					string returnSum = Conversions.ToString(0);
					int returnLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnRow = 0;
					while (returnRow <= returnLast)
					{
						returnSum = Conversions.ToString(Operators.AddObject(returnSum, TransactionsTBLDataGridView.Rows[returnRow].Cells[13].Value));
						returnRow += 1;
					}
					DataGridView1.CurrentRow.Cells[2].Value = returnSum;
					// The purchase filter is reapplied because the returns filter replaced it; the
					// tax loop must see purchase rows again.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" + Conversions.ToString(Conversion.Val(0)) + "'";
					string voucherTaxSum = Conversions.ToString(0);
					int voucherTaxLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherTaxRow = 0;
					while (voucherTaxRow <= voucherTaxLast)
					{
						voucherTaxSum = Conversions.ToString(Operators.AddObject(voucherTaxSum, TransactionsTBLDataGridView.Rows[voucherTaxRow].Cells[14].Value));
						voucherTaxRow += 1;
					}
					A11.Text = voucherTaxSum;

					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" + Conversions.ToString(Conversion.Val(0)) + "'";
					string returnTaxSum = Conversions.ToString(0);
					int returnTaxLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnTaxRow = 0;
					while (returnTaxRow <= returnTaxLast)
					{
						returnTaxSum = Conversions.ToString(Operators.AddObject(returnTaxSum, TransactionsTBLDataGridView.Rows[returnTaxRow].Cells[14].Value));
						returnTaxRow += 1;
					}
					A22.Text = returnTaxSum;
					// Input tax for this row is purchase tax less purchase-return tax from column
					// 14. For example, 400 and 50 give 350. A11 and A22 are reused here,
					// overwriting whatever an output branch left in them.
					DataGridView1.CurrentRow.Cells[3].Value = Conversion.Val(A11.Text) - Conversion.Val(A22.Text);

				}

				// Customs imports use the single-transaction table, filtered on its customs date
				// rather than the transaction date. There is no returns pass, so the adjustment
				// cell is 0.
				if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, "Imports Subject To VAT Either Paid At Customs Or Deferred", false))
				{
					// Only this branch filters the single-transaction binding source, so its
					// grid's RowCount reflects this filter alone.
					TransactionSingleTBLBindingSource.Filter = "MSCustomsDate >= '" + DateTimePicker1.Text + "'and MSCustomsDate <='" + DateTimePicker2.Text + "'and MSVoucherName ='" + PurchaseCombo.Text + "'and MSBranch ='" + BranchCmb.Text + "'and MSTAXCatShortNo ='Imports Subject To VAT Either Paid At Customs Or Deferred'";
					string amountSum = Conversions.ToString(0);
					int amountLast = TransactionSingleTBLDataGridView.RowCount - 1;
					int amountRow = 0;
					while (amountRow <= amountLast)
					{
						// Column 11 of the single-transaction rows is the amount; column 12 summed
						// below is the tax.
						amountSum = Conversions.ToString(Operators.AddObject(amountSum, TransactionSingleTBLDataGridView.Rows[amountRow].Cells[11].Value));
						amountRow += 1;
					}
					DataGridView1.CurrentRow.Cells[1].Value = amountSum;
					// Fixed at 0 because no return vouchers are read for customs imports.
					DataGridView1.CurrentRow.Cells[2].Value = 0;
					string taxSum = Conversions.ToString(0);
					int taxLast = TransactionSingleTBLDataGridView.RowCount - 1;
					int taxRow = 0;
					while (taxRow <= taxLast)
					{
						taxSum = Conversions.ToString(Operators.AddObject(taxSum, TransactionSingleTBLDataGridView.Rows[taxRow].Cells[12].Value));
						taxRow += 1;
					}
					DataGridView1.CurrentRow.Cells[3].Value = taxSum;
				}

				// Reverse charge imports follow the standard-rated purchase steps with no
				// tax-percent condition, so rows of this category at any rate are included. The
				// tax cell is purchase tax minus return tax from column 14.
				if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, "Imports Subject To VAT Accounted For Through Reverse Charge Mechanism", false))
				{
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'";
					string voucherSum = Conversions.ToString(0);
					int voucherLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherRow = 0;
					while (voucherRow <= voucherLast)
					{
						voucherSum = Conversions.ToString(Operators.AddObject(voucherSum, TransactionsTBLDataGridView.Rows[voucherRow].Cells[13].Value));
						voucherRow += 1;
					}
					DataGridView1.CurrentRow.Cells[1].Value = voucherSum;

					// Return-voucher amounts for the same category fill the adjustment cell.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'";
					string returnSum = Conversions.ToString(0);
					int returnLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnRow = 0;
					while (returnRow <= returnLast)
					{
						returnSum = Conversions.ToString(Operators.AddObject(returnSum, TransactionsTBLDataGridView.Rows[returnRow].Cells[13].Value));
						returnRow += 1;
					}
					DataGridView1.CurrentRow.Cells[2].Value = returnSum;
					// The purchase filter is set again before the tax loop so that return rows are
					// not summed as tax.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'";
					string voucherTaxSum = Conversions.ToString(0);
					int voucherTaxLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherTaxRow = 0;
					while (voucherTaxRow <= voucherTaxLast)
					{
						voucherTaxSum = Conversions.ToString(Operators.AddObject(voucherTaxSum, TransactionsTBLDataGridView.Rows[voucherTaxRow].Cells[14].Value));
						voucherTaxRow += 1;
					}
					A11.Text = voucherTaxSum;

					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'";
					string returnTaxSum = Conversions.ToString(0);
					int returnTaxLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnTaxRow = 0;
					while (returnTaxRow <= returnTaxLast)
					{
						returnTaxSum = Conversions.ToString(Operators.AddObject(returnTaxSum, TransactionsTBLDataGridView.Rows[returnTaxRow].Cells[14].Value));
						returnTaxRow += 1;
					}
					A22.Text = returnTaxSum;
					DataGridView1.CurrentRow.Cells[3].Value = Conversion.Val(A11.Text) - Conversion.Val(A22.Text);
				}

				// Same four-step pattern as the import reverse charge branch, keyed on the
				// domestic reverse charge category.
				if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, "Purchases Subject To Domestic Reverse Charge Mechanism", false))
				{
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'";
					string voucherSum = Conversions.ToString(0);
					int voucherLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherRow = 0;
					while (voucherRow <= voucherLast)
					{
						voucherSum = Conversions.ToString(Operators.AddObject(voucherSum, TransactionsTBLDataGridView.Rows[voucherRow].Cells[13].Value));
						voucherRow += 1;
					}
					DataGridView1.CurrentRow.Cells[1].Value = voucherSum;

					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'";
					string returnSum = Conversions.ToString(0);
					int returnLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnRow = 0;
					while (returnRow <= returnLast)
					{
						returnSum = Conversions.ToString(Operators.AddObject(returnSum, TransactionsTBLDataGridView.Rows[returnRow].Cells[13].Value));
						returnRow += 1;
					}
					DataGridView1.CurrentRow.Cells[2].Value = returnSum;
					// The purchase filter is restored after the returns pass so that column 14 is
					// summed over purchases.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'";
					string voucherTaxSum = Conversions.ToString(0);
					int voucherTaxLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherTaxRow = 0;
					while (voucherTaxRow <= voucherTaxLast)
					{
						voucherTaxSum = Conversions.ToString(Operators.AddObject(voucherTaxSum, TransactionsTBLDataGridView.Rows[voucherTaxRow].Cells[14].Value));
						voucherTaxRow += 1;
					}
					A11.Text = voucherTaxSum;

					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'";
					string returnTaxSum = Conversions.ToString(0);
					int returnTaxLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnTaxRow = 0;
					while (returnTaxRow <= returnTaxLast)
					{
						returnTaxSum = Conversions.ToString(Operators.AddObject(returnTaxSum, TransactionsTBLDataGridView.Rows[returnTaxRow].Cells[14].Value));
						returnTaxRow += 1;
					}
					A22.Text = returnTaxSum;
					DataGridView1.CurrentRow.Cells[3].Value = Conversion.Val(A11.Text) - Conversion.Val(A22.Text);
				}

				if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, "Zero Rated Purchases", false))
				{

					// Zero-rated purchases are Standard Rated Domestic Purchases rows at zero
					// percent, excluding the profit-margin combo's class and EXEMPT. The amount
					// comes from column 15 and tax is forced to 0.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxClass <>'" + ProfitMarginCmb.Text + "'and MTaxClass <>'EXEMPT'and MTaxPer ='" + Conversions.ToString(Conversion.Val(0)) + "'";
					string voucherSum = Conversions.ToString(0);
					int voucherLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherRow = 0;
					while (voucherRow <= voucherLast)
					{
						voucherSum = Conversions.ToString(Operators.AddObject(voucherSum, TransactionsTBLDataGridView.Rows[voucherRow].Cells[15].Value));
						voucherRow += 1;
					}
					DataGridView1.CurrentRow.Cells[1].Value = voucherSum;

					// Returns use the identical class and percent conditions with the
					// purchase-return voucher name.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxClass <>'" + ProfitMarginCmb.Text + "'and MTaxClass <>'EXEMPT'and MTaxPer ='" + Conversions.ToString(Conversion.Val(0)) + "'";
					string returnSum = Conversions.ToString(0);
					int returnLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnRow = 0;
					while (returnRow <= returnLast)
					{
						returnSum = Conversions.ToString(Operators.AddObject(returnSum, TransactionsTBLDataGridView.Rows[returnRow].Cells[15].Value));
						returnRow += 1;
					}
					DataGridView1.CurrentRow.Cells[2].Value = returnSum;
					DataGridView1.CurrentRow.Cells[3].Value = 0;
				}

				if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, "Exempt Purchases", false))
				{
					// The parentheses keep the OR between the two category names from bypassing
					// the date, voucher and branch conditions.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' AND MDate <= '" + DateTimePicker2.Text + "' AND MVoucherName = '" + PurchaseCombo.Text + "' AND MBranch = '" + BranchCmb.Text + "' AND (MTAXCatShortNo = 'Standard Rated Domestic Purchases' OR MTAXCatShortNo = 'Exempt Purchases') " + "AND MTaxClass <> '" + ProfitMarginCmb.Text + "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0";
					string voucherSum = Conversions.ToString(0);
					int voucherLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherRow = 0;
					while (voucherRow <= voucherLast)
					{
						voucherSum = Conversions.ToString(Operators.AddObject(voucherSum, TransactionsTBLDataGridView.Rows[voucherRow].Cells[15].Value));
						voucherRow += 1;
					}
					DataGridView1.CurrentRow.Cells[1].Value = voucherSum;

					// Same grouped condition for purchase returns; the result fills the adjustment
					// cell.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' AND MDate <= '" + DateTimePicker2.Text + "' AND MVoucherName = '" + PurchaseRtnCmb.Text + "' AND MBranch = '" + BranchCmb.Text + "' AND (MTAXCatShortNo = 'Standard Rated Domestic Purchases' OR MTAXCatShortNo = 'Exempt Purchases') " + "AND MTaxClass <> '" + ProfitMarginCmb.Text + "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0";
					string returnSum = Conversions.ToString(0);
					int returnLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnRow = 0;
					while (returnRow <= returnLast)
					{
						returnSum = Conversions.ToString(Operators.AddObject(returnSum, TransactionsTBLDataGridView.Rows[returnRow].Cells[15].Value));
						returnRow += 1;
					}
					DataGridView1.CurrentRow.Cells[2].Value = returnSum;
					DataGridView1.CurrentRow.Cells[3].Value = 0;
				}

				// Purchases from non-registered suppliers add to the amount and adjustment totals
				// only. The tax cell is 0, so they never raise input tax.
				if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, "Purchases From Non Registered Supplier", false))
				{
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Purchases From Non Registered Supplier'";
					string voucherSum = Conversions.ToString(0);
					int voucherLast = TransactionsTBLDataGridView.RowCount - 1;
					int voucherRow = 0;
					while (voucherRow <= voucherLast)
					{
						voucherSum = Conversions.ToString(Operators.AddObject(voucherSum, TransactionsTBLDataGridView.Rows[voucherRow].Cells[15].Value));
						voucherRow += 1;
					}
					DataGridView1.CurrentRow.Cells[1].Value = voucherSum;

					// Return-voucher amounts for non-registered suppliers, from column 15 as for
					// purchases.
					TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Purchases From Non Registered Supplier'";
					string returnSum = Conversions.ToString(0);
					int returnLast = TransactionsTBLDataGridView.RowCount - 1;
					int returnRow = 0;
					while (returnRow <= returnLast)
					{
						returnSum = Conversions.ToString(Operators.AddObject(returnSum, TransactionsTBLDataGridView.Rows[returnRow].Cells[15].Value));
						returnRow += 1;
					}
					DataGridView1.CurrentRow.Cells[2].Value = returnSum;
					DataGridView1.CurrentRow.Cells[3].Value = 0;
				}
				TaxCategoryHeadBindingSource1.MoveNext();
				inputIndex += 1;
			}
			// Leaves the input grid on its first category after the loop.
			TaxCategoryHeadBindingSource1.MoveFirst();

			// Payment categories come from a third binding source filtered to Payment and are
			// summed from the ledger voucher table, using the payment combo as the voucher name.
			// This grid uses only an amount cell and a tax cell.
			TaxCategoryHeadBindingSource2.Filter = "TAXCatShortNo = 'Payment'";
			// One pass per visible payment row, using the same count-plus-one rule as the other
			// two loops.
			int paymentCount = DataGridView2.RowCount + 1;
			TaxCategoryHeadBindingSource2.MoveFirst();
			int paymentIndex = 1;
			while (paymentIndex < Conversion.Val(paymentCount))
			{

				// Out of Scope rows are zeroed instead of being left untouched, so no earlier
				// value in them reaches the payment totals.
				if (Operators.ConditionalCompareObjectEqual(DataGridView2.CurrentRow.Cells[0].Value, "Out of Scope", false))
				{
					DataGridView2.CurrentRow.Cells[1].Value = 0;
					DataGridView2.CurrentRow.Cells[2].Value = 0;
				}
				if (Operators.ConditionalCompareObjectEqual(DataGridView2.CurrentRow.Cells[0].Value, "Standard Rated Domestic", false))
				{
					// Ledger rows are matched on their own date, voucher name and branch columns.
					// Column 7 is summed into the amount cell and column 9 into the tax cell.
					LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text + "'and LedSinBranch ='" + BranchCmb.Text + "'and LedTAXCatShortNo ='Standard Rated Domestic'";
					string amountSum = Conversions.ToString(0);
					int amountLast = LedgerVoucherTBLDataGridView.RowCount - 1;
					int amountRow = 0;
					while (amountRow <= amountLast)
					{
						amountSum = Conversions.ToString(Operators.AddObject(amountSum, LedgerVoucherTBLDataGridView.Rows[amountRow].Cells[7].Value));
						amountRow += 1;
					}
					DataGridView2.CurrentRow.Cells[1].Value = amountSum;

					// This is the same filter as the one just applied, so the tax loop sees
					// exactly the rows the amount loop saw.
					LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text + "'and LedSinBranch ='" + BranchCmb.Text + "'and LedTAXCatShortNo ='Standard Rated Domestic'";
					string taxSum = Conversions.ToString(0);
					int taxLast = LedgerVoucherTBLDataGridView.RowCount - 1;
					int taxRow = 0;
					while (taxRow <= taxLast)
					{
						taxSum = Conversions.ToString(Operators.AddObject(taxSum, LedgerVoucherTBLDataGridView.Rows[taxRow].Cells[9].Value));
						taxRow += 1;
					}
					DataGridView2.CurrentRow.Cells[2].Value = taxSum;
				}

				if (Operators.ConditionalCompareObjectEqual(DataGridView2.CurrentRow.Cells[0].Value, "Standard Rated Import", false))
				{
					// Import ledger rows use the same column 7 and column 9 pairing as the
					// domestic branch.
					LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text + "'and LedSinBranch ='" + BranchCmb.Text + "'and LedTAXCatShortNo ='Standard Rated Import'";
					string amountSum = Conversions.ToString(0);
					int amountLast = LedgerVoucherTBLDataGridView.RowCount - 1;
					int amountRow = 0;
					while (amountRow <= amountLast)
					{
						amountSum = Conversions.ToString(Operators.AddObject(amountSum, LedgerVoucherTBLDataGridView.Rows[amountRow].Cells[7].Value));
						amountRow += 1;
					}
					DataGridView2.CurrentRow.Cells[1].Value = amountSum;

					LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text + "'and LedSinBranch ='" + BranchCmb.Text + "'and LedTAXCatShortNo ='Standard Rated Import'";
					string taxSum = Conversions.ToString(0);
					int taxLast = LedgerVoucherTBLDataGridView.RowCount - 1;
					int taxRow = 0;
					while (taxRow <= taxLast)
					{
						taxSum = Conversions.ToString(Operators.AddObject(taxSum, LedgerVoucherTBLDataGridView.Rows[taxRow].Cells[9].Value));
						taxRow += 1;
					}
					DataGridView2.CurrentRow.Cells[2].Value = taxSum;
				}
				// The label is matched exactly as written here and in the ledger filter, so stored
				// category text must use this spelling for rows to be found.
				if (Operators.ConditionalCompareObjectEqual(DataGridView2.CurrentRow.Cells[0].Value, "Zero Rated Demestic", false))
				{
					LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text + "'and LedSinBranch ='" + BranchCmb.Text + "'and LedTAXCatShortNo ='Zero Rated Demestic'";
					string amountSum = Conversions.ToString(0);
					int amountLast = LedgerVoucherTBLDataGridView.RowCount - 1;
					int amountRow = 0;
					while (amountRow <= amountLast)
					{
						amountSum = Conversions.ToString(Operators.AddObject(amountSum, LedgerVoucherTBLDataGridView.Rows[amountRow].Cells[7].Value));
						amountRow += 1;
					}
					DataGridView2.CurrentRow.Cells[1].Value = amountSum;

					LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text + "'and LedSinBranch ='" + BranchCmb.Text + "'and LedTAXCatShortNo ='Zero Rated Demestic'";
					string taxSum = Conversions.ToString(0);
					int taxLast = LedgerVoucherTBLDataGridView.RowCount - 1;
					int taxRow = 0;
					while (taxRow <= taxLast)
					{
						taxSum = Conversions.ToString(Operators.AddObject(taxSum, LedgerVoucherTBLDataGridView.Rows[taxRow].Cells[9].Value));
						taxRow += 1;
					}
					DataGridView2.CurrentRow.Cells[2].Value = taxSum;
				}

				if (Operators.ConditionalCompareObjectEqual(DataGridView2.CurrentRow.Cells[0].Value, "Zero Rated Import", false))
				{
					// Zero-rated import ledger rows still have column 9 summed as tax, so any tax
					// stored on them counts toward input tax.
					LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text + "'and LedSinBranch ='" + BranchCmb.Text + "'and LedTAXCatShortNo ='Zero Rated Import'";
					string amountSum = Conversions.ToString(0);
					int amountLast = LedgerVoucherTBLDataGridView.RowCount - 1;
					int amountRow = 0;
					while (amountRow <= amountLast)
					{
						amountSum = Conversions.ToString(Operators.AddObject(amountSum, LedgerVoucherTBLDataGridView.Rows[amountRow].Cells[7].Value));
						amountRow += 1;
					}
					DataGridView2.CurrentRow.Cells[1].Value = amountSum;

					LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text + "'and LedSinBranch ='" + BranchCmb.Text + "'and LedTAXCatShortNo ='Zero Rated Import'";
					string taxSum = Conversions.ToString(0);
					int taxLast = LedgerVoucherTBLDataGridView.RowCount - 1;
					int taxRow = 0;
					while (taxRow <= taxLast)
					{
						taxSum = Conversions.ToString(Operators.AddObject(taxSum, LedgerVoucherTBLDataGridView.Rows[taxRow].Cells[9].Value));
						taxRow++;
					}
					DataGridView2.CurrentRow.Cells[2].Value = taxSum;
				}
				if (Operators.ConditionalCompareObjectEqual(DataGridView2.CurrentRow.Cells[0].Value, "Exempted", false))
				{
					// Exempted ledger rows also sum column 9 into the tax cell rather than forcing
					// 0.
					LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text + "'and LedSinBranch ='" + BranchCmb.Text + "'and LedTAXCatShortNo ='Exempted'";
					string amountSum = Conversions.ToString(0);
					int amountLast = LedgerVoucherTBLDataGridView.RowCount - 1;
					int amountRow = 0;
					while (amountRow <= amountLast)
					{
						amountSum = Conversions.ToString(Operators.AddObject(amountSum, LedgerVoucherTBLDataGridView.Rows[amountRow].Cells[7].Value));
						amountRow += 1;
					}
					DataGridView2.CurrentRow.Cells[1].Value = amountSum;

					LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text + "'and LedSinBranch ='" + BranchCmb.Text + "'and LedTAXCatShortNo ='Exempted'";
					string taxSum = Conversions.ToString(0);
					int taxLast = LedgerVoucherTBLDataGridView.RowCount - 1;
					int taxRow = 0;
					while (taxRow <= taxLast)
					{
						taxSum = Conversions.ToString(Operators.AddObject(taxSum, LedgerVoucherTBLDataGridView.Rows[taxRow].Cells[9].Value));
						taxRow += 1;
					}
					DataGridView2.CurrentRow.Cells[2].Value = taxSum;
				}
				// Advances to the next payment category; the pass count, not the position, ends
				// the loop.
				TaxCategoryHeadBindingSource2.MoveNext();
				paymentIndex += 1;
			}
			// Leaves the payment grid on its first category.
			TaxCategoryHeadBindingSource2.MoveFirst();

			// The grand totals index rows directly instead of moving a binding source. They add
			// cell 1, 2 or 3 across every row each grid currently shows, including rows that no
			// branch above filled.
			string salesAmountTotal = Conversions.ToString(0);
			int salesAmountLast = TaxCategoryHeadDataGridView.RowCount - 1;
			int salesAmountRow = 0;
			while (salesAmountRow <= salesAmountLast)
			{
				salesAmountTotal = Conversions.ToString(Operators.AddObject(salesAmountTotal, TaxCategoryHeadDataGridView.Rows[salesAmountRow].Cells[1].Value));
				salesAmountRow += 1;
			}
			// Output amount total. TSa2 and TSa3 below hold the adjustment and tax column totals
			// of the same grid.
			TSA1.Text = salesAmountTotal;

			string salesAdjustmentTotal = Conversions.ToString(0);
			int salesAdjustmentLast = TaxCategoryHeadDataGridView.RowCount - 1;
			int salesAdjustmentRow = 0;
			while (salesAdjustmentRow <= salesAdjustmentLast)
			{
				salesAdjustmentTotal = Conversions.ToString(Operators.AddObject(salesAdjustmentTotal, TaxCategoryHeadDataGridView.Rows[salesAdjustmentRow].Cells[2].Value));
				salesAdjustmentRow += 1;
			}
			// Sum of the sales-return cells across all output categories.
			TSa2.Text = salesAdjustmentTotal;

			string salesTaxTotal = Conversions.ToString(0);
			int salesTaxLast = TaxCategoryHeadDataGridView.RowCount - 1;
			int salesTaxRow = 0;
			while (salesTaxRow <= salesTaxLast)
			{
				salesTaxTotal = Conversions.ToString(Operators.AddObject(salesTaxTotal, TaxCategoryHeadDataGridView.Rows[salesTaxRow].Cells[3].Value));
				salesTaxRow += 1;
			}
			// Output tax total, later read back by Val to form OutputTax.
			TSa3.Text = salesTaxTotal;

			string purchaseAmountTotal = Conversions.ToString(0);
			int purchaseAmountLast = DataGridView1.RowCount - 1;
			int purchaseAmountRow = 0;
			while (purchaseAmountRow <= purchaseAmountLast)
			{
				purchaseAmountTotal = Conversions.ToString(Operators.AddObject(purchaseAmountTotal, DataGridView1.Rows[purchaseAmountRow].Cells[1].Value));
				purchaseAmountRow += 1;
			}
			// Purchase totals come from DataGridView1 over the same three columns.
			TPa1.Text = purchaseAmountTotal;

			string purchaseAdjustmentTotal = Conversions.ToString(0);
			int purchaseAdjustmentLast = DataGridView1.RowCount - 1;
			int purchaseAdjustmentRow = 0;
			while (purchaseAdjustmentRow <= purchaseAdjustmentLast)
			{
				purchaseAdjustmentTotal = Conversions.ToString(Operators.AddObject(purchaseAdjustmentTotal, DataGridView1.Rows[purchaseAdjustmentRow].Cells[2].Value));
				purchaseAdjustmentRow += 1;
			}
			TPa2.Text = purchaseAdjustmentTotal;

			string purchaseTaxTotal = Conversions.ToString(0);
			int purchaseTaxLast = DataGridView1.RowCount - 1;
			int purchaseTaxRow = 0;
			while (purchaseTaxRow <= purchaseTaxLast)
			{
				purchaseTaxTotal = Conversions.ToString(Operators.AddObject(purchaseTaxTotal, DataGridView1.Rows[purchaseTaxRow].Cells[3].Value));
				purchaseTaxRow += 1;
			}
			// Purchase tax total, one of the two parts of input tax.
			TPa3.Text = purchaseTaxTotal;

			// The payment grid has only two totals: amount from cell 1 and tax from cell 2.
			string paymentAmountTotal = Conversions.ToString(0);
			int paymentAmountLast = DataGridView2.RowCount - 1;
			int paymentAmountRow = 0;
			while (paymentAmountRow <= paymentAmountLast)
			{
				paymentAmountTotal = Conversions.ToString(Operators.AddObject(paymentAmountTotal, DataGridView2.Rows[paymentAmountRow].Cells[1].Value));
				paymentAmountRow += 1;
			}
			TpyA1.Text = paymentAmountTotal;

			string paymentTaxTotal = Conversions.ToString(0);
			int paymentTaxLast = DataGridView2.RowCount - 1;
			int paymentTaxRow = 0;
			while (paymentTaxRow <= paymentTaxLast)
			{
				paymentTaxTotal = Conversions.ToString(Operators.AddObject(paymentTaxTotal, DataGridView2.Rows[paymentTaxRow].Cells[2].Value));
				paymentTaxRow += 1;
			}
			// Payment tax total, the second part of input tax.
			TPyA2.Text = paymentTaxTotal;

			// Output tax is the sales tax total re-read through Val, so only the leading number in
			// TSa3's text is used.
			OutputTax.Text = Conversions.ToString(Conversion.Val(TSa3.Text));
			// Input tax combines purchase tax and payment tax: for example, 400 plus 100 gives
			// 500.
			InputTaxTot.Text = Conversions.ToString(Conversion.Val(TPa3.Text) + Conversion.Val(TPyA2.Text));
			// Payable is output minus input: 1300 less 500 gives 800. An input total larger than
			// the output gives a negative figure.
			TaxPayabletxt.Text = Conversions.ToString(Conversion.Val(OutputTax.Text) - Conversion.Val(InputTaxTot.Text));

			// The cursor and button are restored only after every total has been written.
			Cursor = Cursors.Default;
			ViewReport.Enabled = true;

			// The panel fills the form and the picture box is hidden so the report view replaces
			// it, and focus goes to the output grid.
			Panel1.Dock = DockStyle.Fill;
			PictureBox1.Visible = false;
			TaxCategoryHeadDataGridView.Focus();

		}
	}
}
