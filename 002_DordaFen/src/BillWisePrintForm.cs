/*
 * Drives a bill-wise statement screen that moves between two views. The grid view lists ledger
 * rows in LedgerMainTBLDataGridView, and entering a row loads its BVSettle settlement rows into
 * the second grid. The report view shows a ReportViewer running the .rdlc template picked in
 * ComboBox2. PrintBtn and pvtemplagridbtn switch to the report view, and CloseBtn first switches
 * back and only closes the form on a second press. The shown report can be rendered to PDF under
 * the application's Documents folder and handed to a messaging link, with the file path left on
 * the clipboard.
 */
using Microsoft.Reporting.WinForms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;
using System;
using System.Data;
using System.Drawing;
using System.IO;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
	public partial class BillWisePrintForm : Form
	{
		private void MoreTemplate_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
		{
			// Opens the template menu at the screen position of the cursor, not relative to the
			// link.
			ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y);
		}

		private void BillWisePrintForm_Activated(object sender, EventArgs e)
		{
			// Runs on every activation, so the shape is stretched again to cover the whole form
			// after any resize in between.
			RectangleShape2.Width = base.Width;
			RectangleShape2.Height = base.Height;
			RectangleShape2.Left = 0;
			RectangleShape2.Top = 0;
		}

		private void ReportViewer1_Load(object sender, EventArgs e)
		{
		}

		private void Panel1_Paint(object sender, PaintEventArgs e)
		{
		}

		private void Button1_Click(object sender, EventArgs e)
		{
		}

		private void FillByLedLedgerNameLedBranchLedStatusToolStripButton_Click(object sender, EventArgs e)
		{
			checked
			{
				try
				{
					// Each Fill button reloads LedgerMainTBL in the shared dataset from its own
					// toolstrip text boxes, and a database error only shows its message.
					LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox.Text, LedBranchToolStripTextBox.Text, LedStatusToolStripTextBox.Text);
				}
				catch (Exception ex)
				{
					ProjectData.SetProjectError(ex);
					Exception ex2 = ex;
					MessageBox.Show(ex2.Message);
					ProjectData.ClearProjectError();
				}
			}
		}

		private void FillByLedLedgerNameLedBranchToolStripButton_Click(object sender, EventArgs e)
		{
			checked
			{
				try
				{
					LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox1.Text, LedBranchToolStripTextBox1.Text);
				}
				catch (Exception ex)
				{
					ProjectData.SetProjectError(ex);
					Exception ex2 = ex;
					MessageBox.Show(ex2.Message);
					ProjectData.ClearProjectError();
				}
			}
		}

		private void FillByLedLedgerNameLedStatusToolStripButton_Click(object sender, EventArgs e)
		{
			checked
			{
				try
				{
					LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox2.Text, LedStatusToolStripTextBox1.Text);
				}
				catch (Exception ex)
				{
					ProjectData.SetProjectError(ex);
					Exception ex2 = ex;
					MessageBox.Show(ex2.Message);
					ProjectData.ClearProjectError();
				}
			}
		}

		private void Button8_Click(object sender, EventArgs e)
		{
		}

		private void Button9_Click(object sender, EventArgs e)
		{
		}

		private void Button10_Click(object sender, EventArgs e)
		{
		}

		private void ImportTemplatesFromFileToolStripMenuItem_Click(object sender, EventArgs e)
		{
			My.MyProject.Forms.TemplateImportFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
			My.MyProject.Forms.TemplateImportFrm.Show();
			My.MyProject.Forms.TemplateImportFrm.linkhead.Text = "statementBill";
			Close();
		}

		private void CopyTemplateToolStripMenuItem_Click(object sender, EventArgs e)
		{
			My.MyProject.Forms.TemplateCopyFrm.TittleHead.Text = "Copy Bill Wise Statement Templates";
			My.MyProject.Forms.TemplateCopyFrm.PrecentName.Text = ComboBox2.Text;
			My.MyProject.Forms.TemplateCopyFrm.ShowDialog();
			Close();
		}

		private void CloseBtn_Click(object sender, EventArgs e)
		{
			// Two-stage close: while the report is visible this restores the grids and panels
			// instead of closing.
			if (ReportViewer1.Visible)
			{
				Panel9.Visible = true;
				Panel5.Visible = true;
				Panel11.Visible = false;
				Panel1.Visible = true;
				logopnl.Visible = false;
				ReportViewer1.Visible = false;
				LedgerMainTBLDataGridView.Visible = true;
				BVSettleDataGridView.Visible = true;
				LedgerMainTBLDataGridView.Dock = DockStyle.Fill;
			}
			else
			{
				Close();
				// Clears every pooled SQL connection in the process after the form has closed, not
				// just this form's.
				System.Data.SqlClient.SqlConnection.ClearAllPools();
			}
		}

		private void Button4_Click(object sender, EventArgs e)
		{
			base.WindowState = FormWindowState.Minimized;
		}

		private void LedgerMainTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
		{
		}

		private void LedgerMainTBLDataGridView_CellEnter(object sender, DataGridViewCellEventArgs e)
		{
			ProjectData.ClearProjectError();
			checked
			{
				try
				{
					// A connection left open by an earlier failed pass through this handler is
					// closed here before being reused.
					if (con5.State == ConnectionState.Open)
					{
						con5.Close();
					}
					// Takes the connection string from a text box on Form1, so that form must have
					// been loaded with it.
					con5.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
					con5.Open();
					// Creating a fresh command on each row entry keeps the three parameters from
					// piling up on a reused command.
					cmd5 = con5.CreateCommand();
					cmd5.CommandType = CommandType.Text;
					cmd5.CommandText = "SELECT * FROM BVSettle where SettledVCType = @SettledVCType and SettledVCNo = @SettledVCNo and Branch = @Branch";
					// Cells 2, 5 and 3 of the current ledger row give the voucher type, voucher
					// number and branch to match.
					cmd5.Parameters.AddWithValue("@SettledVCType", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[2].Value));
					cmd5.Parameters.AddWithValue("@SettledVCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[5].Value));
					cmd5.Parameters.AddWithValue("@Branch", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[3].Value));
					cmd5.ExecuteNonQuery();
					DataTable dataTable = new DataTable();
					// The adapter runs the SELECT itself to fill the table, and the table replaces
					// the settlement grid's data source.
					System.Data.SqlClient.SqlDataAdapter selectCommand = new System.Data.SqlClient.SqlDataAdapter(cmd5);
					selectCommand.Fill(dataTable);
					BVSettleDataGridView.DataSource = dataTable;
					con5.Close();
				}
				catch (Exception ex)
				{
					// Any failure, including a null CurrentRow, is dropped without a message and
					// the settlement grid keeps its old rows.
					ProjectData.SetProjectError(ex);
					ProjectData.ClearProjectError();
				}
			}
		}

		private void BVSettleDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
		{
		}

		private void Panel8_Paint(object sender, PaintEventArgs e)
		{
		}

		private void pvtemplagridbtn_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(ComboBox2.Text, "", TextCompare: false) == 0)
			{
				Interaction.MsgBox("Please select a template.", MsgBoxStyle.OkOnly);
				return;
			}
			// Stops the button blink that PrintBtn starts when no template was chosen.
			BlinkTimer.Enabled = false;
			string directoryPath = My.MyProject.Application.Info.DirectoryPath;
			string text = directoryPath + "\\BillWiseStatement.dll";
			string path = text;
			if (File.Exists(path))
			{
				// Deleting first and then opening with Append leaves the file holding only the
				// current template name on one line.
				File.Delete(path);
			}
			StreamWriter streamWriter = My.MyProject.Computer.FileSystem.OpenTextFileWriter(text, Append: true);
			streamWriter.WriteLine(ComboBox2.Text);
			streamWriter.Close();
			// The file above sits in the application directory, but the template is loaded
			// relative to the current working directory, and the two can differ.
			ReportViewer1.LocalReport.ReportPath = Environment.CurrentDirectory + "\\Templates\\Reports\\BillWiseStatement\\" + ComboBox2.Text + ".rdlc";
			ReportViewer1.RefreshReport();
			Panel5.Visible = false;
			Panel11.Visible = true;
			logopnl.Visible = false;
			ReportViewer1.Visible = true;
			LedgerMainTBLDataGridView.Visible = false;
			BVSettleDataGridView.Visible = false;
			ReportViewer1.Dock = DockStyle.Fill;
		}

		private void AllCheck_CheckedChanged(object sender, EventArgs e)
		{
			if (AllCheck.Checked)
			{
				// With all branches checked, the branch combo is disabled so that its value cannot
				// be changed.
				BranchCombo.Enabled = false;
			}
			else
			{
				BranchCombo.Enabled = true;
			}
		}

		private void Panel1_Paint_1(object sender, PaintEventArgs e)
		{
		}

		private void Timer2_Tick(object sender, EventArgs e)
		{
			// Filters the main form's permission rows to the logged-in user and the 'Statement Of
			// Accounts' entry.
			My.MyProject.Forms.MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" + My.MyProject.Forms.MdiMainFrm.UserLBL.Text + "'and PVoucher ='Statement Of Accounts'";
			// A "Block" value in column 2 of the current permission row closes the form; with no
			// matching row the form stays open.
			if (My.MyProject.Forms.MdiMainFrm.UsrPrmissDataGridView.CurrentRow != null && Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells[2].Value, "Block", TextCompare: false))
			{
				Close();
				System.Data.SqlClient.SqlConnection.ClearAllPools();
			}
			// Disables itself, so the permission check runs only once per enable.
			Timer2.Enabled = false;
		}

		private void logopnl_Click(object sender, EventArgs e)
		{
		}

		private void showtimer_Tick(object sender, EventArgs e)
		{
			Button3.Enabled = true;
			// Runs Button3's click once after the timer interval, enabling the button first so the
			// click is not run against a disabled button.
			Button3_Click(RuntimeHelpers.GetObjectValue(sender), e);
			showtimer.Enabled = false;
		}

		private void FillByEqlLedNameToolStripButton_Click(object sender, EventArgs e)
		{
			try
			{
				LedgerHeadTblTableAdapter.FillByEqlLedName(DordaFenDBDataSet.LedgerHeadTbl, LedNameToolStripTextBox.Text);
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Exception ex2 = ex;
				MessageBox.Show(ex2.Message);
				ProjectData.ClearProjectError();
			}
		}

		private void Button14_Click(object sender, EventArgs e)
		{
			// Button3 stays disabled until showtimer re-enables it.
			Button3.Enabled = false;
			// VCTemp is set to "Ledgers" before the modal LedgerHead dialog opens.
			My.MyProject.Forms.MdiMainFrm.VCTemp.Text = "Ledgers";
			My.MyProject.Forms.LedgerHead.ShowDialog();
		}

		private void PrintBtn_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(ComboBox2.Text, "", TextCompare: false) == 0)
			{
				Interaction.MsgBox("Please select a template, There is a template list in left corner.");
				// The blink starts as a hint, but the method carries on and builds the report path
				// with the empty name.
				BlinkTimer.Enabled = true;
			}
			// Both binding sources are filtered to the selected branch so that the company and
			// report title data match it.
			CompanyTBLBindingSource.Filter = "ComBranch = '" + BranchCombo.Text + "'";
			ReportTittleBindingSource.Filter = "RptBranch = '" + BranchCombo.Text + "'";
			string directoryPath = My.MyProject.Application.Info.DirectoryPath;
			string text = directoryPath + "\\BillWiseStatement.dll";
			string path = text;
			if (File.Exists(path))
			{
				File.Delete(path);
			}
			StreamWriter streamWriter = My.MyProject.Computer.FileSystem.OpenTextFileWriter(text, Append: true);
			streamWriter.WriteLine(ComboBox2.Text);
			streamWriter.Close();
			ReportViewer1.LocalReport.ReportPath = Environment.CurrentDirectory + "\\Templates\\Reports\\BillWiseStatement\\" + ComboBox2.Text + ".rdlc";
			ReportViewer1.RefreshReport();
			// Unlike pvtemplagridbtn, this path also hides Panel9, which CloseBtn shows again.
			Panel9.Visible = false;
			Panel5.Visible = false;
			Panel11.Visible = true;
			logopnl.Visible = false;
			ReportViewer1.Visible = true;
			LedgerMainTBLDataGridView.Visible = false;
			BVSettleDataGridView.Visible = false;
			ReportViewer1.Dock = DockStyle.Fill;
		}

		private void Button5_Click(object sender, EventArgs e)
		{
			ProjectData.ClearProjectError();
			checked
			{
				try
				{
					base.WindowState = FormWindowState.Minimized;
					My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
					// The transaction window is sized 75 by 125 pixels smaller than the main
					// frame, so a 1200 by 800 frame gives 1125 by 675.
					My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
					My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
					My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
					My.MyProject.Forms.MainTransaction2.Show();
					// Column 1 of the current ledger row becomes the window title and column 5 the
					// voucher number; with no current row the exception is swallowed after the
					// window is already shown.
					My.MyProject.Forms.MainTransaction2.TittleHead.Text = Conversions.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[1].Value);
					My.MyProject.Forms.MainTransaction2.TempVcno.Text = Conversions.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[5].Value);
				}
				catch (Exception ex)
				{
					ProjectData.SetProjectError(ex);
					ProjectData.ClearProjectError();
				}
			}
		}

		private void Button13_Click(object sender, EventArgs e)
		{
			My.MyProject.Forms.StatementLockFrm.ShowDialog();
		}

		private void BlinkTimer_Tick(object sender, EventArgs e)
		{
			// Each tick swaps Button2 between black and red; any other starting color goes to
			// black first.
			if (Button2.BackColor == Color.Black)
			{
				Button2.BackColor = Color.Red;
			}
			else
			{
				Button2.BackColor = Color.Black;
			}
		}

		private void ToExcel_Click(object sender, EventArgs e)
		{
			// Exports only the columns currently visible in the ledger grid.
			ExportVisibleColumnsToExcel(LedgerMainTBLDataGridView);
		}

		private void ExportReportToPDF(ReportViewer reportViewer, string outputPath)
		{
			ProjectData.ClearProjectError();
			checked
			{
				try
				{
					Warning[] warnings = null;
					string[] streamids = null;
					string mimeType = "";
					string encoding = "";
					string extension = "pdf";
					// Renders the report as it is currently configured in the viewer, so a path
					// and data must already have been loaded.
					byte[] bytes = reportViewer.LocalReport.Render("PDF", null, out mimeType, out encoding, out extension, out streamids, out warnings);
					// Overwrites any existing file at the path.
					File.WriteAllBytes(outputPath, bytes);
				}
				catch (Exception ex)
				{
					// A rendering or write failure is silent, so the caller can go on with no PDF
					// written.
					ProjectData.SetProjectError(ex);
					Exception ex2 = ex;
					ProjectData.ClearProjectError();
				}
			}
		}

		private void OpenWhatsAppWithFile(string savePath)
		{
			ProjectData.ClearProjectError();
			checked
			{
				try
				{
					// The path goes on the clipboard so that the user can paste it when attaching
					// the file in the messaging app.
					Clipboard.SetText(savePath);
					WebBrowser webBrowser = new WebBrowser();
					string phoneNumber = "973";
					string text = "Hello, please find the attached document for your reference. Kindly review and verify at your convenience.";
					// A WebBrowser that is never shown passes the send URI to the system, and
					// spaces in the message become '+' for the query string.
					webBrowser.Navigate("whatsapp://send?phone=" + phoneNumber + "&text=" + text.Replace(" ", "+"));
				}
				catch (Exception ex)
				{
					ProjectData.SetProjectError(ex);
					Exception ex2 = ex;
					ProjectData.ClearProjectError();
				}
			}
		}

		private void SentWhatsAppLink_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
		{
			string startupPath = Application.StartupPath;
			string path = "Documents";
			string text = Path.Combine(startupPath, path);
			// Builds the folder chain StartupPath\Documents\Rebate Analysis one level at a time
			// before writing into it.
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
			if (Environment.Is64BitOperatingSystem)
			{
				checked
				{
					string text3 = PartyTXT.Text;
					// The file name is the party text followed by both dates in dd-MM-yyyy form
					// joined by " To ", plus the .pdf extension.
					string text4 = StartDate.Value.ToString("dd-MM-yyyy") + " To " + EndDate.Value.ToString("dd-MM-yyyy");
					string text5 = text3 + " " + text4 + ".pdf";
					string text6 = Path.Combine(text2, text5);
					ExportReportToPDF(ReportViewer1, text6);
					// Runs even if the export failed, so the copied path may name a file that does
					// not exist.
					OpenWhatsAppWithFile(text6);
				}
			}
			else
			{
				// On a 32-bit OS no PDF is written and nothing is sent.
				Interaction.MsgBox("This feature is not supported on 32-bit systems.", MsgBoxStyle.Exclamation, "Not Supported");
			}
		}
	}
}
