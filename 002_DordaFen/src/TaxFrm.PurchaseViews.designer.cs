using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
namespace DordaFen
{
	public partial class TaxFrm : Form
	{
		private void DataGridView1_CellContentClick(object sender, DataGridViewCellEventArgs e)
		{
			try
			{
				if (Operators.CompareString(DataGridView1.Columns[e.ColumnIndex].Name, "ViewP", false) == 0)
					PurchaseContextMenu.Show(Control.MousePosition.X, Control.MousePosition.Y);
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Exception ex2 = ex;
				ProjectData.ClearProjectError();
			}
		}

		private void ToolStripMenuItem19_Click(object sender, EventArgs e)
		{
			if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, (object)"Standard Rated Domestic Purchases", false))
			{
				TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" + Conversions.ToString(Conversion.Val((object)0)) + "'";
				TabControl1.SelectedIndex = 2;
				if (Operators.CompareString(MSTmpCombo.Text, "", false) == 0)
				{
					TransactionsTBLDataGridView.Dock = DockStyle.Fill;
					TransactionsTBLDataGridView.Visible = true;
					ReportViewer1.Visible = false;
					TittleLable.Text = Conversions.ToString(DataGridView1.CurrentRow.Cells[0].Value);
					DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
					GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
				}
				else
				{
					ReportViewer1.Dock = DockStyle.Fill;
					ReportViewer1.Visible = true;
					TransactionsTBLDataGridView.Visible = false;
					TittleLable.Text = Conversions.ToString(DataGridView1.CurrentRow.Cells[0].Value);
					DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
					GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
					ShoprintBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
				}
			}
			if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, (object)"Imports Subject To VAT Either Paid At Customs Or Deferred", false))
			{
				TransactionSingleTBLBindingSource.Filter = "MSCustomsDate >= '" + DateTimePicker1.Text + "'and MSCustomsDate <='" + DateTimePicker2.Text + "'and MSVoucherName ='" + PurchaseCombo.Text + "'and MSBranch ='" + BranchCmb.Text + "'and MSTAXCatShortNo ='Imports Subject To VAT Either Paid At Customs Or Deferred'";
				TabControl1.SelectedIndex = 5;
				if (Operators.CompareString(ImportTemplateCmb.Text, "", false) == 0)
				{
					TransactionSingleTBLDataGridView.Dock = DockStyle.Fill;
					TransactionSingleTBLDataGridView.Visible = true;
					ImportTittle.Text = Conversions.ToString(DataGridView1.CurrentRow.Cells[0].Value);
					ImportDateBetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
					ImportGenerateAt.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
				}
			}
			if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, (object)"Imports Subject To VAT Accounted For Through Reverse Charge Mechanism", false))
			{
				TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'";
				TabControl1.SelectedIndex = 2;
				if (Operators.CompareString(MSTmpCombo.Text, "", false) == 0)
				{
					TransactionsTBLDataGridView.Dock = DockStyle.Fill;
					TransactionsTBLDataGridView.Visible = true;
					ReportViewer1.Visible = false;
					TittleLable.Text = Conversions.ToString(DataGridView1.CurrentRow.Cells[0].Value);
					DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
					GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
				}
				else
				{
					ReportViewer1.Dock = DockStyle.Fill;
					ReportViewer1.Visible = true;
					TransactionsTBLDataGridView.Visible = false;
					TittleLable.Text = Conversions.ToString(DataGridView1.CurrentRow.Cells[0].Value);
					DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
					GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
					ShoprintBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
				}
			}
			if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, (object)"Purchases Subject To Domestic Reverse Charge Mechanism", false))
			{
				TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'";
				TabControl1.SelectedIndex = 2;
				if (Operators.CompareString(MSTmpCombo.Text, "", false) == 0)
				{
					TransactionsTBLDataGridView.Dock = DockStyle.Fill;
					TransactionsTBLDataGridView.Visible = true;
					ReportViewer1.Visible = false;
					TittleLable.Text = Conversions.ToString(DataGridView1.CurrentRow.Cells[0].Value);
					DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
					GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
				}
				else
				{
					ReportViewer1.Dock = DockStyle.Fill;
					ReportViewer1.Visible = true;
					TransactionsTBLDataGridView.Visible = false;
					TittleLable.Text = Conversions.ToString(DataGridView1.CurrentRow.Cells[0].Value);
					DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
					GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
					ShoprintBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
				}
			}
			if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, (object)"Zero Rated Purchases", false))
			{
				TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxClass <>'" + ProfitMarginCmb.Text + "'and MTaxClass <>'EXEMPT'and MTaxPer ='" + Conversions.ToString(Conversion.Val((object)0)) + "'";
				TabControl1.SelectedIndex = 2;
				if (Operators.CompareString(MSTmpCombo.Text, "", false) == 0)
				{
					TransactionsTBLDataGridView.Dock = DockStyle.Fill;
					TransactionsTBLDataGridView.Visible = true;
					ReportViewer1.Visible = false;
					TittleLable.Text = Conversions.ToString(DataGridView1.CurrentRow.Cells[0].Value);
					DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
					GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
				}
				else
				{
					ReportViewer1.Dock = DockStyle.Fill;
					ReportViewer1.Visible = true;
					TransactionsTBLDataGridView.Visible = false;
					TittleLable.Text = Conversions.ToString(DataGridView1.CurrentRow.Cells[0].Value);
					DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
					GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
					ShoprintBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
				}
			}
			if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, (object)"Exempt Purchases", false))
			{
				TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'" +
					" AND MDate <= '" + DateTimePicker2.Text + "'" +
					" AND MVoucherName = '" + PurchaseCombo.Text + "'" +
					" AND MBranch = '" + BranchCmb.Text + "'" +
					" AND (MTAXCatShortNo = 'Standard Rated Domestic Purchases' OR MTAXCatShortNo = 'Exempt Purchases')" +
					" AND MTaxClass <> '" + ProfitMarginCmb.Text + "'" +
					" AND MTaxClass = 'EXEMPT'" +
					" AND MTaxPer = 0";
				TabControl1.SelectedIndex = 2;
				if (Operators.CompareString(MSTmpCombo.Text, "", false) == 0)
				{
					TransactionsTBLDataGridView.Dock = DockStyle.Fill;
					TransactionsTBLDataGridView.Visible = true;
					ReportViewer1.Visible = false;
					TittleLable.Text = Conversions.ToString(DataGridView1.CurrentRow.Cells[0].Value);
					DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
					GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
				}
				else
				{
					ReportViewer1.Dock = DockStyle.Fill;
					ReportViewer1.Visible = true;
					TransactionsTBLDataGridView.Visible = false;
					TittleLable.Text = Conversions.ToString(DataGridView1.CurrentRow.Cells[0].Value);
					DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
					GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
					ShoprintBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
				}
			}
			if (!Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, (object)"Purchases From Non Registered Supplier", false))
				return;
			TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text + "'and MBranch ='" + BranchCmb.Text + "'and MTAXCatShortNo ='Purchases From Non Registered Supplier'";
			TabControl1.SelectedIndex = 2;
			if (Operators.CompareString(MSTmpCombo.Text, "", false) == 0)
			{
				TransactionsTBLDataGridView.Dock = DockStyle.Fill;
				TransactionsTBLDataGridView.Visible = true;
				ReportViewer1.Visible = false;
				TittleLable.Text = Conversions.ToString(DataGridView1.CurrentRow.Cells[0].Value);
				DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
				GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
			}
			else
			{
				ReportViewer1.Dock = DockStyle.Fill;
				ReportViewer1.Visible = true;
				TransactionsTBLDataGridView.Visible = false;
				TittleLable.Text = Conversions.ToString(DataGridView1.CurrentRow.Cells[0].Value);
				DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
				GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
				ShoprintBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
			}
		}
	}
}
