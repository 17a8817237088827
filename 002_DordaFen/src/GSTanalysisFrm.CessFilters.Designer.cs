using System;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
	public partial class GSTanalysisFrm : Form
	{
		private static string EscapeFilterValue(string value)
		{
			return (value ?? string.Empty).Replace("'", "''");
		}

		private void igstprtnbtn_Click(object sender, EventArgs e)
		{
			if (CheckBox6.Checked)
			{
				TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + EscapeFilterValue(BranchCmb.Text) + "'and TSVoucherName ='" + EscapeFilterValue(PurchaseRtnCmb.Text) + "'";
			}
			else
			{
				TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + EscapeFilterValue(BranchCmb.Text) + "'and TSVoucherName ='Purchase Return'";
			}
			TaxSummaryTBLDataGridView.Columns[16].Visible = false;
			TaxSummaryTBLDataGridView.Columns[17].Visible = false;
			TaxSummaryTBLDataGridView.Columns[18].Visible = false;
			TaxSummaryTBLDataGridView.Columns[19].Visible = false;
			TaxSummaryTBLDataGridView.Columns[20].Visible = true;
			TaxSummaryTBLDataGridView.Columns[21].Visible = true;
			TaxSummaryTBLDataGridView.Columns[22].Visible = false;
			TaxSummaryTBLDataGridView.Columns[23].Visible = false;
			TaxSummaryTBLDataGridView.Columns[24].Visible = false;
			string Count1 = Conversions.ToString(0);
			int lastGrossRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int grossRow = 0;
			while(grossRow <= lastGrossRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[grossRow].Cells[12].Value));
				grossRow = checked(grossRow + 1);
			}

			grosstotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastDiscountRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int discountRow = 0;
			while(discountRow <= lastDiscountRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[discountRow].Cells[13].Value));
				discountRow = checked(discountRow + 1);
			}

			disccounttotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastTaxableRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int taxableRow = 0;
			while(taxableRow <= lastTaxableRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[taxableRow].Cells[14].Value));
				taxableRow = checked(taxableRow + 1);
			}

			taxabletotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastTaxRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int taxRow = 0;
			while(taxRow <= lastTaxRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[taxRow].Cells[21].Value));
				taxRow = checked(taxRow + 1);
			}

			igst2.Text = Conversions.ToString(Count1);

			totalgst2.Text = Conversions.ToString(0);
			sgst2.Text = Conversions.ToString(0);
			cgst2.Text = Conversions.ToString(0);
			cess2.Text = Conversions.ToString(0);
			string ShowFormat = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";

			grosstotal.Text = string.Format(ShowFormat, Conversions.ToDouble(grosstotal.Text));
			grosstotal.Text = grosstotal.Text.Replace(",", string.Empty);

			disccounttotal.Text = string.Format(ShowFormat, Conversions.ToDouble(disccounttotal.Text));
			disccounttotal.Text = disccounttotal.Text.Replace(",", string.Empty);

			taxabletotal.Text = string.Format(ShowFormat, Conversions.ToDouble(taxabletotal.Text));
			taxabletotal.Text = taxabletotal.Text.Replace(",", string.Empty);

			totalgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(totalgst2.Text));
			totalgst2.Text = totalgst2.Text.Replace(",", string.Empty);

			sgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(sgst2.Text));
			sgst2.Text = sgst2.Text.Replace(",", string.Empty);

			cgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(cgst2.Text));
			cgst2.Text = cgst2.Text.Replace(",", string.Empty);

			igst2.Text = string.Format(ShowFormat, Conversions.ToDouble(igst2.Text));
			igst2.Text = igst2.Text.Replace(",", string.Empty);

			cess2.Text = string.Format(ShowFormat, Conversions.ToDouble(cess2.Text));
			cess2.Text = cess2.Text.Replace(",", string.Empty);

			tittlenote.Text = "I - GST Summary    |    Voucher : Purchase Return    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text;
			logopnl.Visible = false;
		}
		private void salescessbtn_Click(object sender, EventArgs e)
		{
			if (CheckBox6.Checked)
			{
				TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + EscapeFilterValue(BranchCmb.Text) + "'and TSVoucherName ='" + EscapeFilterValue(SalesCmbo.Text) + "'";
			}
			else
			{
				TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + EscapeFilterValue(BranchCmb.Text) + "'and TSVoucherName ='Sales'";
			}
			TaxSummaryTBLDataGridView.Columns[16].Visible = false;
			TaxSummaryTBLDataGridView.Columns[17].Visible = false;
			TaxSummaryTBLDataGridView.Columns[18].Visible = false;
			TaxSummaryTBLDataGridView.Columns[19].Visible = false;
			TaxSummaryTBLDataGridView.Columns[20].Visible = false;
			TaxSummaryTBLDataGridView.Columns[21].Visible = false;
			TaxSummaryTBLDataGridView.Columns[22].Visible = true;
			TaxSummaryTBLDataGridView.Columns[23].Visible = true;
			TaxSummaryTBLDataGridView.Columns[24].Visible = false;
			string Count1 = Conversions.ToString(0);
			int lastGrossRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int grossRow = 0;
			while(grossRow <= lastGrossRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[grossRow].Cells[12].Value));
				grossRow = checked(grossRow + 1);
			}

			grosstotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastDiscountRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int discountRow = 0;
			while(discountRow <= lastDiscountRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[discountRow].Cells[13].Value));
				discountRow = checked(discountRow + 1);
			}

			disccounttotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastTaxableRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int taxableRow = 0;
			while(taxableRow <= lastTaxableRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[taxableRow].Cells[14].Value));
				taxableRow = checked(taxableRow + 1);
			}

			taxabletotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastTaxRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int taxRow = 0;
			while(taxRow <= lastTaxRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[taxRow].Cells[23].Value));
				taxRow = checked(taxRow + 1);
			}

			cess2.Text = Conversions.ToString(Count1);

			totalgst2.Text = Conversions.ToString(0);
			sgst2.Text = Conversions.ToString(0);
			cgst2.Text = Conversions.ToString(0);
			igst2.Text = Conversions.ToString(0);
			string ShowFormat = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";

			grosstotal.Text = string.Format(ShowFormat, Conversions.ToDouble(grosstotal.Text));
			grosstotal.Text = grosstotal.Text.Replace(",", string.Empty);

			disccounttotal.Text = string.Format(ShowFormat, Conversions.ToDouble(disccounttotal.Text));
			disccounttotal.Text = disccounttotal.Text.Replace(",", string.Empty);

			taxabletotal.Text = string.Format(ShowFormat, Conversions.ToDouble(taxabletotal.Text));
			taxabletotal.Text = taxabletotal.Text.Replace(",", string.Empty);

			totalgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(totalgst2.Text));
			totalgst2.Text = totalgst2.Text.Replace(",", string.Empty);

			sgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(sgst2.Text));
			sgst2.Text = sgst2.Text.Replace(",", string.Empty);

			cgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(cgst2.Text));
			cgst2.Text = cgst2.Text.Replace(",", string.Empty);

			igst2.Text = string.Format(ShowFormat, Conversions.ToDouble(igst2.Text));
			igst2.Text = igst2.Text.Replace(",", string.Empty);

			cess2.Text = string.Format(ShowFormat, Conversions.ToDouble(cess2.Text));
			cess2.Text = cess2.Text.Replace(",", string.Empty);

			tittlenote.Text = "Cess - Summary    |    Voucher : Sales    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text;
			logopnl.Visible = false;
		}
		private void srtncessbtn_Click(object sender, EventArgs e)
		{
			if (CheckBox6.Checked)
			{
				TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + EscapeFilterValue(BranchCmb.Text) + "'and TSVoucherName ='" + EscapeFilterValue(SalesRtnCombo.Text) + "'";
			}
			else
			{
				TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + EscapeFilterValue(BranchCmb.Text) + "'and TSVoucherName ='Sales Return'";
			}
			TaxSummaryTBLDataGridView.Columns[16].Visible = false;
			TaxSummaryTBLDataGridView.Columns[17].Visible = false;
			TaxSummaryTBLDataGridView.Columns[18].Visible = false;
			TaxSummaryTBLDataGridView.Columns[19].Visible = false;
			TaxSummaryTBLDataGridView.Columns[20].Visible = false;
			TaxSummaryTBLDataGridView.Columns[21].Visible = false;
			TaxSummaryTBLDataGridView.Columns[22].Visible = true;
			TaxSummaryTBLDataGridView.Columns[23].Visible = true;
			TaxSummaryTBLDataGridView.Columns[24].Visible = false;
			string Count1 = Conversions.ToString(0);
			int lastGrossRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int grossRow = 0;
			while(grossRow <= lastGrossRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[grossRow].Cells[12].Value));
				grossRow = checked(grossRow + 1);
			}

			grosstotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastDiscountRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int discountRow = 0;
			while(discountRow <= lastDiscountRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[discountRow].Cells[13].Value));
				discountRow = checked(discountRow + 1);
			}

			disccounttotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastTaxableRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int taxableRow = 0;
			while(taxableRow <= lastTaxableRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[taxableRow].Cells[14].Value));
				taxableRow = checked(taxableRow + 1);
			}

			taxabletotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastTaxRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int taxRow = 0;
			while(taxRow <= lastTaxRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[taxRow].Cells[23].Value));
				taxRow = checked(taxRow + 1);
			}

			cess2.Text = Conversions.ToString(Count1);

			totalgst2.Text = Conversions.ToString(0);
			sgst2.Text = Conversions.ToString(0);
			cgst2.Text = Conversions.ToString(0);
			igst2.Text = Conversions.ToString(0);
			string ShowFormat = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";

			grosstotal.Text = string.Format(ShowFormat, Conversions.ToDouble(grosstotal.Text));
			grosstotal.Text = grosstotal.Text.Replace(",", string.Empty);

			disccounttotal.Text = string.Format(ShowFormat, Conversions.ToDouble(disccounttotal.Text));
			disccounttotal.Text = disccounttotal.Text.Replace(",", string.Empty);

			taxabletotal.Text = string.Format(ShowFormat, Conversions.ToDouble(taxabletotal.Text));
			taxabletotal.Text = taxabletotal.Text.Replace(",", string.Empty);

			totalgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(totalgst2.Text));
			totalgst2.Text = totalgst2.Text.Replace(",", string.Empty);

			sgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(sgst2.Text));
			sgst2.Text = sgst2.Text.Replace(",", string.Empty);

			cgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(cgst2.Text));
			cgst2.Text = cgst2.Text.Replace(",", string.Empty);

			igst2.Text = string.Format(ShowFormat, Conversions.ToDouble(igst2.Text));
			igst2.Text = igst2.Text.Replace(",", string.Empty);

			cess2.Text = string.Format(ShowFormat, Conversions.ToDouble(cess2.Text));
			cess2.Text = cess2.Text.Replace(",", string.Empty);

			tittlenote.Text = "Cess - Summary    |    Voucher : Sales Return    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text;
			logopnl.Visible = false;
		}
		private void purchasecessbtn_Click(object sender, EventArgs e)
		{
			if (CheckBox6.Checked)
			{
				TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + EscapeFilterValue(BranchCmb.Text) + "'and TSVoucherName ='" + EscapeFilterValue(PurchaseCombo.Text) + "'";
			}
			else
			{
				TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + EscapeFilterValue(BranchCmb.Text) + "'and TSVoucherName ='Purchase'";
			}
			TaxSummaryTBLDataGridView.Columns[16].Visible = false;
			TaxSummaryTBLDataGridView.Columns[17].Visible = false;
			TaxSummaryTBLDataGridView.Columns[18].Visible = false;
			TaxSummaryTBLDataGridView.Columns[19].Visible = false;
			TaxSummaryTBLDataGridView.Columns[20].Visible = false;
			TaxSummaryTBLDataGridView.Columns[21].Visible = false;
			TaxSummaryTBLDataGridView.Columns[22].Visible = true;
			TaxSummaryTBLDataGridView.Columns[23].Visible = true;
			TaxSummaryTBLDataGridView.Columns[24].Visible = false;
			string Count1 = Conversions.ToString(0);
			int lastGrossRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int grossRow = 0;
			while(grossRow <= lastGrossRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[grossRow].Cells[12].Value));
				grossRow = checked(grossRow + 1);
			}

			grosstotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastDiscountRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int discountRow = 0;
			while(discountRow <= lastDiscountRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[discountRow].Cells[13].Value));
				discountRow = checked(discountRow + 1);
			}

			disccounttotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastTaxableRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int taxableRow = 0;
			while(taxableRow <= lastTaxableRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[taxableRow].Cells[14].Value));
				taxableRow = checked(taxableRow + 1);
			}

			taxabletotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastTaxRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int taxRow = 0;
			while(taxRow <= lastTaxRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[taxRow].Cells[23].Value));
				taxRow = checked(taxRow + 1);
			}

			cess2.Text = Conversions.ToString(Count1);

			totalgst2.Text = Conversions.ToString(0);
			sgst2.Text = Conversions.ToString(0);
			cgst2.Text = Conversions.ToString(0);
			igst2.Text = Conversions.ToString(0);
			string ShowFormat = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";

			grosstotal.Text = string.Format(ShowFormat, Conversions.ToDouble(grosstotal.Text));
			grosstotal.Text = grosstotal.Text.Replace(",", string.Empty);

			disccounttotal.Text = string.Format(ShowFormat, Conversions.ToDouble(disccounttotal.Text));
			disccounttotal.Text = disccounttotal.Text.Replace(",", string.Empty);

			taxabletotal.Text = string.Format(ShowFormat, Conversions.ToDouble(taxabletotal.Text));
			taxabletotal.Text = taxabletotal.Text.Replace(",", string.Empty);

			totalgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(totalgst2.Text));
			totalgst2.Text = totalgst2.Text.Replace(",", string.Empty);

			sgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(sgst2.Text));
			sgst2.Text = sgst2.Text.Replace(",", string.Empty);

			cgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(cgst2.Text));
			cgst2.Text = cgst2.Text.Replace(",", string.Empty);

			igst2.Text = string.Format(ShowFormat, Conversions.ToDouble(igst2.Text));
			igst2.Text = igst2.Text.Replace(",", string.Empty);

			cess2.Text = string.Format(ShowFormat, Conversions.ToDouble(cess2.Text));
			cess2.Text = cess2.Text.Replace(",", string.Empty);

			tittlenote.Text = "Cess - Summary    |    Voucher : Purchase    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text;
			logopnl.Visible = false;
		}
		private void prtncessbtn_Click(object sender, EventArgs e)
		{
			if (CheckBox6.Checked)
			{
				TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + EscapeFilterValue(BranchCmb.Text) + "'and TSVoucherName ='" + EscapeFilterValue(PurchaseRtnCmb.Text) + "'";
			}
			else
			{
				TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + EscapeFilterValue(BranchCmb.Text) + "'and TSVoucherName ='Purchase Return'";
			}
			TaxSummaryTBLDataGridView.Columns[16].Visible = false;
			TaxSummaryTBLDataGridView.Columns[17].Visible = false;
			TaxSummaryTBLDataGridView.Columns[18].Visible = false;
			TaxSummaryTBLDataGridView.Columns[19].Visible = false;
			TaxSummaryTBLDataGridView.Columns[20].Visible = false;
			TaxSummaryTBLDataGridView.Columns[21].Visible = false;
			TaxSummaryTBLDataGridView.Columns[22].Visible = true;
			TaxSummaryTBLDataGridView.Columns[23].Visible = true;
			TaxSummaryTBLDataGridView.Columns[24].Visible = false;
			string Count1 = Conversions.ToString(0);
			int lastGrossRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int grossRow = 0;
			while(grossRow <= lastGrossRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[grossRow].Cells[12].Value));
				grossRow = checked(grossRow + 1);
			}

			grosstotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastDiscountRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int discountRow = 0;
			while(discountRow <= lastDiscountRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[discountRow].Cells[13].Value));
				discountRow = checked(discountRow + 1);
			}

			disccounttotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastTaxableRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int taxableRow = 0;
			while(taxableRow <= lastTaxableRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[taxableRow].Cells[14].Value));
				taxableRow = checked(taxableRow + 1);
			}

			taxabletotal.Text = Conversions.ToString(Count1);

			Count1 = Conversions.ToString(0);
			int lastTaxRow = checked(TaxSummaryTBLDataGridView.RowCount - 1);
			int taxRow = 0;
			while(taxRow <= lastTaxRow)
			{
				Count1 = Conversions.ToString(Operators.AddObject(Count1, TaxSummaryTBLDataGridView.Rows[taxRow].Cells[23].Value));
				taxRow = checked(taxRow + 1);
			}

			cess2.Text = Conversions.ToString(Count1);

			totalgst2.Text = Conversions.ToString(0);
			sgst2.Text = Conversions.ToString(0);
			cgst2.Text = Conversions.ToString(0);
			igst2.Text = Conversions.ToString(0);
			string ShowFormat = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";

			grosstotal.Text = string.Format(ShowFormat, Conversions.ToDouble(grosstotal.Text));
			grosstotal.Text = grosstotal.Text.Replace(",", string.Empty);

			disccounttotal.Text = string.Format(ShowFormat, Conversions.ToDouble(disccounttotal.Text));
			disccounttotal.Text = disccounttotal.Text.Replace(",", string.Empty);

			taxabletotal.Text = string.Format(ShowFormat, Conversions.ToDouble(taxabletotal.Text));
			taxabletotal.Text = taxabletotal.Text.Replace(",", string.Empty);

			totalgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(totalgst2.Text));
			totalgst2.Text = totalgst2.Text.Replace(",", string.Empty);

			sgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(sgst2.Text));
			sgst2.Text = sgst2.Text.Replace(",", string.Empty);

			cgst2.Text = string.Format(ShowFormat, Conversions.ToDouble(cgst2.Text));
			cgst2.Text = cgst2.Text.Replace(",", string.Empty);

			igst2.Text = string.Format(ShowFormat, Conversions.ToDouble(igst2.Text));
			igst2.Text = igst2.Text.Replace(",", string.Empty);

			cess2.Text = string.Format(ShowFormat, Conversions.ToDouble(cess2.Text));
			cess2.Text = cess2.Text.Replace(",", string.Empty);

			tittlenote.Text = "Cess - Summary    |    Voucher : Purchase Return    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text;
			logopnl.Visible = false;
		}
		private void ExcelImportBtn_Click(object sender, EventArgs e)
		{
			Interaction.MsgBox(ShortKeyTxt.Text, MsgBoxStyle.OkOnly, null);
		}
		private void TaxSummaryTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
		{
		}

		private void TaxSummaryTBLDataGridView_DoubleClick(object sender, EventArgs e)
		{
			if (TaxSummaryTBLDataGridView.CurrentRow == null)
			{
				return;
			}
			if (Operators.ConditionalCompareObjectEqual(TaxSummaryTBLDataGridView.CurrentRow.Cells[25].Value, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, false))
			{
				My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
				My.MyProject.Forms.MainTransaction2.Width = checked(My.MyProject.Forms.MdiMainFrm.Width - 75);
				My.MyProject.Forms.MainTransaction2.Height = checked(My.MyProject.Forms.MdiMainFrm.Height - 125);
				My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
				My.MyProject.Forms.MainTransaction2.Show();
				My.MyProject.Forms.MainTransaction2.TittleHead.Text = Conversions.ToString(TaxSummaryTBLDataGridView.CurrentRow.Cells[3].Value);
				My.MyProject.Forms.MainTransaction2.TempVcno.Text = Conversions.ToString(TaxSummaryTBLDataGridView.CurrentRow.Cells[7].Value);
			}
			else
			{
				Interaction.MsgBox("Cant Access Other Branches Vouchers", MsgBoxStyle.OkOnly, null);
			}
		}
	}
}
