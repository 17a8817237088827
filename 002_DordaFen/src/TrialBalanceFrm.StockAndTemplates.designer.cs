using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Data;
using System.Data.SqlClient;
using System.Resources;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
	public partial class TrialBalanceFrm : System.Windows.Forms.Form
	{
		private void ViewReport_Click(object sender, EventArgs e)
		{
			Cursor = Cursors.WaitCursor;
			OpeningstkLastDate.Value = StartDate.Value.AddDays(-1);
			ProjectData.ClearProjectError();

			try
			{
				int i = AccTBtblDataGridView.Rows.Count - 2;
				for (int j = 0; j <= i; j++)
					AccTBtblDataGridView.Rows.RemoveAt(0);

				OpeningStockBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
				CompanyTBLBindingSource.Filter = "ComBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
				ReportTittleBindingSource.Filter = "RptBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";

				RptTittleTextBox.Text = HedderLabel.Text;
				RptDateFrmAndToTextBox.Text = StartDate.Text + " To " + EndDate.Text;
				RptBranchTextBox.Text = My.MyProject.Forms.MdiMainFrm.branchlbl.Text;

				Validate();
				ReportTittleBindingSource.EndEdit();
				ReportTittleTableAdapter.Update(DordaFenDBDataSet);
				PictureBox1.Visible = false;
				ReportViewer1.Visible = false;
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				OpeningStockBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
				CompanyTBLBindingSource.Filter = "ComBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
				ReportTittleBindingSource.Filter = "RptBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";

				RptTittleTextBox.Text = HedderLabel.Text;
				RptDateFrmAndToTextBox.Text = StartDate.Text + " To " + EndDate.Text;
				RptBranchTextBox.Text = My.MyProject.Forms.MdiMainFrm.branchlbl.Text;

				Validate();
				ReportTittleBindingSource.EndEdit();
				ReportTittleTableAdapter.Update(DordaFenDBDataSet);
				PictureBox1.Visible = false;
				ReportViewer1.Visible = false;
				ProjectData.ClearProjectError();
			}
		}

		private void Button1_Click_1(object sender, EventArgs e)
		{
		}

		private void MoreTemplate_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
		{
			ContextMenuStrip1.Show(Cursor.Position.X, Cursor.Position.Y);
		}

		private void Button4_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(TemplateCmb.Text, "", false) == 0)
			{
				Interaction.MsgBox("Please select a template");
				return;
			}

			ReportViewer1.LocalReport.ReportPath = System.Environment.CurrentDirectory + @"\Templates\Reports\AccountsReport\" + TemplateCmb.Text + ".rdlc";
			ReportViewer1.RefreshReport();
			ReportViewer1.Visible = true;
		}

		private void Timer1_Tick(object sender, EventArgs e)
		{
			My.MyProject.Forms.MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" + My.MyProject.Forms.MdiMainFrm.UserLBL.Text + @"'and PVoucher ='" + HedderLabel.Text + "'";

			if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.PackageLBL.Text, "POS", false) == 0)
			{
				Timer1.Enabled = false;
				Interaction.MsgBox("For accessing this feature, Required to upgrade your package.");
				Close();
			}
			else if (Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells[2].Value, "Block", false))
			{
				Timer1.Enabled = false;
				Close();
			}

			if (Timer1.Enabled == true)
				Timer1.Enabled = false;
		}

		private void OpeningStockBtn_Click(object sender, EventArgs e)
		{
			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;
			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr1 = default;
			SqlDataReader dr_read1 = cmd.ExecuteReader();

			if (dr_read1.Read())
				dr1 = dr_read1[0].ToString();

			con.Close();
			SalesAmtTxt.Text = Conversion.Val(dr1).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales Return' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr2 = default;
			SqlDataReader dr_read2 = cmd.ExecuteReader();

			if (dr_read2.Read())
				dr2 = dr_read2[0].ToString();

			con.Close();
			SalesRtnTxt.Text = Conversion.Val(dr2).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr3 = default;
			SqlDataReader dr_read3 = cmd.ExecuteReader();

			if (dr_read3.Read())
				dr3 = dr_read3[0].ToString();

			con.Close();
			PurchaseTot.Text = Conversion.Val(dr3).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Opening Stock' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr4 = default;
			SqlDataReader dr_read4 = cmd.ExecuteReader();

			if (dr_read4.Read())
				dr4 = dr_read4[0].ToString();

			con.Close();
			OpeningStkTxt.Text = Conversion.Val(dr4).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment IN' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr5 = default;
			SqlDataReader dr_read5 = cmd.ExecuteReader();

			if (dr_read5.Read())
				dr5 = dr_read5[0].ToString();

			con.Close();
			StockInTxt.Text = Conversion.Val(dr5).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase Return' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr6 = default;
			SqlDataReader dr_read6 = cmd.ExecuteReader();

			if (dr_read6.Read())
				dr6 = dr_read6[0].ToString();

			con.Close();
			PurchasertnTxt.Text = Conversion.Val(dr6).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment OUT' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr7 = default;
			SqlDataReader dr_read7 = cmd.ExecuteReader();

			if (dr_read7.Read())
				dr7 = dr_read7[0].ToString();

			con.Close();
			StockOutTxt.Text = Conversion.Val(dr7).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Receipt Note' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr8 = default;
			SqlDataReader dr_read8 = cmd.ExecuteReader();

			if (dr_read8.Read())
				dr8 = dr_read8[0].ToString();

			con.Close();
			ReceiptNotes.Text = Conversion.Val(dr8).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Job Card' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr9 = default;
			SqlDataReader dr_read9 = cmd.ExecuteReader();

			if (dr_read9.Read())
				dr9 = dr_read9[0].ToString();

			con.Close();
			JobCardsTxt.Text = Conversion.Val(dr9).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Delivery Note' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr10 = default;
			SqlDataReader dr_read10 = cmd.ExecuteReader();

			if (dr_read10.Read())
				dr10 = dr_read10[0].ToString();

			con.Close();
			DeliveryNoteTxt.Text = Conversion.Val(dr10).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch = @Branch and MTransactionBranch <> @Branch and MVoucherType = 'Stock Transfer' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr11 = default;
			SqlDataReader dr_read11 = cmd.ExecuteReader();

			if (dr_read11.Read())
				dr11 = dr_read11[0].ToString();

			con.Close();
			StockTransferInTxt.Text = Conversion.Val(dr11).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch <> @Branch and MTransactionBranch = @Branch and MVoucherType = 'Stock Transfer' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr12 = default;
			SqlDataReader dr_read12 = cmd.ExecuteReader();

			if (dr_read12.Read())
				dr12 = dr_read12[0].ToString();

			con.Close();
			StoTranOutTxt.Text = Conversion.Val(dr12).ToString();

			//'''''''''''''''''''''''''''' TOTAL STOCK CALCULATION''''''''''''''''''''''''''''''''''''''''''''''''

			TotStkinVal.Text = (Conversion.Val(PurchaseTot.Text) + Conversion.Val(SalesRtnTxt.Text) + Conversion.Val(OpeningStkTxt.Text) + Conversion.Val(StockInTxt.Text) + Conversion.Val(ReceiptNotes.Text) + Conversion.Val(StockTransferInTxt.Text)).ToString();
			TotStockoutVal.Text = (Conversion.Val(SalesAmtTxt.Text) + Conversion.Val(PurchasertnTxt.Text) + Conversion.Val(StockOutTxt.Text) + Conversion.Val(JobCardsTxt.Text) + Conversion.Val(DeliveryNoteTxt.Text) + Conversion.Val(StoTranOutTxt.Text)).ToString();
			StkValTot.Text = (Conversion.Val(TotStkinVal.Text) - Conversion.Val(TotStockoutVal.Text)).ToString();
			OpeningStk.Text = StkValTot.Text;
			ClosingStkBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
		}

		private void ClosingStkBtn_Click(object sender, EventArgs e)
		{
			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr1 = default;
			SqlDataReader dr_read1 = cmd.ExecuteReader();

			if (dr_read1.Read())
				dr1 = dr_read1[0].ToString();

			con.Close();
			SalesAmtTxt.Text = Conversion.Val(dr1).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales Return' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr2 = default;
			SqlDataReader dr_read2 = cmd.ExecuteReader();

			if (dr_read2.Read())
				dr2 = dr_read2[0].ToString();

			con.Close();
			SalesRtnTxt.Text = Conversion.Val(dr2).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr3 = default;
			SqlDataReader dr_read3 = cmd.ExecuteReader();

			if (dr_read3.Read())
				dr3 = dr_read3[0].ToString();

			con.Close();
			PurchaseTot.Text = Conversion.Val(dr3).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Opening Stock' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr4 = default;
			SqlDataReader dr_read4 = cmd.ExecuteReader();

			if (dr_read4.Read())
				dr4 = dr_read4[0].ToString();

			con.Close();
			OpeningStkTxt.Text = Conversion.Val(dr4).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment IN' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr5 = default;
			SqlDataReader dr_read5 = cmd.ExecuteReader();

			if (dr_read5.Read())
				dr5 = dr_read5[0].ToString();

			con.Close();
			StockInTxt.Text = Conversion.Val(dr5).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase Return' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr6 = default;
			SqlDataReader dr_read6 = cmd.ExecuteReader();

			if (dr_read6.Read())
				dr6 = dr_read6[0].ToString();

			con.Close();
			PurchasertnTxt.Text = Conversion.Val(dr6).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment OUT' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr7 = default;
			SqlDataReader dr_read7 = cmd.ExecuteReader();

			if (dr_read7.Read())
				dr7 = dr_read7[0].ToString();

			con.Close();
			StockOutTxt.Text = Conversion.Val(dr7).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Receipt Note' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr8 = default;
			SqlDataReader dr_read8 = cmd.ExecuteReader();

			if (dr_read8.Read())
				dr8 = dr_read8[0].ToString();

			con.Close();
			ReceiptNotes.Text = Conversion.Val(dr8).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Job Card' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr9 = default;
			SqlDataReader dr_read9 = cmd.ExecuteReader();

			if (dr_read9.Read())
				dr9 = dr_read9[0].ToString();

			con.Close();
			JobCardsTxt.Text = Conversion.Val(dr9).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Delivery Note' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr10 = default;
			SqlDataReader dr_read10 = cmd.ExecuteReader();

			if (dr_read10.Read())
				dr10 = dr_read10[0].ToString();

			con.Close();
			DeliveryNoteTxt.Text = Conversion.Val(dr10).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch = @Branch and MTransactionBranch <> @Branch and MVoucherType = 'Stock Transfer' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr11 = default;
			SqlDataReader dr_read11 = cmd.ExecuteReader();

			if (dr_read11.Read())
				dr11 = dr_read11[0].ToString();

			con.Close();
			StockTransferInTxt.Text = Conversion.Val(dr11).ToString();

			if (con.State == ConnectionState.Open == true)
				con.Close();
			con.Open();

			cmd = con.CreateCommand();
			cmd.CommandType = CommandType.Text;

			cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch <> @Branch and MTransactionBranch = @Branch and MVoucherType = 'Stock Transfer' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "'";
			cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
			cmd.ExecuteNonQuery();
			string dr12 = default;
			SqlDataReader dr_read12 = cmd.ExecuteReader();

			if (dr_read12.Read())
				dr12 = dr_read12[0].ToString();

			con.Close();
			StoTranOutTxt.Text = Conversion.Val(dr12).ToString();

			//'''''''''''''''''''''''''''' TOTAL STOCK CALCULATION''''''''''''''''''''''''''''''''''''''''''''''''

			TotStkinVal.Text = (Conversion.Val(PurchaseTot.Text) + Conversion.Val(SalesRtnTxt.Text) + Conversion.Val(OpeningStkTxt.Text) + Conversion.Val(StockInTxt.Text) + Conversion.Val(ReceiptNotes.Text) + Conversion.Val(StockTransferInTxt.Text)).ToString();
			TotStockoutVal.Text = (Conversion.Val(SalesAmtTxt.Text) + Conversion.Val(PurchasertnTxt.Text) + Conversion.Val(StockOutTxt.Text) + Conversion.Val(JobCardsTxt.Text) + Conversion.Val(DeliveryNoteTxt.Text) + Conversion.Val(StoTranOutTxt.Text)).ToString();
			StkValTot.Text = (Conversion.Val(TotStkinVal.Text) - Conversion.Val(TotStockoutVal.Text)).ToString();

			ClosingStk.Text = StkValTot.Text;

			if (RadioButton1.Checked == true)
				TBBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);

			if (RadioButton2.Checked == true)
				PLBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);

			if (RadioButton3.Checked == true)
				Bsheet_Click(RuntimeHelpers.GetObjectValue(sender), e);
		}

		private void ImportTemplatesFromFileToolStripMenuItem_Click(object sender, EventArgs e)
		{
			My.MyProject.Forms.TemplateImportFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
			My.MyProject.Forms.TemplateImportFrm.Show();
			My.MyProject.Forms.TemplateImportFrm.linkhead.Text = "AccReport";
			Close();
		}
	}
}
