using DordaFen;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Data.SqlClient;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Threading.Tasks;
using System.Windows.Forms;
namespace DordaFen
{
	public partial class FinanceReportFrm : Form
	{
		private async void ScrollTreeViewNodes()
		{
			await Task.Delay(10);
			if (AccTBtblDataGridView.RowCount > 0)
			{
				AccTBtblDataGridView.FirstDisplayedScrollingRowIndex = Math.Max(0, checked(AccTBtblDataGridView.RowCount - 9));
			}
			diffbaltxt.Focus();
		}

		private void TB_GenerateTotal()
		{
			string debitTotal;
			string debitSum = Conversions.ToString(0);
			int lastDebitIndex = checked(AccTBtblDataGridView.RowCount - 1);
			for (int rowIndex = 0; rowIndex <= lastDebitIndex; rowIndex = checked(rowIndex + 1))
			{
				debitSum = Conversions.ToString(Operators.AddObject(debitSum, AccTBtblDataGridView.Rows[rowIndex].Cells[6].Value));
			}
			debitTotal = debitSum;
			string creditSum = Conversions.ToString(0);
			int lastCreditIndex = checked(AccTBtblDataGridView.RowCount - 1);
			for (int rowIndex = 0; rowIndex <= lastCreditIndex; rowIndex = checked(rowIndex + 1))
			{
				creditSum = Conversions.ToString(Operators.AddObject(creditSum, AccTBtblDataGridView.Rows[rowIndex].Cells[7].Value));
			}
			string creditTotal = creditSum;
			diffbaltxt.Text = Conversions.ToString(Conversion.Val(debitTotal) - Conversion.Val(creditTotal));
			string format = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
			diffbaltxt.Text = string.Format(format, Conversions.ToDouble(diffbaltxt.Text));
			diffbaltxt.Text = diffbaltxt.Text.Replace(",", string.Empty);
			AccTBtblBindingSource.AddNew();
			DataGridViewRow currentRow = AccTBtblDataGridView.CurrentRow;
			currentRow.Cells[2].Value = "DIFFERENCE [" + diffbaltxt.Text + "]";
			currentRow.DefaultCellStyle.BackColor = Color.Teal;
			currentRow.DefaultCellStyle.ForeColor = Color.White;
			string signedText = Conversions.ToString(Conversion.Val(diffbaltxt.Text));
			string difference = Conversions.ToString(Conversion.Val(diffbaltxt.Text));
			string sign = Strings.Left(signedText, 1);
			if (Operators.CompareString(sign, "-", TextCompare: false) == 0)
			{
				difference = Strings.Replace(difference, "-", "", 1, -1, CompareMethod.Binary);
			}
			if (Conversion.Val(diffbaltxt.Text) != 0.0)
			{
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "            Difference";
				if (Operators.CompareString(sign, "-", TextCompare: false) == 0)
				{
					AccTBtblDataGridView.CurrentRow.Cells[6].Value = difference;
					AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
				}
				else
				{
					AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
					AccTBtblDataGridView.CurrentRow.Cells[7].Value = difference;
				}
			}
			AccTBtblBindingSource.AddNew();
			AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
			TB_NetTotal();
		}

		private void TB_NetTotal()
		{
			string debitSum = Conversions.ToString(0);
			int lastDebitIndex = checked(AccTBtblDataGridView.RowCount - 1);
			for (int rowIndex = 0; rowIndex <= lastDebitIndex; rowIndex = checked(rowIndex + 1))
			{
				debitSum = Conversions.ToString(Operators.AddObject(debitSum, AccTBtblDataGridView.Rows[rowIndex].Cells[6].Value));
			}
			string creditSum = Conversions.ToString(0);
			int lastCreditIndex = checked(AccTBtblDataGridView.RowCount - 1);
			for (int rowIndex = 0; rowIndex <= lastCreditIndex; rowIndex = checked(rowIndex + 1))
			{
				creditSum = Conversions.ToString(Operators.AddObject(creditSum, AccTBtblDataGridView.Rows[rowIndex].Cells[7].Value));
			}
			AccTBtblBindingSource.AddNew();
			AccTBtblDataGridView.CurrentRow.Cells[2].Value = "                   TOTAL";
			AccTBtblDataGridView.CurrentRow.Cells[6].Value = debitSum;
			AccTBtblDataGridView.CurrentRow.Cells[7].Value = creditSum;
			AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
			AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
			Panel2.Enabled = true;
			Panel3.Enabled = true;
			pvtemplatepreviewbtn_Click(null, null);
		}

		private void CloseBtn_Click(object sender, EventArgs e)
		{
			Close();
		}

		private void Button5_Click(object sender, EventArgs e)
		{
			WindowState = FormWindowState.Minimized;
		}

		private void FillByLedLedgerNameLedDateRangeToolStripButton_Click(object sender, EventArgs e)
		{
			try
			{
				LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox.Text, LedDateToolStripTextBox.Text, LedDate2ToolStripTextBox.Text);
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message);
				ProjectData.ClearProjectError();
			}
		}

		private void FillByLedgerUnderToolStripButton_Click(object sender, EventArgs e)
		{
			try
			{
				LedgerHeadTblTableAdapter.FillByLedgerUnder(DordaFenDBDataSet.LedgerHeadTbl, LedgerUnderToolStripTextBox.Text);
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message);
				ProjectData.ClearProjectError();
			}
		}

		private void TB_LoadLedgerOpeningBalance()
		{
			if (FinancialYearTBLDataGridView.RowCount != 0)
			{
				if (!AllCheck.Checked)
				{
					string branch = My.MyProject.Forms.MdiMainFrm.branchlbl.Text;
					string ledgerName = AccTBtblDataGridView.CurrentRow.Cells[8].Value.ToString().Trim();
					DateTime startDate = OldDate.Value.Date;
					DateTime endDate = PandLEndDate.Value.Date;
					decimal debitSum = 0m;
					decimal creditSum = 0m;
					con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
					using (SqlCommand debitCommand = new SqlCommand(@"
    SELECT SUM(LedDr)
    FROM LedgerMainTBL 
    WHERE LedBranch = @Branch 
      AND LedLedgerName = @Ledger 
      AND LedDate BETWEEN @Start AND @End", con))
					{
						debitCommand.Parameters.AddWithValue("@Branch", branch);
						debitCommand.Parameters.AddWithValue("@Ledger", ledgerName);
						debitCommand.Parameters.AddWithValue("@Start", startDate);
						debitCommand.Parameters.AddWithValue("@End", endDate);
						con.Open();
						object debitResult = RuntimeHelpers.GetObjectValue(debitCommand.ExecuteScalar());
						con.Close();
						if (debitResult != DBNull.Value && debitResult != null)
						{
							debitSum = Convert.ToDecimal(RuntimeHelpers.GetObjectValue(debitResult));
						}
					}
					using (SqlCommand creditCommand = new SqlCommand(@"
    SELECT SUM(LedCr)
    FROM LedgerMainTBL 
    WHERE LedBranch = @Branch 
      AND LedLedgerName = @Ledger 
      AND LedDate BETWEEN @Start AND @End", con))
					{
						creditCommand.Parameters.AddWithValue("@Branch", branch);
						creditCommand.Parameters.AddWithValue("@Ledger", ledgerName);
						creditCommand.Parameters.AddWithValue("@Start", startDate);
						creditCommand.Parameters.AddWithValue("@End", endDate);
						con.Open();
						object creditResult = RuntimeHelpers.GetObjectValue(creditCommand.ExecuteScalar());
						con.Close();
						if (creditResult != DBNull.Value && creditResult != null)
						{
							creditSum = Convert.ToDecimal(RuntimeHelpers.GetObjectValue(creditResult));
						}
					}
					OpeningBalLBL.Text = decimal.Subtract(debitSum, creditSum).ToString("0.000");
				}
				else
				{
					string ledgerName = AccTBtblDataGridView.CurrentRow.Cells[8].Value.ToString().Trim();
					DateTime startDate = OldDate.Value.Date;
					DateTime endDate = PandLEndDate.Value.Date;
					decimal debitSum = 0m;
					decimal creditSum = 0m;
					con.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
					using (SqlCommand debitCommand = new SqlCommand(@"
    SELECT SUM(LedDr)
    FROM LedgerMainTBL 
    WHERE LedLedgerName = @Ledger 
      AND LedDate BETWEEN @Start AND @End", con))
					{
						debitCommand.Parameters.AddWithValue("@Ledger", ledgerName);
						debitCommand.Parameters.AddWithValue("@Start", startDate);
						debitCommand.Parameters.AddWithValue("@End", endDate);
						con.Open();
						object debitResult = RuntimeHelpers.GetObjectValue(debitCommand.ExecuteScalar());
						con.Close();
						if (debitResult != DBNull.Value && debitResult != null)
						{
							debitSum = Convert.ToDecimal(RuntimeHelpers.GetObjectValue(debitResult));
						}
					}
					using (SqlCommand creditCommand = new SqlCommand(@"
    SELECT SUM(LedCr)
    FROM LedgerMainTBL 
    WHERE LedLedgerName = @Ledger 
      AND LedDate BETWEEN @Start AND @End", con))
					{
						creditCommand.Parameters.AddWithValue("@Ledger", ledgerName);
						creditCommand.Parameters.AddWithValue("@Start", startDate);
						creditCommand.Parameters.AddWithValue("@End", endDate);
						con.Open();
						object creditResult = RuntimeHelpers.GetObjectValue(creditCommand.ExecuteScalar());
						con.Close();
						if (creditResult != DBNull.Value && creditResult != null)
						{
							creditSum = Convert.ToDecimal(RuntimeHelpers.GetObjectValue(creditResult));
						}
					}
					OpeningBalLBL.Text = decimal.Subtract(debitSum, creditSum).ToString("0.000");
				}
			}
		}

		private void LinkLabel1_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
		{
			AccTBtblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
			AccTBtblTableAdapter.Fill(DordaFenDBDataSet.AccTBtbl);
			PandLVerticalTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
			PandLVerticalTBLTableAdapter.Fill(DordaFenDBDataSet.PandLVerticalTBL);
			notelbl.Visible = false;
			BranchCombo.Text = My.MyProject.Forms.MdiMainFrm.branchlbl.Text;
			StartDate.Value = My.MyProject.Forms.MdiMainFrm.ComFinancialYearStartDateTimePicker.Value;
		}

		private void DeleteTemplateToolStripMenuItem_Click(object sender, EventArgs e)
		{
			ProjectData.ClearProjectError();
			try
			{
				string directoryPath = My.MyProject.Application.Info.DirectoryPath;
				string path = directoryPath + "\\Templates\\Reports\\TrialBalance\\" + pvtemplatescmb.Text + ".rdlc";
				System.IO.File.Delete(path);
				Interaction.MsgBox("Successfully Deleted.");
				Close();
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				ProjectData.ClearProjectError();
			}
		}

		private void OpenTemplateFolderToolStripMenuItem_Click(object sender, EventArgs e)
		{
			string directoryPath = My.MyProject.Application.Info.DirectoryPath;
			string text = directoryPath + "\\Templates\\Reports\\TrialBalance\\";
			Process.Start("Explorer.exe", "\"" + System.IO.Path.Combine(text) + "\"");
		}
	}
}
