namespace DordaFen
{
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.Data;
    using System.Data.SqlClient;
    using System.Runtime.CompilerServices;
    using System.Windows.Forms;

    public partial class ProfitBillWiseTransactionReport : Form
    {
        private void CopyTemplateToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.TemplateCopyFrm.TittleHead.Text = "Sales Profit Bill Wise Templates";
            My.MyProject.Forms.TemplateCopyFrm.PrecentName.Text = this.pvtemplatescmb.Text;
            My.MyProject.Forms.TemplateCopyFrm.ShowDialog();
            base.Close();
        }

        private void DeleteTemplateToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ProjectData.ClearProjectError();
            try
            {
                string directoryPath = My.MyProject.Application.Info.DirectoryPath;
                string fileName = directoryPath + @"\Templates\Reports\SaleProfitBill\" + this.pvtemplatescmb.Text + ".rdlc";
                System.IO.File.Delete(fileName);
                Interaction.MsgBox("Successfully Deleted.", MsgBoxStyle.OkOnly);
                base.Close();
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
            }
        }



        private void ConditionCmb_SelectedIndexChanged(object sender, EventArgs e)
        {
            if (Operators.CompareString(this.ConditionCmb.Text, "Default Report", false) == 0)
            {
                this.ContTitHead.Visible = false;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.Button3.Visible = true;
                this.Panel11.Visible = false;
            }
            if (Operators.CompareString(this.ConditionCmb.Text, "By Mode Of Payment", false) == 0)
            {
                this.ContTitHead.Text = "MOP";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = true;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.Panel11.Visible = false;
            }
            if (Operators.CompareString(this.ConditionCmb.Text, "By Party", false) == 0)
            {
                this.LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                if (((Operators.CompareString(this.VoucherCmb.Text, "Purchase", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Receipt Note", false) == 0)) | ((Operators.CompareString(this.VoucherCmb.Text, "Purchase Return", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Purchase Order", false) == 0)) | (Operators.CompareString(this.VoucherCmb.Text, "Local Purchase", false) == 0))
                {
                    this.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'";
                    this.ContTitHead.Text = "Supplier";
                }
                if ((((((Operators.CompareString(this.VoucherCmb.Text, "Sales", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Job Card", false) == 0)) | (Operators.CompareString(this.VoucherCmb.Text, "Sales Return", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Delivery Note", false) == 0)) | (((Operators.CompareString(this.VoucherCmb.Text, "Sales Order", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Quotation", false) == 0)) | (Operators.CompareString(this.VoucherCmb.Text, "Cash Memo", false) == 0))) | (Operators.CompareString(this.VoucherCmb.Text, "Service Register", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "POS", false) == 0)))
                {
                    this.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'";
                    this.ContTitHead.Text = "Customer";
                }
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = true;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.Panel11.Visible = false;
            }
            if (Operators.CompareString(this.ConditionCmb.Text, "By Employee", false) == 0)
            {
                this.LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                this.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Employee'";
                this.ContTitHead.Text = "Employee";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = true;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.Panel11.Visible = false;
            }
            if (Operators.CompareString(this.ConditionCmb.Text, "By User", false) == 0)
            {
                this.UserAcc2TableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.UserAcc2TableAdapter.Fill(this.DordaFenDBDataSet.UserAcc2);
                this.ContTitHead.Text = "User";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = true;
                this.StatusCmb.Visible = false;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.Panel11.Visible = false;
            }
            if (Operators.CompareString(this.ConditionCmb.Text, "By Voucher Status", false) == 0)
            {
                this.ContTitHead.Text = "Status";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = true;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.Panel11.Visible = false;
            }
            if (Operators.CompareString(this.ConditionCmb.Text, "Consolidated Filters", false) == 0)
            {
                this.LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                if (((Operators.CompareString(this.VoucherCmb.Text, "Purchase", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Receipt Note", false) == 0)) | ((Operators.CompareString(this.VoucherCmb.Text, "Purchase Return", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Purchase Order", false) == 0)) | (Operators.CompareString(this.VoucherCmb.Text, "Local Purchase", false) == 0))
                {
                    this.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'";
                    this.ContTitHead.Text = "Supplier";
                }
                if ((((((Operators.CompareString(this.VoucherCmb.Text, "Sales", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Job Card", false) == 0)) | (Operators.CompareString(this.VoucherCmb.Text, "Sales Return", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Delivery Note", false) == 0)) | (((Operators.CompareString(this.VoucherCmb.Text, "Sales Order", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Quotation", false) == 0)) | (Operators.CompareString(this.VoucherCmb.Text, "Cash Memo", false) == 0))) | (Operators.CompareString(this.VoucherCmb.Text, "Service Register", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "POS", false) == 0)))
                {
                    this.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'";
                    this.ContTitHead.Text = "Customer";
                }
                this.LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                this.LedgerHeadTblBindingSource1.Filter = "LedLedgerType = 'Employee'";
                this.UserAcc2TableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.UserAcc2TableAdapter.Fill(this.DordaFenDBDataSet.UserAcc2);
                this.ItemHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.ItemHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.ItemHeadTbl);
                this.ContTitHead.Text = "";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ContTitHead.Visible = false;
                this.Button3.Visible = false;
                this.Panel11.Visible = true;
                this.PartyCmb.Text = "";
                this.ComboBox5.Text = "";
                this.ComboBox3.Text = "";
                this.StatusCombo.Text = "";
                this.EmployeeConsoleCmb.Text = "";
            }
        }


        private void TableLayoutPanel1_Paint_1(object sender, PaintEventArgs e)
        {
        }


        private void Button111_Click(object sender, EventArgs e)
        {
            this.pvtittle.Text = this.VoucherCmb.Text + " Profit Analysis";
            this.pvtittle.Visible = true;
            this.con21.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            if (this.con21.State == ConnectionState.Open)
            {
                this.con21.Close();
            }
            this.con21.Open();
            this.cmd21 = this.con21.CreateCommand();
            this.cmd21.CommandType = CommandType.Text;
            this.cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Sales Profit Analysis'";
            this.cmd21.Parameters.AddWithValue("@PerUserName", My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            this.cmd21.ExecuteNonQuery();
            SqlDataReader reader = this.cmd21.ExecuteReader();
            if (reader.Read())
            {
                this.ViewTxt.Text = reader[0].ToString();
            }
            this.con21.Close();
            if (Operators.CompareString(this.ViewTxt.Text, "Block", false) == 0)
            {
                Interaction.MsgBox("User permission denied.", MsgBoxStyle.OkOnly);
            }
            else if ((Operators.CompareString(this.VoucherCmb.Text, "Stock Transfer", false) == 0) & (Operators.CompareString(this.ComboBox1.Text, this.ComboBox4.Text, false) == 0))
            {
                Interaction.MsgBox("Error : Same Branch and destination Branch.", MsgBoxStyle.OkOnly);
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                this.generatedatpicker.Value = DateTime.Now;
                this.reportgeneratedtime.Value = DateTime.Now;
                this.pvtittle.Text = this.VoucherCmb.Text + " Profit Analysis";
                this.Text = this.VoucherCmb.Text + " Report Bill Wise";
                this.pvdatebetween.Text = "Date Between : " + this.DateTimePicker1.Text + " To " + this.DateTimePicker2.Text;
                this.pvrptgenat.Text = "Report Generated At : " + this.generatedatpicker.Text + " " + this.reportgeneratedtime.Text;
                this.ReportTittleTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.ReportTittleTableAdapter.Fill(this.DordaFenDBDataSet.ReportTittle);
                this.ReportTittleBindingSource.Filter = "RptBranch = '" + this.ComboBox1.Text.Replace("'", "''") + "'";
                this.ReportTittleDataGridView.CurrentRow.Cells[2].Value = this.pvtittle.Text;
                this.ReportTittleDataGridView.CurrentRow.Cells[3].Value = this.pvdatebetween.Text;
                this.ReportTittleDataGridView.CurrentRow.Cells[4].Value = this.pvrptgenat.Text;
                this.Validate();
                this.ReportTittleBindingSource.EndEdit();
                this.ReportTittleTableAdapter.Update(this.DordaFenDBDataSet);
                this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.TransactionSingleTBLTableAdapter.FillByMSVoucherNameDateRange(this.DordaFenDBDataSet.TransactionSingleTBL, this.VoucherCmb.Text, Conversions.ToString(this.DateTimePicker1.Value), Conversions.ToString(this.DateTimePicker2.Value));
                this.CompanyTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.CompanyTBLTableAdapter.Fill(this.DordaFenDBDataSet.CompanyTBL);
                this.CompanyTBLBindingSource.Filter = "ComBranch = '" + this.ComboBox1.Text.Replace("'", "''") + "'";
                this.ReportTittleBindingSource.Filter = "RptBranch = '" + this.ComboBox1.Text.Replace("'", "''") + "'";
                if (!this.allbranchcheck.Checked)
                {
                    if (Operators.CompareString(this.StatusCombo.Text, "", false) == 0)
                    {
                        this.TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + this.DateTimePicker1.Text + "'and MSDate <='" + this.DateTimePicker2.Text + "'and MSVoucherName ='" + this.VoucherCmb.Text + "'and MSBranch ='" + this.ComboBox1.Text.Replace("'", "''") + "'and MSModeOfPayment Like '%" + this.ComboBox5.Text + "'and MSUser Like '%" + this.ComboBox3.Text + "'and MSParyt Like '%" + this.PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + this.EmployeeConsoleCmb.Text.Replace("'", "''") + "%'";
                    }
                    else
                    {
                        this.TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + this.DateTimePicker1.Text + "'and MSDate <='" + this.DateTimePicker2.Text + "'and MSVoucherName ='" + this.VoucherCmb.Text + "'and MSBranch ='" + this.ComboBox1.Text.Replace("'", "''") + "'and MSModeOfPayment Like '%" + this.ComboBox5.Text + "'and MSProcessStatus ='" + this.StatusCombo.Text + "'and MSUser Like '%" + this.ComboBox3.Text + "'and MSParyt Like '%" + this.PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + this.EmployeeConsoleCmb.Text.Replace("'", "''") + "%'";
                    }
                }
                if (this.allbranchcheck.Checked)
                {
                    if (Operators.CompareString(this.StatusCombo.Text, "", false) == 0)
                    {
                        this.TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + this.DateTimePicker1.Text + "'and MSDate <='" + this.DateTimePicker2.Text + "'and MSVoucherName ='" + this.VoucherCmb.Text + "'and MSModeOfPayment Like '%" + this.ComboBox5.Text + "'and MSUser Like '%" + this.ComboBox3.Text + "'and MSParyt Like '%" + this.PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + this.EmployeeConsoleCmb.Text.Replace("'", "''") + "%'";
                    }
                    else
                    {
                        this.TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + this.DateTimePicker1.Text + "'and MSDate <='" + this.DateTimePicker2.Text + "'and MSVoucherName ='" + this.VoucherCmb.Text + "'and MSModeOfPayment Like '%" + this.ComboBox5.Text + "'and MSProcessStatus ='" + this.StatusCombo.Text + "'and MSUser Like '%" + this.ComboBox3.Text + "'and MSParyt Like '%" + this.PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + this.EmployeeConsoleCmb.Text.Replace("'", "''") + "%'";
                    }
                }
                this.TransactionSingleTBLDataGridView.Visible = true;
                this.ReportViewer1.Visible = false;
                this.TransactionSingleTBLDataGridView.Dock = DockStyle.Fill;
                this.Panel12.Visible = true;
                this.Panel3.Visible = false;
                this.Panel9.Visible = true;
                this.Panel6.Visible = true;
                this.logopnl.Visible = false;
                this.pvdatebetween.Visible = true;
                this.pvrptgenat.Visible = true;
                string grandTotalSum = Conversions.ToString(0);
                int grandTotalLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                int index = 0;
                while (index <= grandTotalLast)
                {
                    grandTotalSum = Conversions.ToString(Operators.AddObject(grandTotalSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[13].Value));
                    index++;
                }
                this.grandtotaltxt.Text = grandTotalSum;
                string discountSum = Conversions.ToString(0);
                int discountLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                int discountRow = 0;
                while (discountRow <= discountLast)
                {
                    discountSum = Conversions.ToString(Operators.AddObject(discountSum, this.TransactionSingleTBLDataGridView.Rows[discountRow].Cells[14].Value));
                    discountRow++;
                }
                this.discoundtxt.Text = discountSum;
                string taxableSum = Conversions.ToString(0);
                int taxableLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                int taxableRow = 0;
                while (taxableRow <= taxableLast)
                {
                    taxableSum = Conversions.ToString(Operators.AddObject(taxableSum, this.TransactionSingleTBLDataGridView.Rows[taxableRow].Cells[15].Value));
                    taxableRow++;
                }
                this.taxabletxt.Text = taxableSum;
                string nonTaxableSum = Conversions.ToString(0);
                int nonTaxableLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                int nonTaxableRow = 0;
                while (nonTaxableRow <= nonTaxableLast)
                {
                    nonTaxableSum = Conversions.ToString(Operators.AddObject(nonTaxableSum, this.TransactionSingleTBLDataGridView.Rows[nonTaxableRow].Cells[16].Value));
                    nonTaxableRow++;
                }
                this.nontaxabletxt.Text = nonTaxableSum;
                string taxSum = Conversions.ToString(0);
                int taxLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                int taxRow = 0;
                while (taxRow <= taxLast)
                {
                    taxSum = Conversions.ToString(Operators.AddObject(taxSum, this.TransactionSingleTBLDataGridView.Rows[taxRow].Cells[17].Value));
                    taxRow++;
                }
                this.taxtxt.Text = taxSum;
                string netSum = Conversions.ToString(0);
                int netLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                int netRow = 0;
                while (netRow <= netLast)
                {
                    netSum = Conversions.ToString(Operators.AddObject(netSum, this.TransactionSingleTBLDataGridView.Rows[netRow].Cells[18].Value));
                    netRow++;
                }
                this.netamt.Text = netSum;
                string cashSum = Conversions.ToString(0);
                int cashLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                int cashRow = 0;
                while (cashRow <= cashLast)
                {
                    cashSum = Conversions.ToString(Operators.AddObject(cashSum, this.TransactionSingleTBLDataGridView.Rows[cashRow].Cells[21].Value));
                    cashRow++;
                }
                this.cashamt.Text = cashSum;
                string bankSum = Conversions.ToString(0);
                int bankLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                int bankRow = 0;
                while (bankRow <= bankLast)
                {
                    bankSum = Conversions.ToString(Operators.AddObject(bankSum, this.TransactionSingleTBLDataGridView.Rows[bankRow].Cells[23].Value));
                    bankRow++;
                }
                this.bankamt.Text = bankSum;
                string creditSum = Conversions.ToString(0);
                int creditLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                int creditRow = 0;
                while (creditRow <= creditLast)
                {
                    creditSum = Conversions.ToString(Operators.AddObject(creditSum, this.TransactionSingleTBLDataGridView.Rows[creditRow].Cells[25].Value));
                    creditRow++;
                }
                this.creditamt.Text = creditSum;
                string extraSum = Conversions.ToString(0);
                int extraLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                int extraRow = 0;
                while (extraRow <= extraLast)
                {
                    extraSum = Conversions.ToString(Operators.AddObject(extraSum, this.TransactionSingleTBLDataGridView.Rows[extraRow].Cells[28].Value));
                    extraRow++;
                }
                this.extraaccamt.Text = extraSum;
                string sgstSum = Conversions.ToString(0);
                int sgstLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                int sgstRow = 0;
                while (sgstRow <= sgstLast)
                {
                    sgstSum = Conversions.ToString(Operators.AddObject(sgstSum, this.TransactionSingleTBLDataGridView.Rows[sgstRow].Cells[32].Value));
                    sgstRow++;
                }
                this.sgst.Text = sgstSum;
                string cgstSum = Conversions.ToString(0);
                int cgstLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                int cgstRow = 0;
                while (cgstRow <= cgstLast)
                {
                    cgstSum = Conversions.ToString(Operators.AddObject(cgstSum, this.TransactionSingleTBLDataGridView.Rows[cgstRow].Cells[33].Value));
                    cgstRow++;
                }
                this.cgst.Text = cgstSum;
                string igstSum = Conversions.ToString(0);
                int igstLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                int igstRow = 0;
                while (igstRow <= igstLast)
                {
                    igstSum = Conversions.ToString(Operators.AddObject(igstSum, this.TransactionSingleTBLDataGridView.Rows[igstRow].Cells[34].Value));
                    igstRow++;
                }
                this.igsttxt.Text = igstSum;
                string cessSum = Conversions.ToString(0);
                int cessLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                int cessRow = 0;
                while (cessRow <= cessLast)
                {
                    cessSum = Conversions.ToString(Operators.AddObject(cessSum, this.TransactionSingleTBLDataGridView.Rows[cessRow].Cells[35].Value));
                    cessRow++;
                }
                this.cesstxt.Text = cessSum;
                string profitSum = Conversions.ToString(0);
                int profitLast = this.TransactionSingleTBLDataGridView.RowCount - 1;
                for (int i = 0; i <= profitLast; i++)
                {
                    profitSum = Conversions.ToString(Operators.AddObject(profitSum, this.TransactionSingleTBLDataGridView.Rows[i].Cells[40].Value));
                }
                this.ProfitLBL.Text = profitSum;
                this.totalgst.Text = Conversions.ToString(((Conversion.Val(this.sgst.Text) + Conversion.Val(this.cgst.Text)) + Conversion.Val(this.igsttxt.Text)) + Conversion.Val(this.cesstxt.Text));
                string amountFormat = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                this.grandtotaltxt.Text = string.Format(amountFormat, Conversions.ToDouble(this.grandtotaltxt.Text));
                this.grandtotaltxt.Text = this.grandtotaltxt.Text.Replace(",", string.Empty);
                this.discoundtxt.Text = string.Format(amountFormat, Conversions.ToDouble(this.discoundtxt.Text));
                this.discoundtxt.Text = this.discoundtxt.Text.Replace(",", string.Empty);
                this.taxabletxt.Text = string.Format(amountFormat, Conversions.ToDouble(this.taxabletxt.Text));
                this.taxabletxt.Text = this.taxabletxt.Text.Replace(",", string.Empty);
                this.nontaxabletxt.Text = string.Format(amountFormat, Conversions.ToDouble(this.nontaxabletxt.Text));
                this.nontaxabletxt.Text = this.nontaxabletxt.Text.Replace(",", string.Empty);
                this.taxtxt.Text = string.Format(amountFormat, Conversions.ToDouble(this.taxtxt.Text));
                this.taxtxt.Text = this.taxtxt.Text.Replace(",", string.Empty);
                this.netamt.Text = string.Format(amountFormat, Conversions.ToDouble(this.netamt.Text));
                this.netamt.Text = this.netamt.Text.Replace(",", string.Empty);
                this.cashamt.Text = string.Format(amountFormat, Conversions.ToDouble(this.cashamt.Text));
                this.cashamt.Text = this.cashamt.Text.Replace(",", string.Empty);
                this.bankamt.Text = string.Format(amountFormat, Conversions.ToDouble(this.bankamt.Text));
                this.bankamt.Text = this.bankamt.Text.Replace(",", string.Empty);
                this.creditamt.Text = string.Format(amountFormat, Conversions.ToDouble(this.creditamt.Text));
                this.creditamt.Text = this.creditamt.Text.Replace(",", string.Empty);
                this.extraaccamt.Text = string.Format(amountFormat, Conversions.ToDouble(this.extraaccamt.Text));
                this.extraaccamt.Text = this.extraaccamt.Text.Replace(",", string.Empty);
                this.sgst.Text = string.Format(amountFormat, Conversions.ToDouble(this.sgst.Text));
                this.sgst.Text = this.sgst.Text.Replace(",", string.Empty);
                this.cgst.Text = string.Format(amountFormat, Conversions.ToDouble(this.cgst.Text));
                this.cgst.Text = this.cgst.Text.Replace(",", string.Empty);
                this.igsttxt.Text = string.Format(amountFormat, Conversions.ToDouble(this.igsttxt.Text));
                this.igsttxt.Text = this.igsttxt.Text.Replace(",", string.Empty);
                this.cesstxt.Text = string.Format(amountFormat, Conversions.ToDouble(this.cesstxt.Text));
                this.cesstxt.Text = this.cesstxt.Text.Replace(",", string.Empty);
                this.totalgst.Text = string.Format(amountFormat, Conversions.ToDouble(this.totalgst.Text));
                this.totalgst.Text = this.totalgst.Text.Replace(",", string.Empty);
                this.ProfitLBL.Text = string.Format(amountFormat, Conversions.ToDouble(this.ProfitLBL.Text));
                this.ProfitLBL.Text = this.ProfitLBL.Text.Replace(",", string.Empty);
                this.ColumnsBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                this.Cursor = Cursors.Default;
            }
        }

        private void allbranchcheck_CheckedChanged(object sender, EventArgs e)
        {
            if (this.allbranchcheck.Checked)
            {
                this.ComboBox1.Visible = false;
            }
            else
            {
                this.ComboBox1.Visible = true;
            }
        }
    }
}
