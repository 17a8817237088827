using System;
using System.ComponentModel;
using System.Data;
using System.Data.SqlClient;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using DordaFen.My;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class ProfitItemWiseTransactionReport : Form
	{
		private static string EscapeFilterValue(string value)
		{
			return value.Replace("'", "''");
		}

		private void Button3_Click(object sender, EventArgs e)
		{
			 pvtittle.Text = VoucherCmb.Text + " Profit Analysis";
            con21.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
            if (con21.State == ConnectionState.Open)
                con21.Close();
            con21.Open();
            cmd21 = con21.CreateCommand();
            cmd21.CommandType = CommandType.Text;
            cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Sales Profit Analysis'";
            cmd21.Parameters.AddWithValue("@PerUserName", MyProject.Forms.MdiMainFrm.UserLBL.Text);
            cmd21.ExecuteNonQuery();
            SqlDataReader d = cmd21.ExecuteReader();
            if (d.Read())
                ViewTxt.Text= d[0].ToString();
            con21.Close();
            if (ViewTxt.Text == "Block")
                Interaction.MsgBox("User permission denied.", MsgBoxStyle.OkOnly, null);
            else
            {
                if (VoucherCmb.Text == "Stock Transfer" & ComboBox1.Text == ComboBox4.Text)
                    Interaction.MsgBox("Error : Same Branch and destination Branch.", MsgBoxStyle.OkOnly);
                else
                {
                    Cursor = Cursors.WaitCursor;
                    generatedatpicker.Value = DateTime.Now;
                    reportgeneratedtime.Value = DateTime.Now;
                    pvtittle.Text = VoucherCmb.Text + " Profit Analysis";
                    Text = VoucherCmb.Text + " Profit Analysis";
                    pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;

                    ReportTittleTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                    ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle);
                    ReportTittleBindingSource.Filter = "RptBranch = '" + EscapeFilterValue(ComboBox1.Text) + "'";
                    ReportTittleDataGridView.CurrentRow.Cells[2].Value = pvtittle.Text;
                    ReportTittleDataGridView.CurrentRow.Cells[3].Value = pvdatebetween.Text;
                    ReportTittleDataGridView.CurrentRow.Cells[4].Value = pvrptgenat.Text;
                    Validate();
                    ReportTittleBindingSource.EndEdit();
                    ReportTittleTableAdapter.Update(DordaFenDBDataSet);
                    TransactionsTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                    TransactionsTBLTableAdapter.FillByMVoucherNameDateRange(DordaFenDBDataSet.TransactionsTBL, VoucherCmb.Text, Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));
                    CompanyTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                    CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL);
                    CompanyTBLBindingSource.Filter = "ComBranch = '" + EscapeFilterValue(ComboBox1.Text) + "'";
                    ReportTittleBindingSource.Filter = "RptBranch = '" + EscapeFilterValue(ComboBox1.Text) + "'";
                    if (!(allbranchcheck.Checked))
                    {
                        if (ConditionCmb.Text == "Default Report")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'";
                            if (VoucherCmb.Text == "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + EscapeFilterValue(ComboBox4.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Mode Of Payment")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MMop ='" + EscapeFilterValue(MOPCmb.Text) + "'";
                            if (VoucherCmb.Text == "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + EscapeFilterValue(ComboBox4.Text) + "'and MMop ='" + EscapeFilterValue(MOPCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Party")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MParty ='" + EscapeFilterValue(PartyCombo.Text) + "'";
                            if (VoucherCmb.Text == "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + EscapeFilterValue(ComboBox4.Text) + "'and MParty ='" + EscapeFilterValue(PartyCombo.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Employee")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MEmployee ='" + EscapeFilterValue(EmployeeCmb.Text) + "'";
                            if (VoucherCmb.Text == "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + EscapeFilterValue(ComboBox4.Text) + "'and MEmployee ='" + EscapeFilterValue(EmployeeCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By User")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MUser ='" + EscapeFilterValue(UserCmb.Text) + "'";
                            if (VoucherCmb.Text == "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + EscapeFilterValue(ComboBox4.Text) + "'and MUser ='" + EscapeFilterValue(UserCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Voucher Status")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MProcessStatus ='" + EscapeFilterValue(StatusCmb.Text) + "'";
                            if (VoucherCmb.Text == "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + EscapeFilterValue(ComboBox4.Text) + "'and MProcessStatus ='" + EscapeFilterValue(StatusCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Item")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MItemCode ='" + EscapeFilterValue(ItemCombo.Text) + "'";
                            if (VoucherCmb.Text == "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + EscapeFilterValue(ComboBox4.Text) + "'and MItemCode ='" + EscapeFilterValue(ItemCombo.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Category")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MCategory ='" + EscapeFilterValue(CategoryCmb.Text) + "'";
                            if (VoucherCmb.Text == "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + EscapeFilterValue(ComboBox4.Text) + "'and MCategory ='" + EscapeFilterValue(CategoryCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Manufacturer")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MManufacturer ='" + EscapeFilterValue(ManufactCmb.Text) + "'";
                            if (VoucherCmb.Text == "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + EscapeFilterValue(ComboBox4.Text) + "'and MManufacturer ='" + EscapeFilterValue(ManufactCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Tax Class")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MTaxClass ='" + EscapeFilterValue(TaxClassCmb.Text) + "'";
                            if (VoucherCmb.Text == "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + EscapeFilterValue(ComboBox4.Text) + "'and MTaxClass ='" + EscapeFilterValue(TaxClassCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Mode Of Item")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MModeOfItem ='" + EscapeFilterValue(Modeofitemcmb.Text) + "'";
                            if (VoucherCmb.Text == "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + EscapeFilterValue(ComboBox4.Text) + "'and MModeOfItem ='" + EscapeFilterValue(Modeofitemcmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Section")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MSection ='" + EscapeFilterValue(SectionCmb.Text) + "'";
                            if (VoucherCmb.Text == "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + EscapeFilterValue(ComboBox4.Text) + "'and MSection ='" + EscapeFilterValue(SectionCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Pricelist")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MPriceList ='" + EscapeFilterValue(PriceListCmb.Text) + "'";
                            if (VoucherCmb.Text == "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + EscapeFilterValue(ComboBox1.Text) + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + EscapeFilterValue(ComboBox4.Text) + "'and MPriceList ='" + EscapeFilterValue(PriceListCmb.Text) + "'";
                        }
                    }
                    ;
                    if (allbranchcheck.Checked)
                    {
                        TransactionsTBLBindingSource.RemoveFilter();
                        if (ConditionCmb.Text == "Default Report")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Mode Of Payment")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MMop ='" + EscapeFilterValue(MOPCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Party")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MParty ='" + EscapeFilterValue(PartyCombo.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Employee")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MEmployee ='" + EscapeFilterValue(EmployeeCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By User")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MUser ='" + EscapeFilterValue(UserCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Voucher Status")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MProcessStatus ='" + EscapeFilterValue(StatusCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Item")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MItemCode ='" + EscapeFilterValue(ItemCombo.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Category")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MCategory ='" + EscapeFilterValue(CategoryCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Manufacturer")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MManufacturer ='" + EscapeFilterValue(ManufactCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Tax Class")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MTaxClass ='" + EscapeFilterValue(TaxClassCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Mode Of Item")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MModeOfItem ='" + EscapeFilterValue(Modeofitemcmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Section")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MSection ='" + EscapeFilterValue(SectionCmb.Text) + "'";
                        }
                        ;
                        if (ConditionCmb.Text == "By Pricelist")
                        {
                            if (VoucherCmb.Text != "Stock Transfer")
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MPriceList ='" + EscapeFilterValue(PriceListCmb.Text) + "'";
                        }
                    }
                }
                pvtittle.Visible = true;
                TransactionsTBLDataGridView.Visible = true;
                ReportViewer1.Visible = false;
                TransactionsTBLDataGridView.Dock = DockStyle.Fill;
                Panel9.Visible = true;
                Panel12.Visible = true;
                Panel3.Visible = false;
                Panel9.Visible = true;
                Panel6.Visible = true;
                logopnl.Visible = false;
                pvdatebetween.Visible = true;
                pvrptgenat.Visible = true;
                string qtySum = Conversions.ToString(0);
                int qtyLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                int qtyRow;
                for (qtyRow = 0; qtyRow <= qtyLastRow; qtyRow = checked(qtyRow + 1))
                    qtySum = Conversions.ToString(Operators.AddObject(qtySum, TransactionsTBLDataGridView.Rows[qtyRow].Cells[27].Value));
                qtytxt.Text = qtySum;
                string sgstSum = Conversions.ToString(0);
                int sgstLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int row = 0; row <= sgstLastRow; row = checked(row + 1))
                    sgstSum = Conversions.ToString(Operators.AddObject(sgstSum, TransactionsTBLDataGridView.Rows[row].Cells[35].Value));
                sgst.Text = sgstSum;
                string cgstSum = Conversions.ToString(0);
                int cgstLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int row = 0; row <= cgstLastRow; row = checked(row + 1))
                    cgstSum = Conversions.ToString(Operators.AddObject(cgstSum, TransactionsTBLDataGridView.Rows[row].Cells[37].Value));
                cgst.Text = cgstSum;
                string igstSum = Conversions.ToString(0);
                int igstLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int row = 0; row <= igstLastRow; row = checked(row + 1))
                    igstSum = Conversions.ToString(Operators.AddObject(igstSum, TransactionsTBLDataGridView.Rows[row].Cells[39].Value));
                igsttxt.Text = igstSum;
                string cessSum = Conversions.ToString(0);
                int cessLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int row = 0; row <= cessLastRow; row = checked(row + 1))
                    cessSum = Conversions.ToString(Operators.AddObject(cessSum, TransactionsTBLDataGridView.Rows[row].Cells[41].Value));
                cesstxt.Text = cessSum;
                string grandTotalSum = Conversions.ToString(0);
                int grandTotalLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int row = 0; row <= grandTotalLastRow; row = checked(row + 1))
                    grandTotalSum = Conversions.ToString(Operators.AddObject(grandTotalSum, TransactionsTBLDataGridView.Rows[row].Cells[42].Value));
                grandtotaltxt.Text = grandTotalSum;
                string discountSum = Conversions.ToString(0);
                int discountLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int row = 0; row <= discountLastRow; row = checked(row + 1))
                    discountSum = Conversions.ToString(Operators.AddObject(discountSum, TransactionsTBLDataGridView.Rows[row].Cells[43].Value));
                discoundtxt.Text = discountSum;
                string taxableSum = Conversions.ToString(0);
                int taxableLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int row = 0; row <= taxableLastRow; row = checked(row + 1))
                    taxableSum = Conversions.ToString(Operators.AddObject(taxableSum, TransactionsTBLDataGridView.Rows[row].Cells[44].Value));
                taxabletxt.Text = taxableSum;
                string taxSum = Conversions.ToString(0);
                int taxLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int row = 0; row <= taxLastRow; row = checked(row + 1))
                    taxSum = Conversions.ToString(Operators.AddObject(taxSum, TransactionsTBLDataGridView.Rows[row].Cells[45].Value));
                taxtxt.Text = taxSum;
                string netSum = Conversions.ToString(0);
                int netLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int row = 0; row <= netLastRow; row = checked(row + 1))
                    netSum = Conversions.ToString(Operators.AddObject(netSum, TransactionsTBLDataGridView.Rows[row].Cells[46].Value));
                netamt.Text = netSum;
                string profitSum = Conversions.ToString(0);
                int profitLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int row = 0; row <= profitLastRow; row = checked(row + 1))
                    profitSum = Conversions.ToString(Operators.AddObject(profitSum, TransactionsTBLDataGridView.Rows[row].Cells[51].Value));
                ProfitTxt.Text = profitSum;
                string nonTaxableSum = Conversions.ToString(0);
                int nonTaxableLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int row = 0; row <= nonTaxableLastRow; row = checked(row + 1))
                    nonTaxableSum = Conversions.ToString(Operators.AddObject(nonTaxableSum, TransactionsTBLDataGridView.Rows[row].Cells[53].Value));
                nontaxabletxt.Text = nonTaxableSum;
                totalgst.Text = Conversions.ToString(Conversion.Val(sgst.Text) + Conversion.Val(cgst.Text) + Conversion.Val(igsttxt.Text) + Conversion.Val(cesstxt.Text));
                string format = "{0:" + MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                grandtotaltxt.Text = string.Format(format, Conversions.ToDouble(grandtotaltxt.Text));
                grandtotaltxt.Text = grandtotaltxt.Text.Replace(",", string.Empty);
                discoundtxt.Text = string.Format(format, Conversions.ToDouble(discoundtxt.Text));
                discoundtxt.Text = discoundtxt.Text.Replace(",", string.Empty);
                taxabletxt.Text = string.Format(format, Conversions.ToDouble(taxabletxt.Text));
                taxabletxt.Text = taxabletxt.Text.Replace(",", string.Empty);
                nontaxabletxt.Text = string.Format(format, Conversions.ToDouble(nontaxabletxt.Text));
                nontaxabletxt.Text = nontaxabletxt.Text.Replace(",", string.Empty);
                taxtxt.Text = string.Format(format, Conversions.ToDouble(taxtxt.Text));
                taxtxt.Text = taxtxt.Text.Replace(",", string.Empty);
                netamt.Text = string.Format(format, Conversions.ToDouble(netamt.Text));
                netamt.Text = netamt.Text.Replace(",", string.Empty);
                sgst.Text = string.Format(format, Conversions.ToDouble(sgst.Text));
                sgst.Text = sgst.Text.Replace(",", string.Empty);
                cgst.Text = string.Format(format, Conversions.ToDouble(cgst.Text));
                cgst.Text = cgst.Text.Replace(",", string.Empty);
                igsttxt.Text = string.Format(format, Conversions.ToDouble(igsttxt.Text));
                igsttxt.Text = igsttxt.Text.Replace(",", string.Empty);
                cesstxt.Text = string.Format(format, Conversions.ToDouble(cesstxt.Text));
                cesstxt.Text = cesstxt.Text.Replace(",", string.Empty);
                totalgst.Text = string.Format(format, Conversions.ToDouble(totalgst.Text));
                totalgst.Text = totalgst.Text.Replace(",", string.Empty);
                qtytxt.Text = string.Format(format, Conversions.ToDouble(qtytxt.Text));
                qtytxt.Text = qtytxt.Text.Replace(",", string.Empty);
                ProfitTxt.Text = string.Format(format, Conversions.ToDouble(ProfitTxt.Text));
                ProfitTxt.Text = ProfitTxt.Text.Replace(",", string.Empty);
                ColumnsBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                if (ProfInclVATBtn.Text == "Enable")
                    ProfInclVATBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                Cursor = Cursors.Default;
            }
		}
	}
}
