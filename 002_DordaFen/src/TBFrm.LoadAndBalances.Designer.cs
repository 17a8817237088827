using System;
using System.Runtime.CompilerServices;

namespace DordaFen
{
	public partial class TBFrm : global::System.Windows.Forms.Form
	{

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn15
		{
			get
			{
				return _DataGridViewTextBoxColumn15;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn15 = value;
			}
		}

		internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn AccLedgerName
		{
			get
			{
				return _AccLedgerName;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_AccLedgerName = value;
			}
		}

		internal virtual global::System.Windows.Forms.Button openingprevious
		{
			get
			{
				return _openingprevious;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_openingprevious = value;
			}
		}

		private void TBFrm_Load(object sender, global::System.EventArgs e)
		{
            {
                CompanyTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL);
                ReportTittleTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle);
                AccountGroupHeadTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                AccountGroupHeadTableAdapter.Fill(DordaFenDBDataSet.AccountGroupHead);
                AccTBtblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                AccTBtblTableAdapter.Fill(DordaFenDBDataSet.AccTBtbl);
                BranchHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl);
                StartDate.Value = My.MyProject.Forms.MdiMainFrm.ComFinancialYearStartDateTimePicker.Value;
                EndDate.Value = My.MyProject.Forms.MdiMainFrm.ComFinancialYearEndDateTimePicker.Value;
                BranchCombo.Text = My.MyProject.Forms.MdiMainFrm.branchlbl.Text;
                if (My.MyProject.Forms.MdiMainFrm.branchlbl.Enabled == true)
                {
                    BranchCombo.Enabled = true;
                    AllCheck.Enabled = true;
                }
                else
                {
                    BranchCombo.Enabled = false;
                    AllCheck.Enabled = false;
                }
            }
        }

		private void LedgerHeadTblBindingNavigatorSaveItem_Click(object sender, global::System.EventArgs e)
		{
			Validate();
			LedgerHeadTblBindingSource.EndEdit();
			TableAdapterManager.UpdateAll(DordaFenDBDataSet);
		}

		private void DRBtn_Click(object sender, global::System.EventArgs e)
		{
			if (AllCheck.Checked == false)
			{
                string branch = BranchCombo.Text;
                string beginText = " BEGIN";
                string updateText = " UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" + StartDate.Value.ToString("yyyyMMdd", global::System.Globalization.CultureInfo.InvariantCulture) + "' And '" + EndDate.Value.ToString("yyyyMMdd", global::System.Globalization.CultureInfo.InvariantCulture) + "');";
                string counterText = " SET @Counter = @Counter +1";
                string endText = " END";
                string periodQuery = "DECLARE @Counter INT" + "\r\n"  + "DECLARE @Qty INT = 50" + "\r\n"  + "SET @Counter = 1" + "\r\n"  + "WHILE @Counter <= @Qty" + beginText + updateText + counterText + endText;

                string branch1 = BranchCombo.Text;
                string previousBegin = " BEGIN";
                string previousUpdate = " UPDATE LedgerHeadTbl SET PreviousPeriodDR = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" + veryolddate.Value.ToString("MM/dd/yyyy") + "' And '" + openingdate.Value.ToString("MM/dd/yyyy") + "');";
                string previousCounter = " SET @Counter = @Counter +1";
                string previousEnd = " END";
                string previousQuery = "DECLARE @Counter INT" + "\r\n"  + "DECLARE @Qty INT = 50" + "\r\n"  + "SET @Counter = 1" + "\r\n"  + "WHILE @Counter <= @Qty" + previousBegin + previousUpdate + previousCounter + previousEnd;
				con250.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
				if (con250.State == global::System.Data.ConnectionState.Open)
					con250.Close();
				con250.Open();
				cmd250 = con250.CreateCommand();
				cmd250.CommandType = global::System.Data.CommandType.Text;
				cmd250.CommandText = periodQuery;
				cmd250.Parameters.AddWithValue("@Branch", branch);
				cmd250.ExecuteNonQuery();
				con250.Close();

				con261.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
				if (con261.State == global::System.Data.ConnectionState.Open)
					con261.Close();
				con261.Open();
				cmd261 = con261.CreateCommand();
				cmd261.CommandType = global::System.Data.CommandType.Text;
				cmd261.CommandText = previousQuery;
				cmd261.Parameters.AddWithValue("@Branch", branch1);
				cmd261.ExecuteNonQuery();
				con261.Close();
            }
            else
            {

                string allBranches = "All Branches";

                string beginText = " BEGIN";
                string updateText = " UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" + allBranches +  "' and LedDate between '" + StartDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "');";
                string counterText = " SET @Counter = @Counter +1";
                string endText = " END";
                string periodQuery = "DECLARE @Counter INT" + "\r\n"  + "DECLARE @Qty INT = 50" + "\r\n"  + "SET @Counter = 1" + "\r\n"  + "WHILE @Counter <= @Qty" + beginText + updateText + counterText + endText;

                string allBranches1 = "All Branches";
                string previousBegin = " BEGIN";
                string previousUpdate = " UPDATE LedgerHeadTbl SET PreviousPeriodDR = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" + allBranches1 + "' and LedDate between '" + veryolddate.Value.ToString("MM/dd/yyyy") + "' And '" + openingdate.Value.ToString("MM/dd/yyyy") + "');";
                string previousCounter = " SET @Counter = @Counter +1";
                string previousEnd = " END";
                string previousQuery = "DECLARE @Counter INT" + "\r\n"  + "DECLARE @Qty INT = 50" + "\r\n"  + "SET @Counter = 1" + "\r\n"  + "WHILE @Counter <= @Qty" + previousBegin + previousUpdate + previousCounter + previousEnd;
                
                con250.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con250.State == global::System.Data.ConnectionState.Open)
                    con250.Close();
                con250.Open();
                cmd250 = con250.CreateCommand();
                cmd250.CommandType = global::System.Data.CommandType.Text;
                cmd250.CommandText = periodQuery;
                cmd250.ExecuteNonQuery();
                con250.Close();

                con261.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con261.State == global::System.Data.ConnectionState.Open)
                    con261.Close();
                con261.Open();
                cmd261 = con261.CreateCommand();
                cmd261.CommandType = global::System.Data.CommandType.Text;
                cmd261.CommandText = previousQuery;
                cmd261.ExecuteNonQuery();
                con261.Close();
            }

            con251.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
			if (con251.State == global::System.Data.ConnectionState.Open)
				con251.Close();
			con251.Open();
			cmd251 = con251.CreateCommand();
			cmd251.CommandType = global::System.Data.CommandType.Text;
			cmd251.CommandText = "Update LedgerHeadTbl SET TotalDebit = '0' Where TotalDebit Is NULL;";
			cmd251.ExecuteNonQuery();
			con251.Close();

			con260.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
			if (con260.State == global::System.Data.ConnectionState.Open)
				con260.Close();
			con260.Open();
			cmd260 = con260.CreateCommand();
			cmd260.CommandType = global::System.Data.CommandType.Text;
			cmd260.CommandText = "Update LedgerHeadTbl SET PreviousPeriodDR = '0' Where PreviousPeriodDR Is NULL;";
			cmd260.ExecuteNonQuery();
			con260.Close();

			CrBTN_Click(RuntimeHelpers.GetObjectValue(sender), e);
		}

		private void CrBTN_Click(object sender, global::System.EventArgs e)
		{
			if (AllCheck.Checked == false)
			{
                string branch = BranchCombo.Text;
                string beginText = " BEGIN";
                string updateText = " UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" + StartDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "');";
                string counterText = " SET @Counter = @Counter +1";
                string endText = " END";
                string periodQuery = "DECLARE @Counter INT" + "\r\n"  + "DECLARE @Qty INT = 50" + "\r\n"  + "SET @Counter = 1" + "\r\n"  + "WHILE @Counter <= @Qty" + beginText + updateText + counterText + endText;

                string branch1 = BranchCombo.Text;
                string previousBegin = " BEGIN";
                string previousUpdate = " UPDATE LedgerHeadTbl SET PreviousPeriodCR = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" + veryolddate.Value.ToString("MM/dd/yyyy") + "' And '" + openingdate.Value.ToString("MM/dd/yyyy") + "');";
                string previousCounter = " SET @Counter = @Counter +1";
                string previousEnd = " END";
                string previousQuery = "DECLARE @Counter INT" + "\r\n"  + "DECLARE @Qty INT = 50" + "\r\n"  + "SET @Counter = 1" + "\r\n"  + "WHILE @Counter <= @Qty" + previousBegin + previousUpdate + previousCounter + previousEnd;

                con252.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con252.State == global::System.Data.ConnectionState.Open)
                    con252.Close();
                con252.Open();
                cmd252 = con252.CreateCommand();
                cmd252.CommandType = global::System.Data.CommandType.Text;
                cmd252.CommandText = periodQuery;
                cmd252.Parameters.AddWithValue("@Branch", branch);
                cmd252.ExecuteNonQuery();
                con252.Close();

                con261.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con261.State == global::System.Data.ConnectionState.Open)
                    con261.Close();
                con261.Open();
                cmd261 = con261.CreateCommand();
                cmd261.CommandType = global::System.Data.CommandType.Text;
                cmd261.CommandText = previousQuery;
                cmd261.Parameters.AddWithValue("@Branch", branch1);
                cmd261.ExecuteNonQuery();
                con261.Close();
            }
            else
            {
                string allBranches = "All Branches";
                string beginText = " BEGIN";
                string updateText = " UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" + allBranches + "' and LedDate between '" + StartDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "');";
                string counterText = " SET @Counter = @Counter +1";
                string endText = " END";
                string periodQuery = "DECLARE @Counter INT" + "\r\n"  + "DECLARE @Qty INT = 50" + "\r\n"  + "SET @Counter = 1" + "\r\n"  + "WHILE @Counter <= @Qty" + beginText + updateText + counterText + endText;

                string allBranches1 = "All Branches";
                string previousBegin = " BEGIN";
                string previousUpdate = " UPDATE LedgerHeadTbl SET PreviousPeriodCR = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" + allBranches1 + "' and LedDate between '" + veryolddate.Value.ToString("MM/dd/yyyy") + "' And '" + openingdate.Value.ToString("MM/dd/yyyy") + "');";
                string previousCounter = " SET @Counter = @Counter +1";
                string previousEnd = " END";
                string previousQuery = "DECLARE @Counter INT" + "\r\n"  + "DECLARE @Qty INT = 50" + "\r\n"  + "SET @Counter = 1" + "\r\n"  + "WHILE @Counter <= @Qty" + previousBegin + previousUpdate + previousCounter + previousEnd;

                con252.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con252.State == global::System.Data.ConnectionState.Open)
                    con252.Close();
                con252.Open();
                cmd252 = con252.CreateCommand();
                cmd252.CommandType = global::System.Data.CommandType.Text;
                cmd252.CommandText = periodQuery;
                cmd252.ExecuteNonQuery();
                con252.Close();

                con261.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con261.State == global::System.Data.ConnectionState.Open)
                    con261.Close();
                con261.Open();
                cmd261 = con261.CreateCommand();
                cmd261.CommandType = global::System.Data.CommandType.Text;
                cmd261.CommandText = previousQuery;
                cmd261.ExecuteNonQuery();
                con261.Close();
            }
            con253.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
			if (con253.State == global::System.Data.ConnectionState.Open)
				con253.Close();
			con253.Open();
			cmd253 = con253.CreateCommand();
			cmd253.CommandType = global::System.Data.CommandType.Text;
			cmd253.CommandText = "Update LedgerHeadTbl SET TotalCredit = '0' Where TotalCredit Is NULL;";
			cmd253.ExecuteNonQuery();
			con253.Close();

			con260.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
			if (con260.State == global::System.Data.ConnectionState.Open)
				con260.Close();
			con260.Open();
			cmd260 = con260.CreateCommand();
			cmd260.CommandType = global::System.Data.CommandType.Text;
			cmd260.CommandText = "Update LedgerHeadTbl SET PreviousPeriodCR = '0' Where PreviousPeriodCR Is NULL;";
			cmd260.ExecuteNonQuery();
			con260.Close();

			BalBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
		}

		private void BalBtn_Click(object sender, global::System.EventArgs e)
		{
			string balanceBegin = " BEGIN";
			string balanceUpdate = " UPDATE LedgerHeadTbl SET LedStatementBalance = (TotalDebit - TotalCredit);";
			string balanceCounter = " SET @Counter = @Counter +1";
			string balanceEnd = " END";
			string balanceQuery = "DECLARE @Counter INT" + "\r\n"  + "DECLARE @Qty INT = 50" + "\r\n"  + "SET @Counter = 1" + "\r\n"  + "WHILE @Counter <= @Qty" + balanceBegin + balanceUpdate + balanceCounter + balanceEnd;

			string previousBegin = " BEGIN";
			string previousUpdate = " UPDATE LedgerHeadTbl SET PreviousPeriodTotal = (PreviousPeriodDR - PreviousPeriodCR);";
			string previousCounter = " SET @Counter = @Counter +1";
			string previousEnd = " END";
			string previousQuery = "DECLARE @Counter INT" + "\r\n"  + "DECLARE @Qty INT = 50" + "\r\n"  + "SET @Counter = 1" + "\r\n"  + "WHILE @Counter <= @Qty" + previousBegin + previousUpdate + previousCounter + previousEnd;

			con254.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
			if (con254.State == global::System.Data.ConnectionState.Open)
				con254.Close();
			con254.Open();
			cmd254 = con254.CreateCommand();
			cmd254.CommandType = global::System.Data.CommandType.Text;
			cmd254.CommandText = balanceQuery;
			cmd254.ExecuteNonQuery();
			con254.Close();

			con262.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
			if (con262.State == global::System.Data.ConnectionState.Open)
				con262.Close();
			con262.Open();
			cmd262 = con262.CreateCommand();
			cmd262.CommandType = global::System.Data.CommandType.Text;
			cmd262.CommandText = previousQuery;
			cmd262.ExecuteNonQuery();
			con262.Close();

			OKBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
		}

		private void OKBtn_Click(object sender, global::System.EventArgs e)
		{
			LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
			LedgerHeadTblTableAdapter.Fill(DordaFenDBDataSet.LedgerHeadTbl);
			openingCalc_Click(RuntimeHelpers.GetObjectValue(sender), e);
		}

		private void openingCalc_Click(object sender, global::System.EventArgs e)
		{
			AssetCalc_Click(RuntimeHelpers.GetObjectValue(sender), e);
		}
    }
}
