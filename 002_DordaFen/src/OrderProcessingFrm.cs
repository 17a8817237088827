/*
 * Lists transaction rows for the party selected on MainTransaction2 and the branch shown on
 * MdiMainFrm. Each button limits the rows to one voucher type, and RadioButton1 to RadioButton4
 * choose the process status. Every handler follows the same path: check that MainTransaction2 is
 * visible, point TransactionSingleTBLTableAdapter at the connection string held in Form1's
 * DTConText, and fill DordaFenDBDataSet.TransactionSingleTBL by voucher type, party, branch and
 * (except for RadioButton3) status. It then sets TransactionSingleTBLBindingSource.Filter to the
 * same criteria and shows the grid. Because the filter string is built by concatenation, the party
 * and branch text pass through EscapeFilterValue first. All handlers share one table, binding
 * source and grid, so the filter from the most recent click is the one in force.
 */
using System;
using System.Windows.Forms;
using DordaFen.My;

namespace DordaFen
{
	public partial class OrderProcessingFrm : Form
	{
		/// <summary>
		/// Prepares a value for a single-quoted literal in a BindingSource filter expression by
		/// doubling each apostrophe, which is how that expression syntax writes a literal quote.
		/// Example: A'B becomes A''B, so the filter reads MSParyt = 'A''B' and the literal still
		/// ends at the final quote. Null is returned as null; concatenated into the filter it adds
		/// nothing, which leaves an empty literal ''.
		/// </summary>
		private static string EscapeFilterValue(string value)
		{
			return value == null ? null : value.Replace("'", "''");
		}

		 /// <summary>
		 /// Handles the delivery-note button. The radio buttons set the status argument:
		 /// RadioButton1 is Non Imported, RadioButton2 is Imported, RadioButton3 uses the fill
		 /// overload without a status so any status qualifies, and RadioButton4 is Partially
		 /// Imported. The checks are separate ifs run in that order, so if more than one were
		 /// checked, the last matching branch's filter would be the one left in force.
		 /// </summary>
		 private void DeliveryNoteBtn_Click(object sender, EventArgs e)
		{
			// The party is read from MainTransaction2, so when that form is not on screen the
			// click does nothing: no fill, no filter change, and the grid's visibility is
			// untouched.
			if (MyProject.Forms.MainTransaction2.Visible) {
				if (RadioButton1.Checked) {
					// Assigned in each branch just before the fill, so the query runs against
					// whatever connection string Form1's DTConText holds at the moment of the
					// click.
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					// Arguments go in the order voucher type, party, branch, status. The raw
					// control text is passed here; escaping is needed only for the filter string
					// below, which is parsed as an expression.
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
					// Repeats the query's criteria on the binding source, so any row in the table
					// that does not match all four values stays hidden from the grid. Traced for
					// party ACME and branch Main: MSParyt = 'ACME'and MSProcessStatus ='Non
					// Imported'and MSVoucherType ='Delivery Note'and MSBranch ='Main'. The column
					// name MSParyt has to match the table column as spelled.
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Non Imported'" + "and MSVoucherType ='Delivery Note'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					// The grid is made visible only inside a branch, so if no radio button is
					// checked it keeps its earlier visibility and contents.
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton2.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					// Same query with the status Imported. The literal passed here and the one in
					// the filter below must stay identical, or the filter would hide every row
					// just loaded.
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Imported'" + "and MSVoucherType ='Delivery Note'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton3.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					// The three-argument overload has no status parameter, so rows of every status
					// for this type, party and branch are loaded.
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(this.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
					// The filter also drops the MSProcessStatus term; leaving it in would hide
					// rows that the query just returned.
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSVoucherType ='Delivery Note'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton4.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					// Partially Imported is a separate literal compared by equality, so it does
					// not match rows marked Imported or Non Imported.
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Partially Imported'" + "and MSVoucherType ='Delivery Note'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
			}
		}

		/// <summary>
		/// Quotation counterpart of DeliveryNoteBtn_Click: the same radio-button mapping and steps,
		/// with the voucher type literal Quotation in both the fill and the filter.
		/// </summary>
		private void ImpQotBtn_Click(object sender, EventArgs e)
		{
			// Same guard as the other handlers: the party comes from MainTransaction2, so nothing
			// runs while it is hidden.
			if (MyProject.Forms.MainTransaction2.Visible) {
				if (RadioButton1.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
					// Example with party ACME, branch Main and RadioButton1: the query gets
					// (Quotation, ACME, Main, Non Imported), and the filter ends with
					// MSVoucherType ='Quotation'and MSBranch ='Main'.
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Non Imported'" + "and MSVoucherType ='Quotation'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton2.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Imported'" + "and MSVoucherType ='Quotation'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton3.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					// With RadioButton3 checked, the grid shows quotations of every process status
					// for the party and branch.
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(this.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSVoucherType ='Quotation'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton4.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					// Only rows whose status is exactly Partially Imported are requested and kept
					// visible.
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Partially Imported'" + "and MSVoucherType ='Quotation'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
			}
		}

		/// <summary>
		/// Sales Order counterpart. The voucher type literal Sales Order is matched exactly, so
		/// rows typed Sales are not included here.
		/// </summary>
		private void SalesOrderBtn_Click(object sender, EventArgs e)
		{
			if (MyProject.Forms.MainTransaction2.Visible) {
				if (RadioButton1.Checked) {
					// The connection string is reapplied before every fill, so a change to Form1's
					// DTConText between clicks takes effect on the next click.
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Non Imported'" + "and MSVoucherType ='Sales Order'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton2.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Imported'" + "and MSVoucherType ='Sales Order'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton3.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(this.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
					// If the branch label were N'Side, the fill would receive it unchanged while
					// the filter would get MSBranch ='N''Side', so both select the same rows.
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSVoucherType ='Sales Order'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton4.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
					// Filter terms are combined with and, so a row must match the party, status,
					// voucher type and branch all at once to stay visible.
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Partially Imported'" + "and MSVoucherType ='Sales Order'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
			}
		}

		/// <summary>
		/// Job Card counterpart of the same pattern; only the voucher type literal differs, in both
		/// the query arguments and the filter.
		/// </summary>
		private void JobcardBtn_Click(object sender, EventArgs e)
		{
			if (MyProject.Forms.MainTransaction2.Visible) {
				if (RadioButton1.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					// PartyMain.Text and branchlbl.Text are read again in each statement, so the
					// values used are the ones on screen when the button is clicked.
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Non Imported'" + "and MSVoucherType ='Job Card'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton2.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Imported'" + "and MSVoucherType ='Job Card'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton3.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					// Loads job cards of any status; the filter below likewise leaves out
					// MSProcessStatus.
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(this.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSVoucherType ='Job Card'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton4.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Partially Imported'" + "and MSVoucherType ='Job Card'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
			}
		}

		/// <summary>
		/// Receipt Note counterpart, with the same four status choices and the same guard on
		/// MainTransaction2.
		/// </summary>
		private void ReceiptNoteBtn_Click(object sender, EventArgs e)
		{
			if (MyProject.Forms.MainTransaction2.Visible) {
				if (RadioButton1.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					// The status argument here, Non Imported, matches the MSProcessStatus term in
					// the filter on the next line.
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Non Imported'" + "and MSVoucherType ='Receipt Note'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton2.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Imported'" + "and MSVoucherType ='Receipt Note'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton3.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					// Any status qualifies here, so receipt notes in all three named states and
					// any other stored status are loaded together.
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(this.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSVoucherType ='Receipt Note'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton4.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Partially Imported'" + "and MSVoucherType ='Receipt Note'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
			}
		}

		/// <summary>
		/// Purchase Order counterpart of the pattern: the same adapter, binding source and grid,
		/// now keyed on the voucher type Purchase Order.
		/// </summary>
		private void PurchaseOrderBtn_Click(object sender, EventArgs e)
		{
			if (MyProject.Forms.MainTransaction2.Visible) {
				if (RadioButton1.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Non Imported'" + "and MSVoucherType ='Purchase Order'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton2.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					// Loads only purchase orders already marked Imported for this party and
					// branch.
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Imported'" + "and MSVoucherType ='Purchase Order'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton3.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(this.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSVoucherType ='Purchase Order'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton4.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					// A purchase order marked Partially Imported appears only under RadioButton4
					// or RadioButton3, never under RadioButton1 or RadioButton2.
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Partially Imported'" + "and MSVoucherType ='Purchase Order'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
			}
		}

		/// <summary>
		/// Sales counterpart. Because both the query and the filter compare MSVoucherType for
		/// equality with Sales, rows typed Sales Order are not included.
		/// </summary>
		private void SalesBtn_Click(object sender, EventArgs e)
		{
			// As in every handler, a hidden MainTransaction2 leaves the grid and filter exactly as
			// the previous click set them.
			if (MyProject.Forms.MainTransaction2.Visible) {
				if (RadioButton1.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Non Imported'" + "and MSVoucherType ='Sales'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton2.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Imported'" + "and MSVoucherType ='Sales'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton3.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					// Sales rows of every status for the party and branch are loaded; the filter
					// below keeps only the type, party and branch terms.
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(this.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSVoucherType ='Sales'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					TransactionSingleTBLDataGridView.Visible = true;
				}
				if (RadioButton4.Checked) {
					TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
					// With RadioButton4 checked, the filter for party ACME and branch Main is
					// MSParyt = 'ACME'and MSProcessStatus ='Partially Imported'and MSVoucherType
					// ='Sales'and MSBranch ='Main'.
					TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'" + "and MSProcessStatus ='Partially Imported'" + "and MSVoucherType ='Sales'" + "and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
					// Shown after the filter is set, so the grid appears with the narrowed rows
					// already in place.
					TransactionSingleTBLDataGridView.Visible = true;
				}
			}
		}
	}
}
