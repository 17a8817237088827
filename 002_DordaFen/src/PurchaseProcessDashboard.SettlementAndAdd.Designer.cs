using System;
using System.Data;
using System.Data.SqlClient;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen;

public partial class PurchaseProcessDashboard : Form
{
	private void partialdnbtn_Click(object sender, EventArgs e)
	{
		if (Conversion.Val(partialdn.Text) > 0.0)
		{
			TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
			TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(DordaFenDBDataSet.TransactionSingleTBL, "Partially Imported", My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Receipt Note");
			transactionpnl.Visible = true;
			journalpnl.Visible = false;
			transactionpnl.Dock = DockStyle.Fill;
			TittleLBL.BackColor = Color.DarkRed;
			TotalLBL2.BackColor = Color.DarkRed;
			BlankLBL.BackColor = Color.DarkRed;
			Button7.BackColor = Color.DarkRed;
			string text = Conversions.ToString(0);
			checked
			{
				int num = TransactionSingleTBLDataGridView.RowCount - 1;
				for (int i = 0; i <= num; i++)
				{
					text = Conversions.ToString(Operators.AddObject(text, TransactionSingleTBLDataGridView.Rows[i].Cells[5].Value));
				}
				TotalLBL2.Text = text;
				string format = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				TotalLBL2.Text = string.Format(format, Conversions.ToDouble(TotalLBL2.Text));
				TotalLBL2.Text = TotalLBL2.Text.Replace(",", string.Empty);
				TittleLBL.Text = "Partially Pending Goods Received Notes";
			}
		}
		else
		{
			Interaction.MsgBox("There is no data");
		}
	}

	private void FillByLedStatusLedBranchLedVoucherTypeToolStripButton_Click(object sender, EventArgs e)
	{
		try
		{
			LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(DordaFenDBDataSet.LedgerMainTBL, LedStatusToolStripTextBox.Text, LedBranchToolStripTextBox.Text, LedVoucherTypeToolStripTextBox.Text);
		}
		catch (Exception ex)
		{
			ProjectData.SetProjectError(ex);
			Exception ex2 = ex;
			MessageBox.Show(ex2.Message);
			ProjectData.ClearProjectError();
		}
	}

	private void settledview_Click(object sender, EventArgs e)
	{
		if (Conversion.Val(settledcount.Text) > 0.0)
		{
			LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
			LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(DordaFenDBDataSet.LedgerMainTBL, "Settled", My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Purchase");
			transactionpnl.Visible = false;
			journalpnl.Visible = true;
			journalpnl.Dock = DockStyle.Fill;
			jontittle.BackColor = Color.DarkSlateGray;
			jontottal.BackColor = Color.DarkSlateGray;
			Button7.BackColor = Color.DarkSlateGray;
			string text = Conversions.ToString(0);
			checked
			{
				int num = LedgerMainTBLDataGridView.RowCount - 1;
				for (int i = 0; i <= num; i++)
				{
					text = Conversions.ToString(Operators.AddObject(text, LedgerMainTBLDataGridView.Rows[i].Cells[7].Value));
				}
				jontottal.Text = text;
				string format = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				jontottal.Text = string.Format(format, Conversions.ToDouble(jontottal.Text));
				jontottal.Text = jontottal.Text.Replace(",", string.Empty);
				jontittle.Text = "Settled Invoices";
			}
		}
		else
		{
			Interaction.MsgBox("There is no data");
		}
	}

	private void nonsettledview_Click(object sender, EventArgs e)
	{
		if (Conversion.Val(nonsettlecount.Text) > 0.0)
		{
			LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
			LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Purchase");
			transactionpnl.Visible = false;
			journalpnl.Visible = true;
			journalpnl.Dock = DockStyle.Fill;
			jontittle.BackColor = Color.DarkSlateGray;
			jontottal.BackColor = Color.DarkSlateGray;
			Button7.BackColor = Color.DarkSlateGray;
			string text = Conversions.ToString(0);
			checked
			{
				int num = LedgerMainTBLDataGridView.RowCount - 1;
				for (int i = 0; i <= num; i++)
				{
					text = Conversions.ToString(Operators.AddObject(text, LedgerMainTBLDataGridView.Rows[i].Cells[7].Value));
				}
				jontottal.Text = text;
				string format = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				jontottal.Text = string.Format(format, Conversions.ToDouble(jontottal.Text));
				jontottal.Text = jontottal.Text.Replace(",", string.Empty);
				jontittle.Text = "Non Settled Invoices";
			}
		}
		else
		{
			Interaction.MsgBox("There is no data");
		}
	}

	private void FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton_Click(object sender, EventArgs e)
	{
		try
		{
			LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(DordaFenDBDataSet.LedgerMainTBL, LedStatusToolStripTextBox1.Text, LedBranchToolStripTextBox1.Text, LedVoucherTypeToolStripTextBox1.Text, LedDateToolStripTextBox.Text, LedDate2ToolStripTextBox.Text);
		}
		catch (Exception ex)
		{
			ProjectData.SetProjectError(ex);
			Exception ex2 = ex;
			MessageBox.Show(ex2.Message);
			ProjectData.ClearProjectError();
		}
	}

	private void ninetyoneview_Click(object sender, EventArgs e)
	{
		if (Conversion.Val(ninetyoneabove.Text) > 0.0)
		{
			DateTimePicker1.Value = todaypic.Value;
			DateTimePicker2.Value = todaypic.Value;
			DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-50000.0);
			DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-91.0);
			LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
			LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Purchase", Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));
			transactionpnl.Visible = false;
			journalpnl.Visible = true;
			journalpnl.Dock = DockStyle.Fill;
			jontittle.BackColor = Color.Crimson;
			jontottal.BackColor = Color.Crimson;
			Button7.BackColor = Color.Crimson;
			string text = Conversions.ToString(0);
			checked
			{
				int num = LedgerMainTBLDataGridView.RowCount - 1;
				for (int i = 0; i <= num; i++)
				{
					text = Conversions.ToString(Operators.AddObject(text, LedgerMainTBLDataGridView.Rows[i].Cells[7].Value));
				}
				jontottal.Text = text;
				string format = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				jontottal.Text = string.Format(format, Conversions.ToDouble(jontottal.Text));
				jontottal.Text = jontottal.Text.Replace(",", string.Empty);
				jontittle.Text = "Non Settled Invoices - 91 Days Above";
			}
		}
		else
		{
			Interaction.MsgBox("There is no data");
		}
	}

	private void sixtyonebtn_Click(object sender, EventArgs e)
	{
		if (Conversion.Val(sixtyonetoninety.Text) > 0.0)
		{
			DateTimePicker1.Value = todaypic.Value;
			DateTimePicker2.Value = todaypic.Value;
			DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-90.0);
			DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-61.0);
			LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
			LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Purchase", Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));
			transactionpnl.Visible = false;
			journalpnl.Visible = true;
			journalpnl.Dock = DockStyle.Fill;
			jontittle.BackColor = Color.Crimson;
			jontottal.BackColor = Color.Crimson;
			Button7.BackColor = Color.Crimson;
			string text = Conversions.ToString(0);
			checked
			{
				int num = LedgerMainTBLDataGridView.RowCount - 1;
				for (int i = 0; i <= num; i++)
				{
					text = Conversions.ToString(Operators.AddObject(text, LedgerMainTBLDataGridView.Rows[i].Cells[7].Value));
				}
				jontottal.Text = text;
				string format = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				jontottal.Text = string.Format(format, Conversions.ToDouble(jontottal.Text));
				jontottal.Text = jontottal.Text.Replace(",", string.Empty);
				jontittle.Text = "Non Settled Invoices - 61 to 90 Days";
			}
		}
		else
		{
			Interaction.MsgBox("There is no data");
		}
	}

	private void thirtyonebtn_Click(object sender, EventArgs e)
	{
		if (Conversion.Val(thirtyonetosixty.Text) > 0.0)
		{
			DateTimePicker1.Value = todaypic.Value;
			DateTimePicker2.Value = todaypic.Value;
			DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-60.0);
			DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-31.0);
			LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
			LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Purchase", Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));
			transactionpnl.Visible = false;
			journalpnl.Visible = true;
			journalpnl.Dock = DockStyle.Fill;
			jontittle.BackColor = Color.Crimson;
			jontottal.BackColor = Color.Crimson;
			Button7.BackColor = Color.Crimson;
			string text = Conversions.ToString(0);
			checked
			{
				int num = LedgerMainTBLDataGridView.RowCount - 1;
				for (int i = 0; i <= num; i++)
				{
					text = Conversions.ToString(Operators.AddObject(text, LedgerMainTBLDataGridView.Rows[i].Cells[7].Value));
				}
				jontottal.Text = text;
				string format = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				jontottal.Text = string.Format(format, Conversions.ToDouble(jontottal.Text));
				jontottal.Text = jontottal.Text.Replace(",", string.Empty);
				jontittle.Text = "Non Settled Invoices - 31 to 60 Days";
			}
		}
		else
		{
			Interaction.MsgBox("There is no data");
		}
	}

	private void zerobtn_Click(object sender, EventArgs e)
	{
		if (Conversion.Val(zerotothirty.Text) > 0.0)
		{
			DateTimePicker1.Value = todaypic.Value;
			DateTimePicker2.Value = todaypic.Value;
			DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-30.0);
			DateTimePicker2.Value = DateTimePicker2.Value.AddDays(0.0);
			LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
			LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Purchase", Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));
			transactionpnl.Visible = false;
			journalpnl.Visible = true;
			journalpnl.Dock = DockStyle.Fill;
			jontittle.BackColor = Color.Crimson;
			jontottal.BackColor = Color.Crimson;
			Button7.BackColor = Color.Crimson;
			string text = Conversions.ToString(0);
			checked
			{
				int num = LedgerMainTBLDataGridView.RowCount - 1;
				for (int i = 0; i <= num; i++)
				{
					text = Conversions.ToString(Operators.AddObject(text, LedgerMainTBLDataGridView.Rows[i].Cells[7].Value));
				}
				jontottal.Text = text;
				string format = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				jontottal.Text = string.Format(format, Conversions.ToDouble(jontottal.Text));
				jontottal.Text = jontottal.Text.Replace(",", string.Empty);
				jontittle.Text = "Non Settled Invoices - 0 to 30 Days";
			}
		}
		else
		{
			Interaction.MsgBox("There is no data");
		}
	}

	private void FillByMVoucherNameMPartyMInvNoMBranchToolStripButton_Click(object sender, EventArgs e)
	{
		try
		{
			TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMInvNoMBranch(DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox.Text, MPartyToolStripTextBox.Text, Conversions.ToInteger(MInvNoToolStripTextBox.Text), MBranchToolStripTextBox.Text);
		}
		catch (Exception ex)
		{
			ProjectData.SetProjectError(ex);
			Exception ex2 = ex;
			MessageBox.Show(ex2.Message);
			ProjectData.ClearProjectError();
		}
	}

	private void TransactionSingleTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
	{
	}

	private void TransactionSingleTBLDataGridView_CellEnter(object sender, DataGridViewCellEventArgs e)
	{
		ProjectData.ClearProjectError();
		checked
		{
			try
			{
				TransactionsTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
				TransactionsTBLTableAdapter.FillByMVoucherNameMInvNoMBranch(DordaFenDBDataSet.TransactionsTBL, Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[2].Value), (int?)TransactionSingleTBLDataGridView.CurrentRow.Cells[3].Value, My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				ProjectData.ClearProjectError();
			}
		}
	}

	private void Button7_Click(object sender, EventArgs e)
	{
		Close();
	}

	private void Timer1_Tick(object sender, EventArgs e)
	{
		CalcBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
		Timer1.Enabled = false;
	}

	private void TotalLBL_Click(object sender, EventArgs e)
	{
	}

	private void salesorderadd_Click(object sender, EventArgs e)
	{
		if (My.MyProject.Forms.MainTransaction2.Visible)
		{
			Interaction.MsgBox("Please Close The Opened Voucher.");
			return;
		}
		Cursor = Cursors.WaitCursor;
		My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
		checked
		{
			My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
			My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
			My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
			My.MyProject.Forms.MainTransaction2.Show();
			My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Purchase Order";
			Cursor = Cursors.Default;
		}
	}

	private void dnadd_Click(object sender, EventArgs e)
	{
		if (My.MyProject.Forms.MainTransaction2.Visible)
		{
			Interaction.MsgBox("Please Close The Opened Voucher.");
			return;
		}
		Cursor = Cursors.WaitCursor;
		My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
		checked
		{
			My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
			My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
			My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
			My.MyProject.Forms.MainTransaction2.Show();
			My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Receipt Note";
			Cursor = Cursors.Default;
		}
	}

	private void invoiceadd_Click(object sender, EventArgs e)
	{
		if (My.MyProject.Forms.MainTransaction2.Visible)
		{
			Interaction.MsgBox("Please Close The Opened Voucher.");
			return;
		}
		Cursor = Cursors.WaitCursor;
		My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
		checked
		{
			My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
			My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
			My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
			My.MyProject.Forms.MainTransaction2.Show();
			My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Purchase";
			Cursor = Cursors.Default;
		}
	}

	private void addreceipt_Click(object sender, EventArgs e)
	{
		if (My.MyProject.Forms.RecPayFrm.Visible)
		{
			Interaction.MsgBox("Please Close The Opened Voucher.");
			return;
		}
		Cursor = Cursors.WaitCursor;
		My.MyProject.Forms.RecPayFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
		My.MyProject.Forms.RecPayFrm.Show();
		My.MyProject.Forms.RecPayFrm.TittleHead.Text = "Payment";
		Cursor = Cursors.Default;
	}

	private void TransactionSingleTBLDataGridView_DoubleClick(object sender, EventArgs e)
	{
		checked
		{
			if (TransactionSingleTBLDataGridView.RowCount != (int)Conversion.Val("0"))
			{
				My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
				My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
				My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
				My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
				My.MyProject.Forms.MainTransaction2.Show();
				My.MyProject.Forms.MainTransaction2.TittleHead.Text = Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[2].Value);
				My.MyProject.Forms.MainTransaction2.TempVcno.Text = Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[3].Value);
			}
		}
	}

	private void TransactionsTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
	{
	}

	private void TransactionsTBLDataGridView_DoubleClick(object sender, EventArgs e)
	{
		checked
		{
			if (TransactionSingleTBLDataGridView.RowCount != (int)Conversion.Val("0"))
			{
				My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
				My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
				My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
				My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
				My.MyProject.Forms.MainTransaction2.Show();
				My.MyProject.Forms.MainTransaction2.TittleHead.Text = Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[2].Value);
				My.MyProject.Forms.MainTransaction2.TempVcno.Text = Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[3].Value);
			}
		}
	}

	private void PictureBox1_Click(object sender, EventArgs e)
	{
	}

	private void LedgerMainTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
	{
	}

	private void LedgerMainTBLDataGridView_DoubleClick(object sender, EventArgs e)
	{
		con21.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
		if (con21.State == ConnectionState.Open)
		{
			con21.Close();
		}
		con21.Open();
		cmd21 = con21.CreateCommand();
		cmd21.CommandType = CommandType.Text;
		cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Statement Of Accounts'";
		cmd21.Parameters.AddWithValue("@PerUserName", My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
		cmd21.ExecuteNonQuery();
		string left = default(string);
		SqlDataReader sqlDataReader = cmd21.ExecuteReader();
		if (sqlDataReader.Read())
		{
			left = sqlDataReader[0].ToString();
		}
		con21.Close();
		if (Operators.CompareString(left, "Block", TextCompare: false) == 0)
		{
			Interaction.MsgBox("User permission denied.");
		}
		else if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.PackageLBL.Text, "POS", TextCompare: false) == 0)
		{
			Interaction.MsgBox("For accessing this feature, Required to upgrade your package.");
			Close();
		}
		else
		{
			My.MyProject.Forms.StatementOfAccSelectorFRm.MdiParent = My.MyProject.Forms.MdiMainFrm;
			My.MyProject.Forms.StatementOfAccSelectorFRm.Show();
			My.MyProject.Forms.StatementOfAccSelectorFRm.LrdSrchTxt.Text = Conversions.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[3].Value);
		}
	}

	private void FillByMVoucherNameMInvNoMBranchToolStripButton_Click(object sender, EventArgs e)
	{
		try
		{
			TransactionsTBLTableAdapter.FillByMVoucherNameMInvNoMBranch(DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox1.Text, Conversions.ToInteger(MInvNoToolStripTextBox1.Text), MBranchToolStripTextBox1.Text);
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
