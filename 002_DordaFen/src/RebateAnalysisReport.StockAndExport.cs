/*
 * Computes a running stock balance for each transactions-grid row, filters the supplier ledger
 * list, and exports the report. StockBtn_Click walks the binding source from its first row, sums
 * inward and outward quantities for each row's branch and item (and batch, when one is set) from
 * OldDt up to that row's date, and writes the difference into the row. send_Click builds a file
 * name from the selected ledger row and the date pickers. It renders ReportViewer1 to that PDF
 * through ExportReportToPDF, then opens a WhatsApp link to the number in LedMobNoTextBox.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using System.IO;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen;

[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
public partial class RebateAnalysisReport : Form
{
	internal virtual DateTimePicker DateTimePicker2 { get; set; }

	internal virtual DateTimePicker DateTimePicker1 { get; set; }

	internal virtual BindingSource TransactionsTBLBindingSource { get; set; }

	internal virtual DataGridView TransactionsTBLDataGridView { get; set; }

	internal virtual Microsoft.Reporting.WinForms.ReportViewer ReportViewer1 { get; set; }

	internal virtual BindingSource LedgerHeadTblBindingSource { get; set; }

	internal virtual DateTimePicker OldDt { get; set; }

	internal virtual DataGridView LedgerHeadTblDataGridView { get; set; }

	internal virtual TextBox SearchText2 { get; set; }

	internal virtual Button send { get; set; }

	internal virtual TextBox LedMobNoTextBox { get; set; }

	private void StockBtn_Click(object sender, EventArgs e)
	{
		// The row count is read once, and the loop steps the binding source so that CurrentRow
		// follows it, one row per pass.
		int rowCount = TransactionsTBLDataGridView.RowCount;
		TransactionsTBLBindingSource.MoveFirst();
		int num = 1;
		while (true)
		{
			int num2 = num;
			int num3 = rowCount;
			if (num2 > num3)
			{
				break;
			}
			// The window runs from OldDt to this row's own date, so each balance is cumulative up
			// to that row. For example, inward 100 and outward 30 give 70.
			DateTime value = OldDt.Value;
			DateTime value2 = Convert.ToDateTime(TransactionsTBLDataGridView.CurrentRow.Cells[0].Value);
			string text = TransactionsTBLDataGridView.CurrentRow.Cells[1].Value.ToString();
			string text2 = TransactionsTBLDataGridView.CurrentRow.Cells[14].Value.ToString();
			object value3 = TransactionsTBLDataGridView.CurrentRow.Cells[23].Value;
			// An empty, null or DBNull batch cell turns off the batch filter, so both sums then
			// cover every batch of the item.
			bool flag = value3 is null || Information.IsDBNull(RuntimeHelpers.GetObjectValue(value3)) || Operators.CompareString(value3.ToString().Trim(), "", TextCompare: false) == 0;
			// A new connection is opened for every row, using the connection string typed into
			// Form1's DTConText.
			using (SqlConnection sqlConnection = new SqlConnection(My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True"))
			{
				sqlConnection.Open();
				// BETWEEN includes both end dates, and the Date parameters drop any time part.
				string cmdText = ((!flag) ? "SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode AND MBatchCode = @BatchCode" : ("SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode"));
				using SqlCommand sqlCommand = new SqlCommand(cmdText, sqlConnection);
				sqlCommand.Parameters.Add("@StartDate", SqlDbType.Date).Value = value;
				sqlCommand.Parameters.Add("@EndDate", SqlDbType.Date).Value = value2;
				sqlCommand.Parameters.Add("@Branch", SqlDbType.VarChar).Value = text;
				sqlCommand.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = text2;
				if (!flag)
				{
					sqlCommand.Parameters.Add("@BatchCode", SqlDbType.VarChar).Value = value3.ToString();
				}
				object value4 = sqlCommand.ExecuteScalar();
				// SUM yields NULL when no rows match, which is counted as 0. Convert.ToInt32
				// rounds a fractional sum to the nearest whole number.
				int num4 = (Information.IsDBNull(RuntimeHelpers.GetObjectValue(value4)) || value4 is null) ? 0 : Convert.ToInt32(RuntimeHelpers.GetObjectValue(value4));
				using (SqlCommand sqlCommand2 = new SqlCommand((!flag) ? "SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode AND MBatchCode = @BatchCode" : ("SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode"), sqlConnection))
				{
					sqlCommand2.Parameters.Add("@StartDate", SqlDbType.Date).Value = value;
					sqlCommand2.Parameters.Add("@EndDate", SqlDbType.Date).Value = value2;
					sqlCommand2.Parameters.Add("@Branch", SqlDbType.VarChar).Value = text;
					sqlCommand2.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = text2;
					if (!flag)
					{
						sqlCommand2.Parameters.Add("@BatchCode", SqlDbType.VarChar).Value = value3.ToString();
					}
					object value5 = sqlCommand2.ExecuteScalar();
					int num5 = (Information.IsDBNull(RuntimeHelpers.GetObjectValue(value5)) || value5 is null) ? 0 : Convert.ToInt32(RuntimeHelpers.GetObjectValue(value5));
					// Column 56 takes inward minus outward. The checked subtraction throws an
					// OverflowException rather than wrapping.
					TransactionsTBLDataGridView.CurrentRow.Cells[56].Value = checked(num4 - num5);
				}
				sqlConnection.Close();
			}
			// Without MoveNext, CurrentRow would stay put and the same row would be recomputed on
			// every pass.
			TransactionsTBLBindingSource.MoveNext();
			checked
			{
				num++;
			}
		}
	}

	private void ToExcel_Click(object sender, EventArgs e)
	{
		ExportVisibleColumnsToExcel(TransactionsTBLDataGridView);
	}

	private void Panel13_Paint(object sender, PaintEventArgs e)
	{
	}

	private void SearchText2_TextChanged(object sender, EventArgs e)
	{
		// The text becomes part of a RowFilter expression, so single quotes are doubled to keep
		// the string literal closed. Only ledgers of type Supplier whose name contains the text
		// remain visible.
		LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'and LedName Like '%" + SearchText2.Text.Replace("'", "''") + "%'";
	}

	private void ExportReportToPDF(Microsoft.Reporting
		.WinForms
		.ReportViewer reportViewer, string outputPath)
	{
		try
		{
			Microsoft.Reporting.WinForms.Warning[] array = null;
			string[] array2 = null;
			string mimeType = "";
			string encoding = "";
			string extension = "pdf";
			// A null device-info argument renders with the default PDF settings. Only the bytes
			// are used, and WriteAllBytes overwrites any file already at the path.
			byte[] array3 = reportViewer.LocalReport.Render("PDF", null, out mimeType, out encoding, out extension, out array2, out array);
			File.WriteAllBytes(outputPath, array3);
		}
		catch (Exception value)
		{
			ProjectData.SetProjectError(value);
			Interaction.MsgBox("The report could not be saved as PDF: " + value.Message, MsgBoxStyle.Critical, "Export Failed");
			ProjectData.ClearProjectError();
			// The error is shown here and then rethrown, so send_Click can stop before opening
			// WhatsApp.
			throw;
		}
	}

	private void OpenWhatsAppWithFile(string savePath)
	{
		try
		{
			// The saved file's path goes on the clipboard, because the link itself carries only a
			// phone number and text.
			Clipboard.SetText(savePath);
			WebBrowser webBrowser = new WebBrowser();
			string text = LedMobNoTextBox.Text;
			string urlString = "Hello, please find the attached document for your reference. Kindly review and verify at your convenience.";
			// The phone number is inserted exactly as typed, and spaces in the message become '+'.
			// Any failure in this block is swallowed without a message.
			webBrowser.Navigate("whatsapp://send?phone=" + text + "&text=" + urlString.Replace(" ", "+"));
		}
		catch (Exception value)
		{
			ProjectData.SetProjectError(value);
			ProjectData.ClearProjectError();
		}
	}

	private void send_Click(object sender, EventArgs e)
	{
		string startupPath = Application.StartupPath;
		string path = "Documents";
		// This creates Documents, then Rebate Analysis, under the startup folder when they are
		// missing, and all PDFs are saved there.
		string text = Path.Combine(startupPath, path);
		if (!Directory.Exists(text))
		{
			Directory.CreateDirectory(text);
		}
		string path2 = "Rebate Analysis";
		string text2 = Path.Combine(text, path2);
		if (!Directory.Exists(text2))
		{
			Directory.CreateDirectory(text2);
		}
		// Export and sending run only on a 64-bit operating system; otherwise the user gets a
		// message and nothing is saved.
		if (Environment.Is64BitOperatingSystem)
		{
			// The file name is cell 0 of the selected ledger row, then the two picker dates in
			// dd-MM-yyyy format joined by " To ".
			string text3 = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value.ToString() ?? "";
			string text4 = DateTimePicker1.Value.ToString("dd-MM-yyyy") + " To " + DateTimePicker2.Value.ToString("dd-MM-yyyy");
			string fileName = text3 + " " + text4 + ".pdf";
			string text5 = Path.Combine(text2, fileName);
			try
			{
				ExportReportToPDF(ReportViewer1, text5);
			}
			catch (Exception)
			{
				// The export has already shown its error, so returning here just skips the
				// WhatsApp step.
				return;
			}
			OpenWhatsAppWithFile(text5);
		}
		else
		{
			Interaction.MsgBox("This feature is not supported on 32-bit systems.", MsgBoxStyle.Exclamation, "Not Supported");
		}
	}
}
