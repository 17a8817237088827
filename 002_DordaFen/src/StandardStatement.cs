/*
 * Builds an on-screen account statement for the ledger name in AccountNameLBL, limited to all
 * entries, reconciled entries only, or entries not reconciled, as chosen in StatusCombo. AllBranch
 * queries the database twice. The first query sums debits and credits before the period to get the
 * opening balance. The second sums everything dated after the period into pdcLBL. It then loads
 * the period's rows into the grid and writes a running balance into each row, with Label2 holding
 * the running total. CalcStatement must run after that loop, because it colors the rows, totals
 * the debit and credit columns, and takes the closing balance from Label2. Button3_Click switches
 * the view to a report viewer driven by a chosen template and branch.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Data.SqlClient;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using DordaFen.My;
using DordaFen.My.Resources;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;


namespace DordaFen
{
	public partial class StandardStatement : Form
	{
		/// <summary>
		/// Runs one of three near-identical blocks, picked by exact, case-sensitive match of
		/// StatusCombo text; the blocks differ only in their reconciliation-status condition. Any
		/// other text leaves every control untouched.
		/// </summary>
		private void AllBranch()
		{
			if (Operators.CompareString(StatusCombo.Text, "All", false) == 0)
			{
				try
				{
					// The opening window ends on the day before the start date because BETWEEN is
					// inclusive. With a start date of 10 March, opening sums cover VeryOldDate
					// through 9 March, so rows dated 10 March appear only in the grid and are not
					// counted twice.
					StartDateMin1.Value = StartDate.Value.AddDays(-1.0);
					decimal openingDr = new decimal(0);
					decimal openingCr = new decimal(0);
					using (SqlConnection connection = new SqlConnection(MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True"))
					{
						connection.Open();
						using (SqlCommand command = new SqlCommand("SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND LedDate BETWEEN @from AND @to", connection))
						{
							command.Parameters.AddWithValue("@name", AccountNameLBL.Text);
							command.Parameters.AddWithValue("@from", VeryOldDate.Value);
							command.Parameters.AddWithValue("@to", StartDateMin1.Value);
							using (SqlDataReader reader = command.ExecuteReader())
							{
								if(reader.Read())
								{
									// SUM over zero matching rows yields a single row holding NULL
									// rather than no row, so each column is checked for DBNull and
									// treated as 0.
									openingDr = Information.IsDBNull(reader[0]) ? 0M : reader.GetDecimal(0);
									openingCr = Information.IsDBNull(reader[1]) ? 0M : reader.GetDecimal(1);
								}
							}
						}
					}
					// Opening balance is debits minus credits, so debit sums of 500 and credit
					// sums of 200 give 300. A credit-heavy account shows a negative figure.
					OpBal.Text = decimal.Subtract(openingDr, openingCr).ToString();
					// The second window runs from the day after the end date to 10000 days after
					// it, so it catches every entry dated beyond the statement period within that
					// span.
					pdcpicker.Value = EndDate.Value.AddDays(10000.0);
					pdcpickerstart.Value = EndDate.Value.AddDays(1.0);
					decimal pdcDr = new decimal(0);
					decimal pdcCr = new decimal(0);
					using (SqlConnection connection2 = new SqlConnection(MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True"))
					{
						connection2.Open();
						using (SqlCommand command2 = new SqlCommand("SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND LedDate BETWEEN @from AND @to", connection2))
						{
							command2.Parameters.AddWithValue("@name", AccountNameLBL.Text);
							command2.Parameters.AddWithValue("@from", pdcpickerstart.Value);
							command2.Parameters.AddWithValue("@to", pdcpicker.Value);
							using (SqlDataReader reader2 = command2.ExecuteReader())
							{
								if(reader2.Read())
								{
									pdcDr = Information.IsDBNull(reader2[0]) ? 0M : reader2.GetDecimal(0);
									pdcCr = Information.IsDBNull(reader2[1]) ? 0M : reader2.GetDecimal(1);
								}
							}
						}
					}
					decimal pdcBalance = decimal.Subtract(pdcDr, pdcCr);
					// Builds a composite format from the decimal-places text box on MdiMainFrm. If
					// that box held N2, a balance of 1234.5 would format as 1,234.50 and, after
					// the comma strip, show as 1234.50.
					string str = "{0:" + MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
					pdcLBL.Text = string.Format(str, pdcBalance).Replace(",", "");
					LedgerMainTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					// The adapter is given the same connection string without the extra keyword
					// and fills by name and date range. The binding-source filter then narrows the
					// visible rows again by date text and name. Apostrophes in the name are
					// doubled so the filter expression still parses.
					LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(DordaFenDBDataSet.LedgerMainTBL, AccountNameLBL.Text, Conversions.ToString(StartDate.Value), Conversions.ToString(EndDate.Value));
					LedgerMainTBLBindingSource.Filter = string.Format("LedDate >= '{0}' AND LedDate <= '{1}' AND LedLedgerName = '{2}'", StartDate.Text, EndDate.Text, AccountNameLBL.Text.Replace("'", "''"));
					// CheckBox3 picks grid column 1 or column 0 as the ascending sort key. The
					// running balance below follows whatever row order this sort produces, so
					// changing the sort changes every balance cell.
					int num = CheckBox3.Checked ? 1 : 0;
					LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns[num], ListSortDirection.Ascending);
					// Label2 is seeded with the opening balance and then used as the accumulator.
					// Conversion.Val reads only the leading numeric part of the text.
					Label2.Text = Conversions.ToString(Conversion.Val(OpBal.Text));
					foreach (DataGridViewRow row in LedgerMainTBLDataGridView.Rows)
					{
						if (!row.IsNewRow)
						{
							row.Cells[14].Value = "0";
							// Adds debit (cell 12) and subtracts credit (cell 13) for each real
							// row, skipping the placeholder new row, and stores the result in cell
							// 14. From an opening of 300, a row with Dr 100 gives 400, and a
							// following row with Cr 50 gives 350.
							Label2.Text = Conversions.ToString(Conversion.Val(Label2.Text) + Conversion.Val(RuntimeHelpers.GetObjectValue(row.Cells[12].Value)) - Conversion.Val(RuntimeHelpers.GetObjectValue(row.Cells[13].Value)));
							row.Cells[14].Value =  Label2.Text;
						}
					}
					// Label2 now holds the closing balance, which CalcStatement copies into bal.
					CalcStatement();
				}
				catch (Exception ex4)
				{
					// Any failure stops the block at that step and shows the message. Controls
					// already updated keep their new values, and CalcStatement is not reached.
					ProjectData.SetProjectError(ex4);
					MessageBox.Show("Error: " + ex4.Message);
					ProjectData.ClearProjectError();
				}
			}
			if (Operators.CompareString(StatusCombo.Text, "Reconciled", false) == 0)
			{
				try
				{
					StartDateMin1.Value = StartDate.Value.AddDays(-1.0);
					decimal openingDr = new decimal(0);
					decimal openingCr = new decimal(0);
					using (SqlConnection connection3 = new SqlConnection(MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True"))
					{
						connection3.Open();
						// Both sums carry the Reconciled status condition, so the opening balance
						// and the after-period figure count only reconciled entries, matching the
						// grid filter set below.
						using (SqlCommand selectCommand = new SqlCommand("SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND LedReconStatus = @status AND LedDate BETWEEN @from AND @to", connection3))
						{
							selectCommand.Parameters.AddWithValue("@name", AccountNameLBL.Text);
							selectCommand.Parameters.AddWithValue("@status", "Reconciled");
							selectCommand.Parameters.AddWithValue("@from", VeryOldDate.Value);
							selectCommand.Parameters.AddWithValue("@to", StartDateMin1.Value);
							using (SqlDataReader reader3 = selectCommand.ExecuteReader())
							{
								if(reader3.Read())
								{
									openingDr = Information.IsDBNull(reader3[0]) ? 0M : reader3.GetDecimal(0);
									openingCr = (Information.IsDBNull(reader3[1])) ? 0M : reader3.GetDecimal(1);
								}
							}
						}
					}
					OpBal.Text = decimal.Subtract(openingDr, openingCr).ToString();
					pdcpicker.Value = EndDate.Value.AddDays(10000.0);
					pdcpickerstart.Value = EndDate.Value.AddDays(1.0);
					decimal pdcDr = new decimal(0);
					decimal pdcCr = new decimal(0);
					using (SqlConnection connection4 = new SqlConnection(MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True"))
					{
						connection4.Open();
						using (SqlCommand selectCommand2 = new SqlCommand("SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND LedReconStatus = @status AND LedDate BETWEEN @from AND @to", connection4))
						{ 
							selectCommand2.Parameters.AddWithValue("@name", AccountNameLBL.Text);
							selectCommand2.Parameters.AddWithValue("@status", "Reconciled");
							selectCommand2.Parameters.AddWithValue("@from", pdcpickerstart.Value);
							selectCommand2.Parameters.AddWithValue("@to", pdcpicker.Value);
							using (SqlDataReader reader4 = selectCommand2.ExecuteReader())
							{
								if(reader4.Read())
								{
									pdcDr = (Information.IsDBNull(reader4[0])) ? 0M : reader4.GetDecimal(0);
									// The test is inverted compared with the line above, but the
									// outcome is the same: a DBNull sum becomes 0.
									pdcCr = (!Information.IsDBNull(reader4[1])) ? reader4.GetDecimal(1) : 0M;
								}
							}
						}
					}
					decimal pdcBalance = decimal.Subtract(pdcDr, pdcCr);
					string str2 = "{0:" + MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
					pdcLBL.Text = string.Format(str2, pdcBalance).Replace(",", "");
					LedgerMainTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(DordaFenDBDataSet.LedgerMainTBL, AccountNameLBL.Text, Conversions.ToString(StartDate.Value), Conversions.ToString(EndDate.Value));
					// The grid filter adds the same status condition, so the running balance
					// starts from a reconciled-only opening and walks only reconciled rows.
					LedgerMainTBLBindingSource.Filter = string.Format("LedDate >= '{0}' AND LedDate <= '{1}' AND LedLedgerName = '{2}' and LedReconStatus = 'Reconciled'", StartDate.Text, EndDate.Text, AccountNameLBL.Text.Replace("'", "''"));
					int num2 = CheckBox3.Checked ? 1 : 0;
					LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns[num2], ListSortDirection.Ascending);
					Label2.Text = Conversions.ToString(Conversion.Val(OpBal.Text));
					foreach (DataGridViewRow row2 in LedgerMainTBLDataGridView.Rows)
					{
						if (!row2.IsNewRow)
						{
							row2.Cells[14].Value = "0";
							Label2.Text = Conversions.ToString(Conversion.Val(Label2.Text) + Conversion.Val(RuntimeHelpers.GetObjectValue(row2.Cells[12].Value)) - Conversion.Val(RuntimeHelpers.GetObjectValue(row2.Cells[13].Value)));
							row2.Cells[14].Value = Label2.Text;
						}
					}
					CalcStatement();
				}
				catch (Exception ex6)
				{
					ProjectData.SetProjectError(ex6);
					Exception ex7 = ex6;
					MessageBox.Show("Error: " + ex7.Message);
					ProjectData.ClearProjectError();
				}
			}
			if (Operators.CompareString(StatusCombo.Text, "Not Reconciled", false) == 0)
			{
				try
				{
					StartDateMin1.Value = StartDate.Value.AddDays(-1.0);
					decimal openingDr = new decimal(0);
					decimal openingCr = new decimal(0);
					using (SqlConnection connection5 = new SqlConnection(MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True"))
					{
						connection5.Open();
						// A NULL status must be tested separately because NULL <> 'Reconciled' is
						// not true in SQL. Without the IS NULL test, rows with no status would
						// fall out of both sums.
						using (SqlCommand selectCommand3 = new SqlCommand("SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND (LedReconStatus IS NULL OR LedReconStatus <> @status) AND LedDate BETWEEN @from AND @to", connection5))
						{
							selectCommand3.Parameters.AddWithValue("@name", AccountNameLBL.Text);
							selectCommand3.Parameters.AddWithValue("@status", "Reconciled");
							selectCommand3.Parameters.AddWithValue("@from", VeryOldDate.Value);
							selectCommand3.Parameters.AddWithValue("@to", StartDateMin1.Value);
							using (SqlDataReader reader5 = selectCommand3.ExecuteReader())
							{
								if(reader5.Read())
								{
									openingDr = (Information.IsDBNull(reader5[0])) ? 0M : reader5.GetDecimal(0);
									openingCr = (Information.IsDBNull(reader5[1])) ? 0M : reader5.GetDecimal(1);
								}
							}
						}
					}
					OpBal.Text = decimal.Subtract(openingDr, openingCr).ToString();
					pdcpicker.Value = EndDate.Value.AddDays(10000.0);
					pdcpickerstart.Value = EndDate.Value.AddDays(1.0);
					decimal pdcDr = new decimal(0);
					decimal pdcCr = new decimal(0);
					using (SqlConnection connection6 = new SqlConnection(MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True"))
					{
						connection6.Open();
						using (SqlCommand selectCommand4 = new SqlCommand("SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND (LedReconStatus IS NULL OR LedReconStatus <> @status) AND LedDate BETWEEN @from AND @to", connection6))
						{
							selectCommand4.Parameters.AddWithValue("@name", AccountNameLBL.Text);
							selectCommand4.Parameters.AddWithValue("@status", "Reconciled");
							selectCommand4.Parameters.AddWithValue("@from", pdcpickerstart.Value);
							selectCommand4.Parameters.AddWithValue("@to", pdcpicker.Value);
							using (SqlDataReader reader6 = selectCommand4.ExecuteReader())
							{
								if(reader6.Read())
								{
									pdcDr = (Information.IsDBNull(reader6[0])) ? 0M : reader6.GetDecimal(0);
									pdcCr = (Information.IsDBNull(reader6[1])) ? 0M : reader6.GetDecimal(1);
								}
							}
						}
					}
					decimal pdcBalance = decimal.Subtract(pdcDr, pdcCr);
					string str3 = "{0:" + MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
					pdcLBL.Text = string.Format(str3, pdcBalance).Replace(",", "");
					LedgerMainTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
					LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(DordaFenDBDataSet.LedgerMainTBL, AccountNameLBL.Text, Conversions.ToString(StartDate.Value), Conversions.ToString(EndDate.Value));
					// Mirrors the SQL condition in DataView filter syntax, so rows with no status
					// stay visible and the grid agrees with the opening sum.
					LedgerMainTBLBindingSource.Filter = string.Format("LedDate >= '{0}' AND LedDate <= '{1}' AND LedLedgerName = '{2}' AND (LedReconStatus IS NULL OR LedReconStatus <> 'Reconciled')", StartDate.Text, EndDate.Text, AccountNameLBL.Text.Replace("'", "''"));
					int index = CheckBox3.Checked ? 1 : 0;
					LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns[index], ListSortDirection.Ascending);
					Label2.Text = Conversions.ToString(Conversion.Val(OpBal.Text));
					foreach (DataGridViewRow row3 in LedgerMainTBLDataGridView.Rows)
					{
						if (!row3.IsNewRow)
						{
							row3.Cells[14].Value = "0";
							Label2.Text = Conversions.ToString(Conversion.Val(Label2.Text) + Conversion.Val(RuntimeHelpers.GetObjectValue(row3.Cells[12].Value)) - Conversion.Val(RuntimeHelpers.GetObjectValue(row3.Cells[13].Value)));
							row3.Cells[14].Value = Label2.Text;	
						}
					}
					CalcStatement();
				}
				catch (Exception ex12)
				{
					ProjectData.SetProjectError(ex12);
					Exception ex13 = ex12;
					MessageBox.Show("Error: " + ex13.Message);
					ProjectData.ClearProjectError();
				}
			}
		}

		/// <summary>
		/// Shows the grid in place of the report viewer, colors each row, and fills the opening,
		/// total debit, total credit and closing labels. It relies on OpBal and Label2 already
		/// being set by AllBranch.
		/// </summary>
		private void CalcStatement()
		{
			LedgerMainTBLDataGridView.Visible = true;
			ReportViewer1.Visible = false;
			LedgerMainTBLDataGridView.Dock = DockStyle.Fill;
			Button4.Enabled = true;
			ProjectData.ClearProjectError();
			try
			{
				int nuk = 0;
				int num = LedgerMainTBLDataGridView.RowCount - 1;
				nuk = 0;
				while (true)
				{
					if (nuk <= num)
					{
						// Cash, Bank and Customer accounts get LavenderBlush on rows with zero
						// debit and LightCyan otherwise.
						if (Operators.CompareString(cashorbanktxt.Text, "Cash", false) == 0 | Operators.CompareString(cashorbanktxt.Text, "Bank", false) == 0 | Operators.CompareString(cashorbanktxt.Text, "Customer", false) == 0)
						{
							if (Conversion.Val(RuntimeHelpers.GetObjectValue(LedgerMainTBLDataGridView.Rows[nuk].Cells[12].Value)) == 0.0)
							{
								LedgerMainTBLDataGridView.Rows[nuk].DefaultCellStyle.BackColor = Color.LavenderBlush;
							}
							else
							{
								LedgerMainTBLDataGridView.Rows[nuk].DefaultCellStyle.BackColor = Color.LightCyan;
							}
						}
						// Supplier gets the opposite coloring. Customer satisfies both tests, so
						// the colors set by this second block are the ones that remain for
						// Customer rows.
						if (Operators.CompareString(cashorbanktxt.Text, "Supplier", false) == 0 | Operators.CompareString(cashorbanktxt.Text, "Customer", false) == 0)
						{
							if (Conversion.Val(RuntimeHelpers.GetObjectValue(LedgerMainTBLDataGridView.Rows[nuk].Cells[12].Value)) == 0.0)
							{
								LedgerMainTBLDataGridView.Rows[nuk].DefaultCellStyle.BackColor = Color.LightCyan;
							}
							else
							{
								LedgerMainTBLDataGridView.Rows[nuk].DefaultCellStyle.BackColor = Color.LavenderBlush;
							}
						}
						nuk = checked(nuk + 1);
						continue;
					}
					break;
				}
				openingg.Text = OpBal.Text;
				// The totals are kept as text and start from "0". Each pass combines the running
				// text with a debit cell using late-bound Visual Basic addition, then converts the
				// result back to a string.
				string text = Conversions.ToString(0);
				int num2 = LedgerMainTBLDataGridView.RowCount - 1;
				int num3 = 0;
				while (true)
				{
					if (num3 <= num2)
					{
						text = Conversions.ToString(Operators.AddObject(text, LedgerMainTBLDataGridView.Rows[num3].Cells[12].Value));
						num3 = checked(num3 + 1);
						continue;
					}
					break;
				}
				totaldr.Text = text;
				string text2 = Conversions.ToString(0);
				int num4 = LedgerMainTBLDataGridView.RowCount - 1;
				int num5 = 0;
				while (true)
				{
					if (num5 <= num4)
					{
						text2 = Conversions.ToString(Operators.AddObject(text2, LedgerMainTBLDataGridView.Rows[num5].Cells[13].Value));
						num5 = checked(num5 + 1);
						continue;
					}
					break;
				}
				totalcr.Text = text2;
				// The closing balance comes from the final running total left in Label2, not from
				// opening plus totals computed here.
				bal.Text = Conversions.ToString(Conversion.Val(Label2.Text));
				string str = "{0:" + MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				// Each figure is parsed as a double, formatted with the shared decimal-places
				// format, and stripped of thousands separators, like pdcLBL.
				totaldr.Text = string.Format(str, Conversions.ToDouble(totaldr.Text));
				totaldr.Text = totaldr.Text.Replace(",", string.Empty);
				totalcr.Text = string.Format(str, Conversions.ToDouble(totalcr.Text));
				totalcr.Text = totalcr.Text.Replace(",", string.Empty);
				openingg.Text = string.Format(str, Conversions.ToDouble(openingg.Text));
				openingg.Text = openingg.Text.Replace(",", string.Empty);
				bal.Text = string.Format(str, Conversions.ToDouble(bal.Text));
				bal.Text = bal.Text.Replace(",", string.Empty);
				Cursor = Cursors.Default;
			}
			catch (Exception ex)
			{
				// On failure, the totals and formatting are repeated without any row coloring,
				// between the project-error set and clear calls.
				ProjectData.SetProjectError(ex);
				openingg.Text = OpBal.Text;
				string text3 = Conversions.ToString(0);
				int num6 = LedgerMainTBLDataGridView.RowCount - 1;
				int num7 = 0;
				while (true)
				{
					if (num7 <= num6)
					{
						text3 = Conversions.ToString(Operators.AddObject(text3, LedgerMainTBLDataGridView.Rows[num7].Cells[12].Value));
						num7 = checked(num7 + 1);
						continue;
					}
					break;
				}
				totaldr.Text = text3;
				string text4 = Conversions.ToString(0);
				int num8 = LedgerMainTBLDataGridView.RowCount - 1;
				int num9 = 0;
				while (true)
				{
					if (num9 <= num8)
					{
						text4 = Conversions.ToString(Operators.AddObject(text4, LedgerMainTBLDataGridView.Rows[num9].Cells[13].Value));
						num9 = checked(num9 + 1);
						continue;
					}
					break;
				}
				totalcr.Text = text4;
				bal.Text = Conversions.ToString(Conversion.Val(Label2.Text));
				string str2 = "{0:" + MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				totaldr.Text = string.Format(str2, Conversions.ToDouble(totaldr.Text));
				totaldr.Text = totaldr.Text.Replace(",", string.Empty);
				totalcr.Text = string.Format(str2, Conversions.ToDouble(totalcr.Text));
				totalcr.Text = totalcr.Text.Replace(",", string.Empty);
				openingg.Text = string.Format(str2, Conversions.ToDouble(openingg.Text));
				openingg.Text = openingg.Text.Replace(",", string.Empty);
				bal.Text = string.Format(str2, Conversions.ToDouble(bal.Text));
				bal.Text = bal.Text.Replace(",", string.Empty);
				Cursor = Cursors.Default;
				ProjectData.ClearProjectError();
			}
		}

		private void DashBordCalcTimer_Tick(object sender, EventArgs e)
		{
			// Disabling the timer inside its own tick means it fires once per enabling.
			DashBordCalcTimer.Enabled = false;
		}

		private void LedgerMainTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
		{
		}

		private void Button2_Click_2(object sender, EventArgs e)
		{
		}

		/// <summary>
		/// Switches from the grid to the report viewer using the template named in TemplateCmb,
		/// writes the report header fields, and saves them before the report is refreshed.
		/// </summary>
		private void Button3_Click(object sender, EventArgs e)
		{
			// An empty template name stops here, before any panel or viewer state changes.
			if (Operators.CompareString(TemplateCmb.Text, "", false) == 0)
			{
				Interaction.MsgBox("Please select a template", MsgBoxStyle.OkOnly, null);
				return;
			}
			BlinkTimer.Enabled = false;
			TotalBtn.Visible = false;
			Panel7.Visible = true;
			Panel4.Visible = true;
			Panel8.Visible = false;
			ReportViewer1.Visible = true;
			LedgerMainTBLDataGridView.Visible = false;
			string directoryPath = MyProject.Application.Info.DirectoryPath;
			string path = directoryPath + "\\StandardStatement.dll";
			string path2 = path;
			if (System.IO.File.Exists(path2))
			{
				// Deleting first means the append-mode writer below leaves the file holding only
				// the latest template name.
				System.IO.File.Delete(path2);
			}
			StreamWriter streamWriter = MyProject.Computer.FileSystem.OpenTextFileWriter(path, true);
			streamWriter.WriteLine(TemplateCmb.Text);
			streamWriter.Close();
			// The report path is built from the process's current directory, while the file above
			// uses the application's directory; the two are the same only when the process starts
			// in the application folder.
			ReportViewer1.LocalReport.ReportPath = Environment.CurrentDirectory + "\\Templates\\Reports\\StatementOfAccountsStd\\" + TemplateCmb.Text + ".rdlc";
			ReportViewer1.Visible = true;
			LedgerMainTBLDataGridView.Visible = false;
			ReportViewer1.Dock = DockStyle.Fill;
			// Company and report-title data are limited to the selected branch, with apostrophes
			// doubled so the filter expression stays valid.
			CompanyTBLBindingSource.Filter = "ComBranch = '" + BranchCombo.Text.Replace("'", "''") + "'";
			ReportTittleBindingSource.Filter = "RptBranch = '" + BranchCombo.Text.Replace("'", "''") + "'";
			RptTittleTextBox1.Text = MoveLbl.Text + " (Head : " + AccountNameLBL.Text + ")";
			RptDateFrmAndToTextBox1.Text = StartDate.Text + " To " + EndDate.Text;
			RptBranchTextBox1.Text = BranchCombo.Text;
			OpeningBalanceTextBox1.Text = OpBal.Text;
			// Validate and EndEdit push the edited title fields into the dataset so the adapter
			// update writes them to the database before the report is refreshed.
			Validate();
			ReportTittleBindingSource.EndEdit();
			ReportTittleTableAdapter.Update(DordaFenDBDataSet);
			// The branch filter is applied again after the update, before RefreshReport redraws
			// the report from the bound data.
			ReportTittleBindingSource.Filter = "RptBranch = '" + BranchCombo.Text.Replace("'", "''") + "'";
			ReportViewer1.RefreshReport();
		}

		private void Label4_Click(object sender, EventArgs e)
		{
		}

		private void TextBox1_TextChanged(object sender, EventArgs e)
		{
		}

		private void MoreTemplate_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
		{
		}

		private void Panel3_Paint(object sender, PaintEventArgs e)
		{
		}

		/// <summary>
		/// Turns the reconciliation tools on or off together: grid columns 1 to 3, the status
		/// button and the sort-choice checkbox. While the box is unchecked, the Ctrl+E shortcut is
		/// also ignored.
		/// </summary>
		private void CheckBox2_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox2.Checked)
			{
				LedgerMainTBLDataGridView.Columns[1].Visible = true;
				LedgerMainTBLDataGridView.Columns[2].Visible = true;
				LedgerMainTBLDataGridView.Columns[3].Visible = true;
				StatusUpdBtn.Visible = true;
				CheckBox3.Visible = true;
				return;
			}
			LedgerMainTBLDataGridView.Columns[1].Visible = false;
			LedgerMainTBLDataGridView.Columns[2].Visible = false;
			LedgerMainTBLDataGridView.Columns[3].Visible = false;
			StatusUpdBtn.Visible = false;
			CheckBox3.Visible = false;
		}

		private void StatusUpdBtn_Click(object sender, EventArgs e)
		{
			// Without a selected row there is no ID to pass, so nothing happens.
			if (LedgerMainTBLDataGridView.CurrentRow == null)
			{
				return;
			}
			// Cell 16 of the current row is copied into the StatementRecon form's ID box before
			// that form opens modally, so the value is in place when the dialog appears.
			MyProject.Forms.StatementRecon.IDTxt.Text = Conversions.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[16].Value);
			MyProject.Forms.StatementRecon.ShowDialog();
		}

		private void AccountHeadRptFrm_KeyDown(object sender, KeyEventArgs e)
		{
			// Ctrl+E acts as a keyboard shortcut for the status button, but only while the
			// reconciliation tools are shown.
			if ((e.Control ) && (e.KeyCode == Keys.E) && CheckBox2.Checked)
			{
				StatusUpdBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
			}
		}

		private void LrdSrchTxt_TextChanged(object sender, EventArgs e)
		{
		}
	}
}
