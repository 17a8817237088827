/*
 * Fills a sales dashboard with per-branch document counts and lets the user drill into pending
 * documents. CalcBtn_Click runs a chain of COUNT queries against TransactionSingleTBL and
 * LedgerMainTBL, each filtered by the branch text on MdiMainFrm. It writes every result into its
 * own dashboard label, and the last four queries split unsettled sales ledger entries into age
 * buckets measured from todaypic. The view handlers read those labels back: zero or empty text
 * stops them with a message. Otherwise they refill the typed dataset's TransactionSingleTBL
 * through the table adapter, show the transaction panel and total column index 5 into TotalLBL2.
 * All database work takes its connection string from Form1's DTConText text box, read again at
 * every use.
 */
using System;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
	public partial class SalesProcessDashboard : System.Windows.Forms.Form
	{
		private void CalcBtn_Click(object sender, EventArgs e)
		{
			// Each block reloads the shared cndcon's connection string from Form1.DTConText, so
			// edits to that text take effect on the next click. The open and close checks leave
			// the connection open before the command is built.
			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			// CreateCommand returns a fresh command with an empty parameter list, so the @branch
			// added here does not pile up on the parameters of earlier blocks even though they
			// share the cndcmd field.
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			// Counts quotations in this branch with MSProcessStatus 'Non Imported'. Each later
			// block pairs one voucher type with one status and writes to its own label.
			cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Non Imported' And MSBranch = @branch And MSVoucherType = 'Quotation';";
			// The branch always comes from MdiMainFrm.branchlbl and is passed as a parameter
			// rather than spliced into the SQL text.
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.ExecuteNonQuery();
			string sstr;
			// COUNT without GROUP BY always yields exactly one row, so Read succeeds whenever the
			// query runs. A branch with no matching rows writes "0" rather than leaving the label
			// unchanged.
			var sqlDataReader = cndcmd.ExecuteReader();
			if (sqlDataReader.Read())
			{
				sstr = sqlDataReader[0].ToString();
				qotcount.Text = sstr;
			}
			// The connection is closed before the next block resets its string and reopens it.
			cndcon.Close();

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			// Partially imported quotations go to qotpartial, the label that partionqotbtn_Click
			// checks before loading rows.
			cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Partially Imported' And MSBranch = @branch And MSVoucherType = 'Quotation';";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.ExecuteNonQuery();
			string sstr1;
			var sqlDataReader1 = cndcmd.ExecuteReader();
			if (sqlDataReader1.Read())
			{
				sstr1 = sqlDataReader1[0].ToString();
				qotpartial.Text = sstr1;
			}
			cndcon.Close();

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			// Proforma invoice counts go to PICount here and to PIPartialCount in the next block.
			cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Non Imported' And MSBranch = @branch And MSVoucherType = 'Proforma Invoice';";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.ExecuteNonQuery();
			string sstr2;
			var sqlDataReader2 = cndcmd.ExecuteReader();
			if (sqlDataReader2.Read())
			{
				sstr2 = sqlDataReader2[0].ToString();
				PICount.Text = sstr2;
			}
			cndcon.Close();

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Partially Imported' And MSBranch = @branch And MSVoucherType = 'Proforma Invoice';";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.ExecuteNonQuery();
			string sstr3;
			var sqlDataReader3 = cndcmd.ExecuteReader();
			if (sqlDataReader3.Read())
			{
				sstr3 = sqlDataReader3[0].ToString();
				PIPartialCount.Text = sstr3;
			}
			cndcon.Close();

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			// Sales order counts feed salesordercount and partialso, which gate
			// salesorderview_Click and partialsorderbtn_Click.
			cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Non Imported' And MSBranch = @branch And MSVoucherType = 'Sales Order';";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.ExecuteNonQuery();
			string sstr4;
			var sqlDataReader4 = cndcmd.ExecuteReader();
			if (sqlDataReader4.Read())
			{
				sstr4 = sqlDataReader4[0].ToString();
				salesordercount.Text = sstr4;
			}
			cndcon.Close();

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Partially Imported' And MSBranch = @branch And MSVoucherType = 'Sales Order';";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.ExecuteNonQuery();
			string sstr5;
			var sqlDataReader5 = cndcmd.ExecuteReader();
			if (sqlDataReader5.Read())
			{
				sstr5 = sqlDataReader5[0].ToString();
				partialso.Text = sstr5;
			}
			cndcon.Close();

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			// Delivery note counts feed dncount, which gates dnview_Click, and partialdn.
			cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Non Imported' And MSBranch = @branch And MSVoucherType = 'Delivery Note';";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.ExecuteNonQuery();
			string sstr6;
			var sqlDataReader6 = cndcmd.ExecuteReader();
			if (sqlDataReader6.Read())
			{
				sstr6 = sqlDataReader6[0].ToString();
				dncount.Text = sstr6;
			}
			cndcon.Close();

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Partially Imported' And MSBranch = @branch And MSVoucherType = 'Delivery Note';";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.ExecuteNonQuery();
			string sstr7;
			var sqlDataReader7 = cndcmd.ExecuteReader();
			if (sqlDataReader7.Read())
			{
				sstr7 = sqlDataReader7[0].ToString();
				partialdn.Text = sstr7;
			}
			cndcon.Close();

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			// Job card counts use the same status pair and fill the two JobCardCount labels.
			cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Non Imported' And MSBranch = @branch And MSVoucherType = 'Job Card';";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.ExecuteNonQuery();
			string sstr8;
			var sqlDataReader8 = cndcmd.ExecuteReader();
			if (sqlDataReader8.Read())
			{
				sstr8 = sqlDataReader8[0].ToString();
				JobCardCountPending.Text = sstr8;
			}
			cndcon.Close();

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Partially Imported' And MSBranch = @branch And MSVoucherType = 'Job Card';";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.ExecuteNonQuery();
			string sstr9;
			var sqlDataReader9 = cndcmd.ExecuteReader();
			if (sqlDataReader9.Read())
			{
				sstr9 = sqlDataReader9[0].ToString();
				JobCardCountPartialPending.Text = sstr9;
			}
			cndcon.Close();

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			// Switches to LedgerMainTBL: counts sales ledger entries for the branch whose
			// LedStatus is 'Settled'.
			cndcmd.CommandText = "Select COUNT(LedID) From LedgerMainTBL Where LedStatus = 'Settled' And LedBranch = @branch And LedVoucherType = 'Sales';";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.ExecuteNonQuery();
			string sstr10;
			var sqlDataReader10 = cndcmd.ExecuteReader();
			if (sqlDataReader10.Read())
			{
				sstr10 = sqlDataReader10[0].ToString();
				settledcount.Text = sstr10;
			}
			cndcon.Close();

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			// The 'Non Settled' total counts every date, while the four buckets below only cover
			// dates up to todaypic. An entry dated after todaypic is counted here but in no
			// bucket.
			cndcmd.CommandText = "Select COUNT(LedID) From LedgerMainTBL Where LedStatus = 'Non Settled' And LedBranch = @branch And LedVoucherType = 'Sales';";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.ExecuteNonQuery();
			string sstr11;
			var sqlDataReader11 = cndcmd.ExecuteReader();
			if (sqlDataReader11.Read())
			{
				sstr11 = sqlDataReader11[0].ToString();
				nonsettlecount.Text = sstr11;
			}
			cndcon.Close();

			// DateTimePicker1 and DateTimePicker2 hold the bucket bounds. Both are reset to
			// todaypic before each offset, so every bucket is measured from todaypic and not from
			// the previous bucket. They end the method holding the last bucket's bounds.
			DateTimePicker1.Value = todaypic.Value;
			DateTimePicker2.Value = todaypic.Value;

			// With todaypic on day D, this bucket runs from D-50000 to D-91. That covers every
			// unsettled entry at least 91 days old, back roughly 137 years.
			DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-50000);
			DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-91);

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			// BETWEEN includes both ends. The buckets D-50000..D-91, D-90..D-61, D-60..D-31 and
			// D-30..D are therefore consecutive whole-day spans that neither overlap nor leave a
			// gap.
			cndcmd.CommandText = "SELECT COUNT(LedID) FROM LedgerMainTBL WHERE LedBranch = @branch and LedVoucherType = 'Sales' and LedStatus = 'Non Settled' and LedDate between @fromDate And @toDate";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			// The explicit pattern gives month-first text regardless of the picker's display
			// format. In .NET the '/' in a custom pattern becomes the current culture's date
			// separator.
			cndcmd.Parameters.AddWithValue("@fromDate", DateTimePicker1.Value.ToString("MM/dd/yyyy"));
			cndcmd.Parameters.AddWithValue("@toDate", DateTimePicker2.Value.ToString("MM/dd/yyyy"));
			cndcmd.ExecuteNonQuery();
			string sstr12;
			var sqlDataReader12 = cndcmd.ExecuteReader();
			if (sqlDataReader12.Read())
			{
				sstr12 = sqlDataReader12[0].ToString();
				// The count of entries 91 days old and over goes to ninetyoneabove.
				ninetyoneabove.Text = sstr12;
			}
			cndcon.Close();

			DateTimePicker1.Value = todaypic.Value;
			DateTimePicker2.Value = todaypic.Value;

			// With todaypic on day D, this bucket runs from D-90 to D-61, meaning entries 61 to 90
			// days old.
			DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-90);
			DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-61);

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			cndcmd.CommandText = "SELECT COUNT(LedID) FROM LedgerMainTBL WHERE LedBranch = @branch and LedVoucherType = 'Sales' and LedStatus = 'Non Settled' and LedDate between @fromDate And @toDate";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.Parameters.AddWithValue("@fromDate", DateTimePicker1.Value.ToString("MM/dd/yyyy"));
			cndcmd.Parameters.AddWithValue("@toDate", DateTimePicker2.Value.ToString("MM/dd/yyyy"));
			cndcmd.ExecuteNonQuery();
			string sstr13;
			var sqlDataReader13 = cndcmd.ExecuteReader();
			if (sqlDataReader13.Read())
			{
				sstr13 = sqlDataReader13[0].ToString();
				// The count of entries 61 to 90 days old goes to sixtyonetoninety.
				sixtyonetoninety.Text = sstr13;
			}
			cndcon.Close();

			DateTimePicker1.Value = todaypic.Value;
			DateTimePicker2.Value = todaypic.Value;

			// With todaypic on day D, this bucket runs from D-60 to D-31, meaning entries 31 to 60
			// days old.
			DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-60);
			DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-31);

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			cndcmd.CommandText = "SELECT COUNT(LedID) FROM LedgerMainTBL WHERE LedBranch = @branch and LedVoucherType = 'Sales' and LedStatus = 'Non Settled' and LedDate between @fromDate And @toDate";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.Parameters.AddWithValue("@fromDate", DateTimePicker1.Value.ToString("MM/dd/yyyy"));
			cndcmd.Parameters.AddWithValue("@toDate", DateTimePicker2.Value.ToString("MM/dd/yyyy"));
			cndcmd.ExecuteNonQuery();
			string sstr14;
			var sqlDataReader14 = cndcmd.ExecuteReader();
			if (sqlDataReader14.Read())
			{
				sstr14 = sqlDataReader14[0].ToString();
				thirtyonetosixty.Text = sstr14;
			}
			cndcon.Close();

			DateTimePicker1.Value = todaypic.Value;
			DateTimePicker2.Value = todaypic.Value;

			// With todaypic on day D, this bucket runs from D-30 to D. AddDays(0) keeps the upper
			// bound at D, so entries dated D itself are included.
			DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-30);
			DateTimePicker2.Value = DateTimePicker2.Value.AddDays(0);

			cndcon.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			if (cndcon.State == ConnectionState.Open)
				cndcon.Close();
			cndcon.Open();
			cndcmd = cndcon.CreateCommand();
			cndcmd.CommandType = CommandType.Text;
			cndcmd.CommandText = "SELECT COUNT(LedID) FROM LedgerMainTBL WHERE LedBranch = @branch and LedVoucherType = 'Sales' and LedStatus = 'Non Settled' and LedDate between @fromDate And @toDate";
			cndcmd.Parameters.AddWithValue("@branch", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			cndcmd.Parameters.AddWithValue("@fromDate", DateTimePicker1.Value.ToString("MM/dd/yyyy"));
			cndcmd.Parameters.AddWithValue("@toDate", DateTimePicker2.Value.ToString("MM/dd/yyyy"));
			cndcmd.ExecuteNonQuery();
			string sstr15;
			var sqlDataReader15 = cndcmd.ExecuteReader();
			if (sqlDataReader15.Read())
			{
				sstr15 = sqlDataReader15[0].ToString();
				// The count of entries up to 30 days old goes to zerotothirty.
				zerotothirty.Text = sstr15;
			}
			cndcon.Close();
		}

		private void SalesProcessDashboard_Load(object sender, EventArgs e)
		{
			// Copies MenueFrm's BackColor onto the form, the grids' backgrounds and default cell
			// styles, and three panels. The color is read once at load, so later changes on
			// MenueFrm do not reach an open dashboard.
			BackColor = global::DordaFen.My.MyProject.Forms.MenueFrm.BackColor;
			TransactionSingleTBLDataGridView.BackgroundColor = global::DordaFen.My.MyProject.Forms.MenueFrm.BackColor;
			TransactionSingleTBLDataGridView.DefaultCellStyle.BackColor = global::DordaFen.My.MyProject.Forms.MenueFrm.BackColor;
			TransactionsTBLDataGridView.BackgroundColor = global::DordaFen.My.MyProject.Forms.MenueFrm.BackColor;
			TransactionsTBLDataGridView.DefaultCellStyle.BackColor = global::DordaFen.My.MyProject.Forms.MenueFrm.BackColor;
			LedgerMainTBLDataGridView.BackgroundColor = global::DordaFen.My.MyProject.Forms.MenueFrm.BackColor;
			LedgerMainTBLDataGridView.DefaultCellStyle.BackColor = global::DordaFen.My.MyProject.Forms.MenueFrm.BackColor;
			LedgerMainTBLDataGridView.BackgroundColor = global::DordaFen.My.MyProject.Forms.MenueFrm.BackColor;
			LedgerMainTBLDataGridView.DefaultCellStyle.BackColor = global::DordaFen.My.MyProject.Forms.MenueFrm.BackColor;
			transactionpnl.BackColor = global::DordaFen.My.MyProject.Forms.MenueFrm.BackColor;
			journalpnl.BackColor = global::DordaFen.My.MyProject.Forms.MenueFrm.BackColor;
			Panel2.BackColor = global::DordaFen.My.MyProject.Forms.MenueFrm.BackColor;
		}

		private void TransactionSingleTBLBindingNavigatorSaveItem_Click(object sender, EventArgs e)
		{
			// Validate runs validation on the focused control so a value still being typed is
			// pushed into its binding before the save.
			Validate();
			// EndEdit commits the row currently being edited into the dataset table. Without it,
			// that row would be missing from the changes UpdateAll sends.
			TransactionSingleTBLBindingSource.EndEdit();
			// UpdateAll writes the pending inserts, updates and deletes in DordaFenDBDataSet
			// through the manager's table adapters.
			TableAdapterManager.UpdateAll(DordaFenDBDataSet);
		}

		private void FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton_Click(object sender, EventArgs e)
		{
			try
			{
				// Status, branch and voucher type come straight from the three tool strip text
				// boxes. Any exception from the fill is shown as a message box instead of leaving
				// the handler.
				TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(DordaFenDBDataSet.TransactionSingleTBL, MSProcessStatusToolStripTextBox.Text, MSBranchToolStripTextBox.Text, MSVoucherTypeToolStripTextBox.Text);
			}
			catch (Exception ex)
			{
				MessageBox.Show(ex.Message);
			}
		}

		private void qotview_Click(object sender, EventArgs e)
		{
			// Conversion.Val reads the leading number of the label text. Empty or non-numeric text
			// gives 0 and takes the message branch, while "12" gives 12 and loads rows.
			if (Conversion.Val(qotcount.Text) > 0d)
			{
				// The adapter's connection string is set from Form1.DTConText before the fill, so
				// the rows come from the same database the counts were taken from.
				TransactionSingleTBLTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
				// Loads the rows matching the status, branch and type into the dataset table. The
				// loop below reads the grid, so it totals whatever rows the grid shows after this
				// fill.
				TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(DordaFenDBDataSet.TransactionSingleTBL, "Non Imported", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Quotation");
				// The transaction panel fills the form and the journal panel is hidden. The header
				// labels and Button7 then take DarkGreen for quotations; the other handlers use
				// Chocolate for sales orders and DarkRed for delivery notes.
				transactionpnl.Visible = true;
				journalpnl.Visible = false;
				transactionpnl.Dock = DockStyle.Fill;
				TittleLBL.BackColor = Color.DarkGreen;
				TotalLBL2.BackColor = Color.DarkGreen;
				BlankLBL.BackColor = Color.DarkGreen;
				Button7.BackColor = Color.DarkGreen;

				string str;
				// The running total is held as text starting at "0", because Operators.AddObject
				// below works on objects.
				str = Conversions.ToString(0);
				// The index arithmetic is checked. With zero grid rows lastRowIndex is -1 and the
				// loop body never runs, leaving the total at "0".
				int lastRowIndex = checked(TransactionSingleTBLDataGridView.RowCount - 1);
				for (int rowIndex = 0; rowIndex <= lastRowIndex; rowIndex = checked(rowIndex + 1))
				{
					// Operators.AddObject follows Visual Basic's + rules. A string plus a numeric
					// value converts the string to Double and adds: cells of 100 and 250.5 give
					// "100" and then "350.5". A text cell would be concatenated instead.
					str = Conversions.ToString(Operators.AddObject(str, TransactionSingleTBLDataGridView.Rows[rowIndex].Cells[5].Value));
				}

				TotalLBL2.Text = str;

				// Builds a composite format from MdiMainFrm.ComDesimalPlsTextBox's text. If that
				// text were "N2", 1234.5 would format as "1,234.50" in a culture that groups with
				// commas.
				string format = "{0:" + global::DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				TotalLBL2.Text = string.Format(format, Conversions.ToDouble(TotalLBL2.Text));
				// Strips the current culture's group separator, turning the example into
				// "1234.50". The other view handlers strip a literal comma instead, which matches
				// this only where the culture groups with commas.
				TotalLBL2.Text = TotalLBL2.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, string.Empty);
				TittleLBL.Text = "Pending Quotations";
			}
			else
			{
				Interaction.MsgBox("There is no data", MsgBoxStyle.OkOnly, null);
			}
		}

		/// <summary>
		/// Repeats the qotview_Click steps for 'Partially Imported' quotations, gated on the
		/// qotpartial label.
		/// </summary>
		private void partionqotbtn_Click(object sender, EventArgs e)
		{
			if (Conversion.Val(qotpartial.Text) > 0d)
			{
				TransactionSingleTBLTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
				TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(DordaFenDBDataSet.TransactionSingleTBL, "Partially Imported", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Quotation");
				transactionpnl.Visible = true;
				journalpnl.Visible = false;
				transactionpnl.Dock = DockStyle.Fill;
				TittleLBL.BackColor = Color.DarkGreen;
				TotalLBL2.BackColor = Color.DarkGreen;
				BlankLBL.BackColor = Color.DarkGreen;
				Button7.BackColor = Color.DarkGreen;

				string str;
				str = Conversions.ToString(0);
				int lastRowIndex = checked(TransactionSingleTBLDataGridView.RowCount - 1);
				for (int rowIndex = 0; rowIndex <= lastRowIndex; rowIndex = checked(rowIndex + 1))
				{
					str = Conversions.ToString(Operators.AddObject(str, TransactionSingleTBLDataGridView.Rows[rowIndex].Cells[5].Value));
				}

				TotalLBL2.Text = str;

				string format = "{0:" + global::DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				TotalLBL2.Text = string.Format(format, Conversions.ToDouble(TotalLBL2.Text));
				// Only a literal comma is removed, whatever group separator the current culture
				// uses.
				TotalLBL2.Text = TotalLBL2.Text.Replace(",", string.Empty);
				TittleLBL.Text = "Partially Pending Quotations";
			}
			else
			{
				Interaction.MsgBox("There is no data", MsgBoxStyle.OkOnly, null);
			}
		}

		/// <summary>
		/// Same flow as qotview_Click for 'Non Imported' sales orders, gated on salesordercount and
		/// using Chocolate for the header.
		/// </summary>
		private void salesorderview_Click(object sender, EventArgs e)
		{
			if (Conversion.Val(salesordercount.Text) > 0d)
			{
				TransactionSingleTBLTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
				TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(DordaFenDBDataSet.TransactionSingleTBL, "Non Imported", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Sales Order");
				transactionpnl.Visible = true;
				journalpnl.Visible = false;
				transactionpnl.Dock = DockStyle.Fill;
				TittleLBL.BackColor = Color.Chocolate;
				TotalLBL2.BackColor = Color.Chocolate;
				BlankLBL.BackColor = Color.Chocolate;
				Button7.BackColor = Color.Chocolate;

				string str;
				str = Conversions.ToString(0);
				int lastRowIndex = checked(TransactionSingleTBLDataGridView.RowCount - 1);
				for (int rowIndex = 0; rowIndex <= lastRowIndex; rowIndex = checked(rowIndex + 1))
				{
					str = Conversions.ToString(Operators.AddObject(str, TransactionSingleTBLDataGridView.Rows[rowIndex].Cells[5].Value));
				}

				TotalLBL2.Text = str;

				string format = "{0:" + global::DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				TotalLBL2.Text = string.Format(format, Conversions.ToDouble(TotalLBL2.Text));
				TotalLBL2.Text = TotalLBL2.Text.Replace(",", string.Empty);
				TittleLBL.Text = "Pending Sales Orders";
			}
			else
			{
				Interaction.MsgBox("There is no data", MsgBoxStyle.OkOnly, null);
			}
		}

		/// <summary>
		/// Same flow for 'Partially Imported' sales orders, gated on the partialso label and using
		/// Chocolate for the header.
		/// </summary>
		private void partialsorderbtn_Click(object sender, EventArgs e)
		{
			if (Conversion.Val(partialso.Text) > 0d)
			{
				TransactionSingleTBLTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
				TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(DordaFenDBDataSet.TransactionSingleTBL, "Partially Imported", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Sales Order");
				transactionpnl.Visible = true;
				journalpnl.Visible = false;
				transactionpnl.Dock = DockStyle.Fill;
				TittleLBL.BackColor = Color.Chocolate;
				TotalLBL2.BackColor = Color.Chocolate;
				BlankLBL.BackColor = Color.Chocolate;
				Button7.BackColor = Color.Chocolate;

				string str;
				str = Conversions.ToString(0);
				int lastRowIndex = checked(TransactionSingleTBLDataGridView.RowCount - 1);
				for (int rowIndex = 0; rowIndex <= lastRowIndex; rowIndex = checked(rowIndex + 1))
				{
					str = Conversions.ToString(Operators.AddObject(str, TransactionSingleTBLDataGridView.Rows[rowIndex].Cells[5].Value));
				}

				TotalLBL2.Text = str;

				string format = "{0:" + global::DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				TotalLBL2.Text = string.Format(format, Conversions.ToDouble(TotalLBL2.Text));
				TotalLBL2.Text = TotalLBL2.Text.Replace(",", string.Empty);
				TittleLBL.Text = "Partially Pending Sales Orders";
			}
			else
			{
				Interaction.MsgBox("There is no data", MsgBoxStyle.OkOnly, null);
			}
		}

		/// <summary>
		/// Same flow for 'Non Imported' delivery notes, gated on dncount and using DarkRed for the
		/// header.
		/// </summary>
		private void dnview_Click(object sender, EventArgs e)
		{
			if (Conversion.Val(dncount.Text) > 0d)
			{
				TransactionSingleTBLTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
				TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(DordaFenDBDataSet.TransactionSingleTBL, "Non Imported", global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Delivery Note");
				transactionpnl.Visible = true;
				journalpnl.Visible = false;
				transactionpnl.Dock = DockStyle.Fill;
				TittleLBL.BackColor = Color.DarkRed;
				TotalLBL2.BackColor = Color.DarkRed;
				BlankLBL.BackColor = Color.DarkRed;
				Button7.BackColor = Color.DarkRed;

				string str;
				str = Conversions.ToString(0);
				int lastRowIndex = checked(TransactionSingleTBLDataGridView.RowCount - 1);
				for (int rowIndex = 0; rowIndex <= lastRowIndex; rowIndex = checked(rowIndex + 1))
				{
					str = Conversions.ToString(Operators.AddObject(str, TransactionSingleTBLDataGridView.Rows[rowIndex].Cells[5].Value));
				}

				TotalLBL2.Text = str;

				string format = "{0:" + global::DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				TotalLBL2.Text = string.Format(format, Conversions.ToDouble(TotalLBL2.Text));
				TotalLBL2.Text = TotalLBL2.Text.Replace(",", string.Empty);
				TittleLBL.Text = "Pending Delivery Notes";
			}
			else
			{
				// Only a message is shown here. The grid contents, panel visibility and header
				// colors from any earlier view stay as they were.
				Interaction.MsgBox("There is no data", MsgBoxStyle.OkOnly, null);
			}
		}
	}
}
