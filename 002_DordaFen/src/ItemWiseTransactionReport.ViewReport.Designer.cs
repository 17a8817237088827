using DordaFen.My;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Data;
using System.Data.SqlClient;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
	public partial class ItemWiseTransactionReport : Form
	{
        private void Button3_Click(object sender, EventArgs e)
        {
            pvtittle.Text = VoucherCmb.Text + " Report";
            con21.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
            if (con21.State == ConnectionState.Open) con21.Close();
            con21.Open();
            cmd21 = con21.CreateCommand();
            cmd21.CommandType = CommandType.Text;
            cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @userName and PVoucher = @voucher";
            cmd21.Parameters.AddWithValue("@userName", MyProject.Forms.MdiMainFrm.UserLBL.Text);
            cmd21.Parameters.AddWithValue("@voucher", pvtittle.Text);
            cmd21.ExecuteNonQuery();
            SqlDataReader d = cmd21.ExecuteReader();
            if (d.Read()) ViewTxt.Text = d[0].ToString();
            con21.Close();
            if (Operators.CompareString(ViewTxt.Text, "Block", false) == 0) // Check wether View report permission
            {
                Interaction.MsgBox("User permission denied.", MsgBoxStyle.OkOnly, null);
            }
            else // View record
            {
                TransactionsTBLDataGridView.Visible = true;
                ReportViewer1.Visible = false;
                TransactionsTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill;
                Panel3.Visible = false;
                Panel9.Visible = true;
                Panel12.Visible = true;

                if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0 & (Operators.CompareString(ComboBox1.Text, ComboBox4.Text, false) == 0))
                {
                    Interaction.MsgBox("Error : Same Branch and destination Branch.", MsgBoxStyle.OkOnly, null);
                }
                else
                {
                    Cursor = Cursors.WaitCursor;
                    generatedatpicker.Value = DateTime.Now;
                    reportgeneratedtime.Value = DateTime.Now;
                    pvtittle.Text = VoucherCmb.Text + " Report";
                    Text = VoucherCmb.Text + " Report Item Wise";
                    pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "";
                    pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                    conRT.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                    if (conRT.State == ConnectionState.Open) conRT.Close();
                    conRT.Open();
                    cmdRT = conRT.CreateCommand();
                    cmdRT.CommandType = CommandType.Text;
                    cmdRT.CommandText = "Update ReportTittle SET RptTittle = @value where RptBranch = @branch";
                    cmdRT.Parameters.AddWithValue("@value", pvtittle.Text);
                    cmdRT.Parameters.AddWithValue("@branch", ComboBox1.Text);
                    cmdRT.ExecuteNonQuery();
                    conRT.Close();

                    conRT.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                    if (conRT.State == ConnectionState.Open) conRT.Close();
                    conRT.Open();
                    cmdRT = conRT.CreateCommand();
                    cmdRT.CommandType = CommandType.Text;
                    cmdRT.CommandText = "Update ReportTittle SET RptDateFrmAndTo = @value where RptBranch = @branch";
                    cmdRT.Parameters.AddWithValue("@value", pvdatebetween.Text);
                    cmdRT.Parameters.AddWithValue("@branch", ComboBox1.Text);
                    cmdRT.ExecuteNonQuery();
                    conRT.Close();

                    conRT.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                    if (conRT.State == ConnectionState.Open) conRT.Close();
                    conRT.Open();
                    cmdRT = conRT.CreateCommand();
                    cmdRT.CommandType = CommandType.Text;
                    cmdRT.CommandText = "Update ReportTittle SET ReportGeneratedAt = @value where RptBranch = @branch";
                    cmdRT.Parameters.AddWithValue("@value", pvrptgenat.Text);
                    cmdRT.Parameters.AddWithValue("@branch", ComboBox1.Text);
                    cmdRT.ExecuteNonQuery();
                    conRT.Close();

                    conRT.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                    if (conRT.State == ConnectionState.Open) conRT.Close();
                    conRT.Open();
                    cmdRT = conRT.CreateCommand();
                    cmdRT.CommandType = CommandType.Text;
                    cmdRT.CommandText = "Update ReportTittle SET OpeningBalance = '0' where RptBranch = @branch";
                    cmdRT.Parameters.AddWithValue("@branch", ComboBox1.Text);
                    cmdRT.ExecuteNonQuery();
                    conRT.Close();

                    ReportTittleTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                    ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle);
                    TransactionsTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                    TransactionsTBLTableAdapter.FillByMVoucherNameDateRange(DordaFenDBDataSet.TransactionsTBL, VoucherCmb.Text, Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));
                    CompanyTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                    CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL);

                    CompanyTBLBindingSource.Filter = "ComBranch = '" + ComboBox1.Text.Replace("'", "''") + "'";
                    ReportTittleBindingSource.Filter = "RptBranch = '" + ComboBox1.Text.Replace("'", "''") + "'";
                    if (allbranchcheck.Checked == false)
                    {
                        if (Operators.CompareString(ConditionCmb.Text, "Default Report", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'";
                            }
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'";
                            }
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Mode Of Payment", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MMop ='" + MOPCmb.Text.Replace("'", "''") + "'";
                            }
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MMop ='" + MOPCmb.Text.Replace("'", "''") + "'";
                            }
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Party", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MParty ='" + PartyCombo.Text.Replace("'", "''") + "'";
                            }
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MParty ='" + PartyCombo.Text.Replace("'", "''") + "'";
                            }
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Employee", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MEmployee ='" + EmployeeCmb.Text.Replace("'", "''") + "'";
                            }
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MEmployee ='" + EmployeeCmb.Text.Replace("'", "''") + "'";
                            }
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By User", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MUser ='" + UserCmb.Text.Replace("'", "''") + "'";
                            }
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MUser ='" + UserCmb.Text.Replace("'", "''") + "'";
                            }
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Voucher Status", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MProcessStatus ='" + StatusCmb.Text.Replace("'", "''") + "'";
                            }
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MProcessStatus ='" + StatusCmb.Text.Replace("'", "''") + "'";
                            }
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Item", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MItemCode ='" + ItemCombo.Text.Replace("'", "''") + "'";
                            }
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MItemCode ='" + ItemCombo.Text.Replace("'", "''") + "'";
                            }
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Category", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MCategory ='" + CategoryCmb.Text.Replace("'", "''") + "'";
                            }
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MCategory ='" + CategoryCmb.Text.Replace("'", "''") + "'";
                            }
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Manufacturer", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MManufacturer ='" + ManufactCmb.Text.Replace("'", "''") + "'";
                            }
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MManufacturer ='" + ManufactCmb.Text.Replace("'", "''") + "'";
                            }
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Tax Class", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MTaxClass ='" + TaxClassCmb.Text.Replace("'", "''") + "'";
                            }
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MTaxClass ='" + TaxClassCmb.Text.Replace("'", "''") + "'";
                            }
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Mode Of Item", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MModeOfItem ='" + Modeofitemcmb.Text.Replace("'", "''") + "'";
                            }
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MModeOfItem ='" + Modeofitemcmb.Text.Replace("'", "''") + "'";
                            }
                        }

                        if (Operators.CompareString(ConditionCmb.Text, "By Section", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MSection ='" + SectionCmb.Text.Replace("'", "''") + "'";
                            }
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MSection ='" + SectionCmb.Text.Replace("'", "''") + "'";
                            }
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Pricelist", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MPriceList ='" + PriceListCmb.Text.Replace("'", "''") + "'";
                            }
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
                            {
                                TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MPriceList ='" + PriceListCmb.Text.Replace("'", "''") + "'";
                            }
                        }
                    }

                    if (allbranchcheck.Checked)
                    {
                        TransactionsTBLBindingSource.RemoveFilter();
                        if (Operators.CompareString(ConditionCmb.Text, "Default Report", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0) TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'";
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Mode Of Payment", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0) TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MMop ='" + MOPCmb.Text.Replace("'", "''") + "'";
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Party", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0) TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MParty ='" + PartyCombo.Text.Replace("'", "''") + "'";
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Employee", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0) TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MEmployee ='" + EmployeeCmb.Text.Replace("'", "''") + "'";
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By User", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0) TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MUser ='" + UserCmb.Text.Replace("'", "''") + "'";
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Voucher Status", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0) TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MProcessStatus ='" + StatusCmb.Text.Replace("'", "''") + "'";
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Item", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0) TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MItemCode ='" + ItemCombo.Text.Replace("'", "''") + "'";
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Category", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0) TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MCategory ='" + CategoryCmb.Text.Replace("'", "''") + "'";
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Manufacturer", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0) TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MManufacturer ='" + ManufactCmb.Text.Replace("'", "''") + "'";
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Tax Class", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0) TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MTaxClass ='" + TaxClassCmb.Text.Replace("'", "''") + "'";
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Mode Of Item", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0) TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MModeOfItem ='" + Modeofitemcmb.Text.Replace("'", "''") + "'";
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Section", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0) TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MSection ='" + SectionCmb.Text.Replace("'", "''") + "'";
                        }
                        if (Operators.CompareString(ConditionCmb.Text, "By Pricelist", false) == 0)
                        {
                            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) != 0) TransactionsTBLBindingSource.Filter = "MVoucherName = '" + VoucherCmb.Text + "'and MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MPriceList ='" + PriceListCmb.Text.Replace("'", "''") + "'";
                        }
                    }

                }
                TransactionsTBLDataGridView.Visible = true;
                ReportViewer1.Visible = false;
                TransactionsTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill;
                pvtittle.Visible = true;
                Panel12.Visible = true;
                Panel9.Visible = true;
                Panel6.Visible = true;
                logopnl.Visible = false;
                pvdatebetween.Visible = true;
                pvrptgenat.Visible = true;
                string qty = Conversions.ToString(0);
                int loopTo22 = TransactionsTBLDataGridView.RowCount - 1;
                int q;
                for (q = 0; q <= loopTo22; q++) qty = Conversions.ToString(Operators.AddObject(qty, TransactionsTBLDataGridView.Rows[q].Cells[27].Value));
                qtytxt.Text = qty;
                string Str2 = Conversions.ToString(0);
                int loopTo23 = TransactionsTBLDataGridView.RowCount - 1;
                int sg;
                for (sg = 0; sg <= loopTo23; sg++) Str2 = Conversions.ToString(Operators.AddObject(Str2, TransactionsTBLDataGridView.Rows[sg].Cells[35].Value));
                sgst.Text = Str2;
                string Str3 = Conversions.ToString(0);
                int loopTo24 = TransactionsTBLDataGridView.RowCount - 1;
                int cg;
                for (cg = 0; cg <= loopTo24; cg++) Str3 = Conversions.ToString(Operators.AddObject(Str3, TransactionsTBLDataGridView.Rows[cg].Cells[37].Value));
                cgst.Text = Str3;
                string Str4 = Conversions.ToString(0);
                int loopTo25 = TransactionsTBLDataGridView.RowCount - 1;
                int ig;
                for (ig = 0; ig <= loopTo25; ig++) Str4 = Conversions.ToString(Operators.AddObject(Str4, TransactionsTBLDataGridView.Rows[ig].Cells[39].Value));
                igsttxt.Text = Str4;
                string Str5 = Conversions.ToString(0);
                int loopTo26 = TransactionsTBLDataGridView.RowCount - 1;
                int ce;
                for (ce = 0; ce <= loopTo26; ce++) Str5 = Conversions.ToString(Operators.AddObject(Str5, TransactionsTBLDataGridView.Rows[ce].Cells[41].Value));
                cesstxt.Text = Str5;
                string tto = Conversions.ToString(0);
                int loopTo27 = TransactionsTBLDataGridView.RowCount - 1;
                int tt;
                for (tt = 0; tt <= loopTo27; tt++) tto = Conversions.ToString(Operators.AddObject(tto, TransactionsTBLDataGridView.Rows[tt].Cells[42].Value));
                grandtotaltxt.Text = tto;
                string stm = Conversions.ToString(0);
                int loopTo28 = TransactionsTBLDataGridView.RowCount - 1;
                int s;
                for (s = 0; s <= loopTo28; s++) stm = Conversions.ToString(Operators.AddObject(stm, TransactionsTBLDataGridView.Rows[s].Cells[43].Value));
                discoundtxt.Text = stm;
                string sta = Conversions.ToString(0);
                int loopTo29 = TransactionsTBLDataGridView.RowCount - 1;
                int Inx1;
                for (Inx1 = 0; Inx1 <= loopTo29; Inx1++) sta = Conversions.ToString(Operators.AddObject(sta, TransactionsTBLDataGridView.Rows[Inx1].Cells[44].Value));
                taxabletxt.Text = sta;
                string tax = Conversions.ToString(0);
                int loopTo30 = TransactionsTBLDataGridView.RowCount - 1;
                int tx;
                for (tx = 0; tx <= loopTo30; tx++) tax = Conversions.ToString(Operators.AddObject(tax, TransactionsTBLDataGridView.Rows[tx].Cells[45].Value));
                taxtxt.Text = tax;
                string net = Conversions.ToString(0);
                int loopTo31 = TransactionsTBLDataGridView.RowCount - 1;
                int n;
                for (n = 0; n <= loopTo31; n++) net = Conversions.ToString(Operators.AddObject(net, TransactionsTBLDataGridView.Rows[n].Cells[46].Value));
                netamt.Text = net;
                string Str8 = Conversions.ToString(0);
                int loopTo32 = TransactionsTBLDataGridView.RowCount - 1;
                for (int its1 = 0; its1 <= loopTo32; its1++)
                    Str8 = Conversions.ToString(Operators.AddObject(Str8, TransactionsTBLDataGridView.Rows[its1].Cells[53].Value));
                nontaxabletxt.Text = Str8;
                totalgst.Text = Conversions.ToString(Conversion.Val(sgst.Text) + Conversion.Val(cgst.Text) + Conversion.Val(igsttxt.Text) + Conversion.Val(cesstxt.Text));
                var FmtTot = MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                grandtotaltxt.Text = string.Format("{0:"+ FmtTot + "}", Conversions.ToDouble(grandtotaltxt.Text));
                grandtotaltxt.Text = grandtotaltxt.Text.Replace(",", string.Empty);
                discoundtxt.Text = string.Format("{0:" + FmtTot + "}", Conversions.ToDouble(discoundtxt.Text));
                discoundtxt.Text = discoundtxt.Text.Replace(",", string.Empty);
                taxabletxt.Text = string.Format("{0:" + FmtTot + "}", Conversions.ToDouble(taxabletxt.Text));
                taxabletxt.Text = taxabletxt.Text.Replace(",", string.Empty);
                
                nontaxabletxt.Text = string.Format("{0:"+ FmtTot + "}", Conversions.ToDouble(nontaxabletxt.Text));
                nontaxabletxt.Text = nontaxabletxt.Text.Replace(",", string.Empty);

                taxtxt.Text = string.Format("{0:" + FmtTot + "}", Conversions.ToDouble(taxtxt.Text));
                taxtxt.Text = taxtxt.Text.Replace(",", string.Empty);
                netamt.Text = string.Format("{0:" + FmtTot + "}", Conversions.ToDouble(netamt.Text));
                netamt.Text = netamt.Text.Replace(",", string.Empty);
                sgst.Text = string.Format("{0:" + FmtTot + "}", Conversions.ToDouble(sgst.Text));
                sgst.Text = sgst.Text.Replace(",", string.Empty);
                cgst.Text = string.Format("{0:" + FmtTot + "}", Conversions.ToDouble(cgst.Text));
                cgst.Text = cgst.Text.Replace(",", string.Empty);
                igsttxt.Text = string.Format("{0:" + FmtTot + "}", Conversions.ToDouble(igsttxt.Text));
                igsttxt.Text = igsttxt.Text.Replace(",", string.Empty);
                cesstxt.Text = string.Format("{0:" + FmtTot + "}", Conversions.ToDouble(cesstxt.Text));
                cesstxt.Text = cesstxt.Text.Replace(",", string.Empty);
                totalgst.Text = string.Format("{0:" + FmtTot + "}", Conversions.ToDouble(totalgst.Text));
                totalgst.Text = totalgst.Text.Replace(",", string.Empty);
                qtytxt.Text = string.Format("{0:" + FmtTot + "}", Conversions.ToDouble(qtytxt.Text));
                qtytxt.Text = qtytxt.Text.Replace(",", string.Empty);
                if (Operators.ConditionalCompareObjectEqual(CLTraItmRptDataGridView.CurrentRow.Cells[56].Value, "Show", false)) StockBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                ColumnsBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                Cursor = Cursors.Default;
            }
        }

	}

}
