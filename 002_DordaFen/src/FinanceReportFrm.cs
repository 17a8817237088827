/*
 * These methods keep the ledger head totals behind the finance report up to date. Most of the work
 * runs against LedgerHeadTbl: debit, credit and statement balance are reset to zero for every row
 * or only the Inventory row, filled from summed LedgerMainTBL entries for the chosen dates and
 * optional branch, turned into debit minus credit, and cleared of null or empty values. One
 * routine works only on grid contents, carrying year-end balances into the ledger head grid. Each
 * database routine opens its own connection from the main form's connection text and shows errors
 * in a message box instead of throwing.
 */
namespace DordaFen;

using System;
using System.Collections;
using System.Data;
using System.Data.SqlClient;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using DordaFen.My;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

public partial class FinanceReportFrm : Form
{
	/// <summary>
	/// Adds to column 2 of each ledger head grid row the column 5 value of the first year-end row
	/// whose column 3 text matches the row's column 0 text, case-sensitively. For example, 1500
	/// plus a matching 250 gives 1750. Nothing runs when no financial year row is selected, and
	/// rows with no match keep their value.
	/// </summary>
	private void TB_AddfrompreviousFY()
	{
		if (FinancialYearTBLDataGridView.CurrentRow == null)
		{
			return;
		}
		IEnumerator enumerator = default(IEnumerator);
		IEnumerator enumerator2 = default(IEnumerator);
		try
		{
			enumerator = LedgerHeadTblDataGridView.Rows.GetEnumerator();
			while (enumerator.MoveNext())
			{
				DataGridViewRow dataGridViewRow = (DataGridViewRow)enumerator.Current;
				if (dataGridViewRow.IsNewRow)
				{
					continue;
				}
				Object objectValue = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[0].Value);
				if (objectValue == null)
				{
					continue;
				}
				try
				{
					enumerator2 = YearEndBalanceTBLDataGridView.Rows.GetEnumerator();
					while (enumerator2.MoveNext())
					{
						DataGridViewRow dataGridViewRow2 = (DataGridViewRow)enumerator2.Current;
						if (dataGridViewRow2.IsNewRow)
						{
							continue;
						}
						Object objectValue2 = RuntimeHelpers.GetObjectValue(dataGridViewRow2.Cells[3].Value);
						if (objectValue2 != null && Operators.CompareString(objectValue.ToString(), objectValue2.ToString(), false) == 0)
						{
							decimal result;
							// TryParse leaves the result at 0 when parsing fails, so an empty or
							// non-numeric cell counts as zero instead of raising an error.
							decimal.TryParse(Conversions.ToString(dataGridViewRow.Cells[2].Value), out result);
							decimal result2;
							decimal.TryParse(Conversions.ToString(dataGridViewRow2.Cells[5].Value), out result2);
							dataGridViewRow.Cells[2].Value = decimal.Add(result, result2);
							// Stops at the first matching year-end row, so a duplicate key further
							// down is never added.
							break;
						}
					}
				}
				finally
				{
					// The inner enumerator is disposed on every pass of the outer loop, because a
					// fresh one is taken for each ledger head row.
					if (enumerator2 is IDisposable)
					{
						(enumerator2 as IDisposable).Dispose();
					}
				}
			}
		}
		finally
		{
			if (enumerator is IDisposable)
			{
				(enumerator as IDisposable).Dispose();
			}
		}
	}

	/// <summary>
	/// Zeros all three total columns on every ledger head row inside one transaction. On any error
	/// the update is rolled back and "Error 1" is shown.
	/// </summary>
	private void MakeAllField0()
	{
		using SqlConnection sqlConnection = new SqlConnection(MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True");
		sqlConnection.Open();
		using SqlTransaction transaction = sqlConnection.BeginTransaction();
		try
		{
			using (SqlCommand sqlCommand = new SqlCommand())
			{
				sqlCommand.Connection = sqlConnection;
				sqlCommand.Transaction = transaction;
				sqlCommand.CommandType = CommandType.Text;
				// A timeout of 0 makes the command wait without limit on a large table.
				sqlCommand.CommandTimeout = 0;
				sqlCommand.CommandText = "\r\n                    SET NOCOUNT ON;\r\n\r\n                    UPDATE LedgerHeadTbl WITH (TABLOCK)\r\n                    SET\r\n                        TotalDebit = 0,\r\n                        TotalCredit = 0,\r\n                        LedStatementBalance = 0;\r\n                    ";
				sqlCommand.ExecuteNonQuery();
			}
			transaction.Commit();
		}
		catch (Exception ex)
		{
			ProjectData.SetProjectError(ex);
			Exception ex2 = ex;
			transaction.Rollback();
			MessageBox.Show("Error 1 : " + ex2.Message);
			ProjectData.ClearProjectError();
		}
	}

	/// <summary>
	/// Stores the summed LedDr and LedCr for each ledger name in TotalDebit and TotalCredit.
	/// BETWEEN includes both end dates. Heads with no entries in range keep whatever totals they
	/// already had, because the INNER JOIN skips them.
	/// </summary>
	private void Section3Posting()
	{
		// Dates go in as yyyy-MM-dd strings, so only the day part of each picker is used.
		string value = StartDate.Value.ToString("yyyy-MM-dd");
		string value2 = EndDate.Value.ToString("yyyy-MM-dd");
		// The branch condition and its parameter are added only when AllCheck is unchecked.
		// Otherwise the empty string is never bound.
		string value3 = (AllCheck.Checked ? "" : BranchCombo.Text);
		string cmdText = "\r\n        WITH AggregatedData AS (\r\n            SELECT \r\n                LedLedgerName, \r\n                SUM(LedDr) AS SumDr, \r\n                SUM(LedCr) AS SumCr\r\n            FROM LedgerMainTBL\r\n            WHERE LedDate BETWEEN @Start AND @End\r\n            " + (AllCheck.Checked ? "" : "AND LedBranch = @Branch") + "\r\n            GROUP BY LedLedgerName\r\n        )\r\n        UPDATE LH\r\n        SET \r\n            LH.TotalDebit = AD.SumDr,\r\n            LH.TotalCredit = AD.SumCr\r\n        FROM LedgerHeadTbl LH\r\n        INNER JOIN AggregatedData AD ON LH.LedName = AD.LedLedgerName;\r\n    ";
		try
		{
			using SqlConnection connection = new SqlConnection(MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True");
			using SqlCommand sqlCommand = new SqlCommand(cmdText, connection);
			sqlCommand.Parameters.AddWithValue("@Start", value);
			sqlCommand.Parameters.AddWithValue("@End", value2);
			if (!AllCheck.Checked)
			{
				sqlCommand.Parameters.AddWithValue("@Branch", value3);
			}
			connection.Open();
			sqlCommand.ExecuteNonQuery();
		}
		catch (Exception ex)
		{
			ProjectData.SetProjectError(ex);
			Exception ex2 = ex;
			MessageBox.Show("Error: 2  " + ex2.Message, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Hand);
			ProjectData.ClearProjectError();
		}
	}

	/// <summary>
	/// Same reset as MakeAllField0, but limited to the row named Inventory. Failures roll back and
	/// show "Error 3".
	/// </summary>
	private void TB_MakeInventoryLedger0()
	{
		using SqlConnection sqlConnection = new SqlConnection(MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True");
		sqlConnection.Open();
		using SqlTransaction transaction = sqlConnection.BeginTransaction();
		try
		{
			using (SqlCommand sqlCommand = new SqlCommand())
			{
				sqlCommand.Connection = sqlConnection;
				sqlCommand.Transaction = transaction;
				sqlCommand.CommandType = CommandType.Text;
				sqlCommand.CommandTimeout = 0;
				sqlCommand.CommandText = "\r\n                    SET NOCOUNT ON;\r\n\r\n                    UPDATE LedgerHeadTbl WITH (TABLOCK)\r\n                    SET\r\n                        TotalDebit = 0,\r\n                        TotalCredit = 0,\r\n                        LedStatementBalance = 0\r\n                    WHERE LedName = 'Inventory';\r\n                    ";
				sqlCommand.ExecuteNonQuery();
			}
			transaction.Commit();
		}
		catch (Exception ex)
		{
			ProjectData.SetProjectError(ex);
			Exception ex2 = ex;
			transaction.Rollback();
			MessageBox.Show("Error 3 : " + ex2.Message);
			ProjectData.ClearProjectError();
		}
	}

	/// <summary>
	/// Sets each row's statement balance to debit minus credit, with nulls treated as 0. For
	/// example, 900 debit and 400 credit give 500. The result reflects whatever totals are in the
	/// table when it runs.
	/// </summary>
	private void CalculateDRandCR()
	{
		string cmdText = "\r\n        UPDATE LedgerHeadTbl \r\n        SET LedStatementBalance = ISNULL(TotalDebit, 0) - ISNULL(TotalCredit, 0)\r\n    ";
		using SqlConnection connection = new SqlConnection(MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True");
		using SqlCommand sqlCommand = new SqlCommand(cmdText, connection);
		try
		{
			sqlCommand.CommandTimeout = 0;
			connection.Open();
			// The wait cursor is reset on both the success path and the error path.
			Cursor = Cursors.WaitCursor;
			sqlCommand.ExecuteNonQuery();
			Cursor = Cursors.Default;
		}
		catch (Exception ex)
		{
			ProjectData.SetProjectError(ex);
			Exception ex2 = ex;
			Cursor = Cursors.Default;
			MessageBox.Show("Error: 4 " + ex2.Message);
			ProjectData.ClearProjectError();
		}
	}

	/// <summary>
	/// Rewrites null or empty-string totals and balances as 0, and only touches rows where at least
	/// one of the three columns is null or empty.
	/// </summary>
	private void MakeNullOrEmptyFields()
	{
		using SqlConnection sqlConnection = new SqlConnection(MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True");
		string cmdText = "\r\n            UPDATE LedgerHeadTbl\r\n            SET \r\n                TotalDebit = ISNULL(NULLIF(TotalDebit, ''), 0),\r\n                TotalCredit = ISNULL(NULLIF(TotalCredit, ''), 0),\r\n                LedStatementBalance = ISNULL(NULLIF(LedStatementBalance, ''), 0)\r\n            WHERE \r\n                (TotalDebit IS NULL OR TotalDebit = '') OR \r\n                (TotalCredit IS NULL OR TotalCredit = '') OR \r\n                (LedStatementBalance IS NULL OR LedStatementBalance = '')";
		using SqlCommand sqlCommand = new SqlCommand(cmdText, sqlConnection);
		try
		{
			sqlCommand.CommandTimeout = 0;
			sqlConnection.Open();
			Cursor = Cursors.WaitCursor;
			sqlCommand.ExecuteNonQuery();
			Cursor = Cursors.Default;
		}
		catch (Exception ex)
		{
			ProjectData.SetProjectError(ex);
			Exception ex2 = ex;
			Cursor = Cursors.Default;
			MessageBox.Show("Error: 5 " + ex2.Message);
			ProjectData.ClearProjectError();
		}
	}
}
