/*
 * Event handlers for a bill-wise profit report form. They reload transactions for a voucher name
 * and date range, open the selected voucher in the shared MainTransaction2 form (only for the
 * branch shown in the main frame), and make Label1 blink until a print template is chosen.
 * PrintBtn_Click saves the template name to a file and shows the matching RDLC report.
 * ColumnsBtn_Click shows or hides report grid columns from the current row of
 * CLTraSingleRptDataGridView, so that row must be selected first. The forms reached through
 * My.MyProject.Forms are single shared instances.
 */
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
	public partial class ProfitBillWiseTransactionReport : Form
	{
		private void FillByMSVoucherNameDateRangeToolStripButton_Click(object sender, global::System.EventArgs e)
		{
			try
			{
				// The three filter values go to the adapter as raw toolbar text. Any exception it
				// throws, such as one caused by text it cannot use, is caught and its message
				// shown instead of being rethrown.
				this.TransactionSingleTBLTableAdapter.FillByMSVoucherNameDateRange(this.DordaFenDBDataSet.TransactionSingleTBL, this.MSVoucherNameToolStripTextBox.Text, this.MSDateToolStripTextBox.Text, this.MSDate2ToolStripTextBox.Text);
			}
			catch (global::System.Exception ex)
			{
				ProjectData.SetProjectError(ex);
				global::System.Exception ex2 = ex;
				global::System.Windows.Forms.MessageBox.Show(ex2.Message);
				ProjectData.ClearProjectError();
			}
		}

		private void Panel1_Paint(object sender, global::System.Windows.Forms.PaintEventArgs e)
		{
		}

		private void TransactionSingleTBLDataGridView_CellContentClick(object sender, global::System.Windows.Forms.DataGridViewCellEventArgs e)
		{
		}

		private void TransactionSingleTBLDataGridView_DoubleClick(object sender, global::System.EventArgs e)
		{
			// The check is needed because the voucher form is one shared instance, and the branch
			// below would overwrite its title and voucher number while it is open.
			if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
			{
				Interaction.MsgBox("Please close transaction voucher.");
			}
			else
			{
				// CompareString with false is a binary, case-sensitive compare, so "Main" and
				// "main" count as different branches.
				bool flag = Operators.CompareString(this.ComboBox1.Text, DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, false) == 0;
				checked
				{
					if (flag)
					{
						// With no selected row, the handler returns without any message.
						if (this.TransactionSingleTBLDataGridView.CurrentRow == null)
						{
							return;
						}
						base.WindowState = global::System.Windows.Forms.FormWindowState.Minimized;
						DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
						DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
						DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
						DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
						DordaFen.My.MyProject.Forms.MainTransaction2.Show();
						DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = this.VoucherCmb.Text;
						// This is set after Show, and it copies cell 5 of the selected row into
						// the voucher form as text.
						DordaFen.My.MyProject.Forms.MainTransaction2.TempVcno.Text = Conversions.ToString(this.TransactionSingleTBLDataGridView.CurrentRow.Cells[5].Value);
					}
					else
					{
						Interaction.MsgBox("Cant Access Other Branches Vouchers");
					}
				}
			}
		}

		private void Panel6_Paint(object sender, global::System.Windows.Forms.PaintEventArgs e)
		{
		}

		/// <summary>
		/// Each tick flips Label1, which makes it blink. pvtemplatescmb_SelectedIndexChanged stops
		/// this once a template is picked.
		/// </summary>
		private void Timer2_Tick(object sender, global::System.EventArgs e)
		{
			if (this.Label1.Visible)
			{
				this.Label1.Visible = false;
			}
			else
			{
				this.Label1.Visible = true;
			}
		}

		private void pvtemplatescmb_SelectedIndexChanged(object sender, global::System.EventArgs e)
		{
			// An empty selection leaves the timer running and the label blinking.
			bool flag = Operators.CompareString(this.pvtemplatescmb.Text, "", false) != 0;
			if (flag)
			{
				this.Timer2.Enabled = false;
				this.Label1.Visible = false;
			}
		}

		private void PrintBtn_Click(object sender, global::System.EventArgs e)
		{
			string directoryPath = DordaFen.My.MyProject.Application.Info.DirectoryPath;
			// The template name is stored as a single line in SaleProfitBill.dll in the
			// application folder.
			string text = directoryPath + "\\SaleProfitBill.dll";
			string path = text;
			// The writer below opens in append mode (true). Deleting the file first means only the
			// newest name remains.
			bool flag = global::System.IO.File.Exists(path);
			if (flag)
			{
				global::System.IO.File.Delete(path);
			}
			global::System.IO.StreamWriter streamWriter = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileWriter(text, true);
			streamWriter.WriteLine(this.pvtemplatescmb.Text);
			streamWriter.Close();
			this.Panel9.Visible = false;
			this.Panel3.Visible = true;
			this.Panel12.Visible = false;
			this.TransactionSingleTBLDataGridView.Visible = false;
			this.ReportViewer1.Visible = true;
			this.ReportViewer1.Dock = global::System.Windows.Forms.DockStyle.Fill;
			// The .rdlc is looked up under the current working directory, named exactly as the
			// selected template text.
			this.ReportViewer1.LocalReport.ReportPath = global::System.Environment.CurrentDirectory + "\\Templates\\Reports\\SaleProfitBill\\" + this.pvtemplatescmb.Text + ".rdlc";
			this.ReportViewer1.RefreshReport();
		}

		private void ColumnsBtn_Click(object sender, global::System.EventArgs e)
		{
			// Column n stays visible only if cell n of the settings row holds "SHOW", ignoring
			// case and outer spaces. Example: " show " gives visible. Null, DBNull, "HIDE", a
			// missing cell, or no current row gives hidden, so without a selected settings row
			// every column is hidden.
			int num = checked(this.TransactionSingleTBLDataGridView.Columns.Count - 1);
			int num2 = 0;
			while (true)
			{
				int num3 = num2;
				int num4 = num;
				if (num3 <= num4)
				{
					object obj = null;
					bool flag = this.CLTraSingleRptDataGridView.CurrentRow != null;
					checked
					{
						if (flag)
						{
							// This guards against a settings row with fewer cells than the report
							// grid has columns.
							bool flag2 = num2 < this.CLTraSingleRptDataGridView.CurrentRow.Cells.Count;
							if (flag2)
							{
								obj = RuntimeHelpers.GetObjectValue(this.CLTraSingleRptDataGridView.CurrentRow.Cells[num2].Value);
							}
						}
						bool flag3 = false;
						bool flag4 = obj != null && !Information.IsDBNull(RuntimeHelpers.GetObjectValue(obj));
						if (flag4)
						{
							bool flag5 = Operators.CompareString(obj.ToString().Trim().ToUpper(), "SHOW", false) == 0;
							if (flag5)
							{
								flag3 = true;
							}
						}
						this.TransactionSingleTBLDataGridView.Columns[num2].Visible = flag3;
						num2++;
						continue;
					}
				}
				break;
			}
		}

		private void ColumnBtn_Click(object sender, global::System.EventArgs e)
		{
			// The column chooser opens at this form's top-left corner and height, with the width
			// of TableLayoutPanel1.
			DordaFen.My.MyProject.Forms.BillWiseTransactionShow.Height = this.Height;
			DordaFen.My.MyProject.Forms.BillWiseTransactionShow.Left = this.Left;
			DordaFen.My.MyProject.Forms.BillWiseTransactionShow.Top = this.Top;
			DordaFen.My.MyProject.Forms.BillWiseTransactionShow.Width = this.TableLayoutPanel1.Width;
			DordaFen.My.MyProject.Forms.BillWiseTransactionShow.Show();
		}

		/// <summary>
		/// This does the same as the grid double-click, but skips the check that MainTransaction2
		/// is already open.
		/// </summary>
		private void Button8_Click(object sender, global::System.EventArgs e)
		{
			bool flag = Operators.CompareString(this.ComboBox1.Text, DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, false) == 0;
			checked
			{
				if (flag)
				{
					if (this.TransactionSingleTBLDataGridView.CurrentRow == null)
					{
						return;
					}
					base.WindowState = global::System.Windows.Forms.FormWindowState.Minimized;
					DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
					DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
					DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
					DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
					DordaFen.My.MyProject.Forms.MainTransaction2.Show();
					DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = this.VoucherCmb.Text;
					DordaFen.My.MyProject.Forms.MainTransaction2.TempVcno.Text = Conversions.ToString(this.TransactionSingleTBLDataGridView.CurrentRow.Cells[5].Value);
				}
				else
				{
					Interaction.MsgBox("Cant Access Other Branches Vouchers");
				}
			}
		}

		private void TransactionSingleTBLDataGridView_CellContentClick_1(object sender, global::System.Windows.Forms.DataGridViewCellEventArgs e)
		{
		}

		private void Panel9_Paint(object sender, global::System.Windows.Forms.PaintEventArgs e)
		{
		}

		private void ToExcel_Click(object sender, global::System.EventArgs e)
		{
			// The export runs on the grid as it stands, so the visibility set by ColumnsBtn_Click
			// applies.
			this.ExportVisibleColumnsToExcel(this.TransactionSingleTBLDataGridView);
		}
	}
}
