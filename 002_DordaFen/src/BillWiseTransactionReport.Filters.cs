/*
 * Runs a bill-wise transaction report form. A condition combo decides which filter control is
 * shown. The generate handler checks the user's view permission, loads the voucher rows for the
 * date range, narrows them with a BindingSource filter built from the on-screen choices, and sums
 * grid columns into summary text boxes. Each table adapter is pointed at the connection string in
 * Form1's DTConText just before it fills, so every read and write here goes to one database. The
 * totals are summed from the grid after filtering, so they cover only the rows left visible, and
 * they are formatted with the decimal pattern held on the main MDI window.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using System.IO;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.Win32;
using Microsoft.VisualBasic.PowerPacks;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class BillWiseTransactionReport : Form
    {
        /// <summary>
        /// Deletes the report layout named in pvtemplatescmb from the Templates\Reports\MainBill
        /// folder under the program directory, then confirms and closes the form. Any exception is
        /// swallowed by the catch, so on failure the form simply stays open with no message.
        /// </summary>
        private void DeleteTemplateToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // ClearProjectError resets the Visual Basic Err state before the try, so the
            // SetProjectError in the catch starts from a clean state.
            ProjectData.ClearProjectError();
            try
            {
                // The combo text is used as the file name as it stands. For example, a template
                // named Summary gives <program folder>\Templates\Reports\MainBill\Summary.rdlc.
                string sourcePath = DordaFen.My.MyProject.Application.Info.DirectoryPath + @"\Templates\Reports\MainBill\" + pvtemplatescmb.Text + ".rdlc";
                string filePath = sourcePath;
                File.Delete(filePath);
                Interaction.MsgBox("Successfully Deleted.", MsgBoxStyle.OkOnly, null);
                this.Close();
            }
            catch (Exception exception1)
            {
                ProjectData.SetProjectError(exception1);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Shows the filter control that matches the chosen condition and hides the others. Button3
        /// stays visible for the single-condition choices, and Panel11 holds the consolidated
        /// filters. The checks are separate ifs, but each compares against a different exact text,
        /// so at most one branch runs. Text outside these six choices leaves the controls as they
        /// were.
        /// </summary>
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
            // The ledger list is refilled from the database each time this choice is made, then
            // narrowed by ledger type. Purchase-side vouchers list suppliers and sales-side
            // vouchers list customers. For any other voucher, such as Stock Transfer, neither
            // check matches, and the previous filter and heading stay in place.
            if (Operators.CompareString(this.ConditionCmb.Text, "By Party", false) == 0)
            {
                this.LedgerHeadTblTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                this.LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                // The single | evaluates every comparison without short-circuiting. The outcome is
                // the same as with ||, only all five tests always run.
                if (Operators.CompareString(this.VoucherCmb.Text, "Purchase", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Receipt Note", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Purchase Return", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Purchase Order", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Local Purchase", false) == 0)
                {
                    this.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'";
                    this.ContTitHead.Text = "Supplier";
                }
                if (Operators.CompareString(this.VoucherCmb.Text, "Sales", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Job Card", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Sales Return", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Delivery Note", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Sales Order", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Quotation", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Cash Memo", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Service Register", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "POS", false) == 0)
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
            // Employees come from the same LedgerHeadTbl as parties and are told apart only by
            // LedLedgerType. This filter therefore replaces any supplier or customer filter on the
            // shared binding source.
            if (Operators.CompareString(this.ConditionCmb.Text, "By Employee", false) == 0)
            {
                this.LedgerHeadTblTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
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
            // Users come from the separate UserAcc2 table, so no ledger-type filter is needed
            // here.
            if (Operators.CompareString(this.ConditionCmb.Text, "By User", false) == 0)
            {
                this.UserAcc2TableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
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
            // Consolidated Filters loads every list the combined panel needs at once: parties,
            // employees, users and items. Parties use LedgerHeadTblBindingSource and employees use
            // LedgerHeadTblBindingSource1, so the two filters can both hold over the same
            // LedgerHeadTbl at the same time.
            if (Operators.CompareString(this.ConditionCmb.Text, "Consolidated Filters", false) == 0)
            {
                this.LedgerHeadTblTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                this.LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                if (Operators.CompareString(this.VoucherCmb.Text, "Purchase", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Receipt Note", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Purchase Return", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Purchase Order", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Local Purchase", false) == 0)
                {
                    this.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'";
                    this.ContTitHead.Text = "Supplier";
                }
                if (Operators.CompareString(this.VoucherCmb.Text, "Sales", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Job Card", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Sales Return", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Delivery Note", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Sales Order", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Quotation", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Cash Memo", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "Service Register", false) == 0 | Operators.CompareString(this.VoucherCmb.Text, "POS", false) == 0)
                {
                    this.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'";
                    this.ContTitHead.Text = "Customer";
                }
                // LedgerHeadTbl is filled a second time here. The filters set above stay in place
                // because each BindingSource keeps its Filter while the underlying table is
                // refilled.
                this.LedgerHeadTblTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                this.LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                this.LedgerHeadTblBindingSource1.Filter = "LedLedgerType = 'Employee'";
                this.UserAcc2TableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                this.UserAcc2TableAdapter.Fill(this.DordaFenDBDataSet.UserAcc2);
                this.ItemHeadTblTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                this.ItemHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.ItemHeadTbl);
                // The consolidated inputs are cleared so an earlier choice does not carry over. An
                // empty combo turns its test in the generate filter into a Like '%' pattern.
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

        /// <summary>
        /// Generates the bill-wise report in the grid. It looks up the user's view permission for
        /// this voucher report, then rejects a stock transfer within one branch. Next it stores the
        /// report title row and loads and filters the transactions. Finally it sums and formats the
        /// totals before handing off to ColumnsBtn_Click.
        /// </summary>
        private void Button111_Click(object sender, EventArgs e)
        {
            // pvtittle is set before the permission query because its text is the PVoucher key
            // looked up in UsrPrmiss. For example, the Sales voucher looks up Sales Report.
            pvtittle.Text = this.VoucherCmb.Text + " Report";
            pvtittle.Visible = true;
            this.con21.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            if (this.con21.State == ConnectionState.Open)
                this.con21.Close();
            this.con21.Open();
            // A new command is created on each click, so the two AddWithValue parameters never
            // pile up on a command that already holds them from an earlier run.
            this.cmd21 = this.con21.CreateCommand();
            this.cmd21.CommandType = System.Data.CommandType.Text;
            this.cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = @PVoucher";
            // The user name from the main window and the report name travel as parameters, so
            // their text never becomes part of the SQL.
            this.cmd21.Parameters.AddWithValue("@PerUserName", DordaFen.My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            this.cmd21.Parameters.AddWithValue("@PVoucher", pvtittle.Text);
            this.cmd21.ExecuteNonQuery();
            SqlDataReader reader = this.cmd21.ExecuteReader();
            // Only the first row's PView is read. With no matching row, ViewTxt keeps its previous
            // text, and only the exact value Block stops the report.
            if (reader.Read())
            {
                this.ViewTxt.Text = reader[0].ToString();
            }
            this.con21.Close();
            if (Operators.CompareString(this.ViewTxt.Text, "Block", false) == 0)
                Interaction.MsgBox("User permission denied.", MsgBoxStyle.OkOnly, null);
            else
            {
                this.TransactionSingleTBLDataGridView.Visible = true;
                this.ReportViewer1.Visible = false;
                this.TransactionSingleTBLDataGridView.Dock = DockStyle.Fill;
                this.Panel12.Visible = true;
                this.Panel3.Visible = false;
                this.Panel9.Visible = true;
                // A stock transfer needs different source and destination branches, so ComboBox1
                // is compared with ComboBox4 by exact text. The single & evaluates both
                // comparisons.
                if (Operators.CompareString(this.VoucherCmb.Text, "Stock Transfer", false) == 0 & Operators.CompareString(this.ComboBox1.Text, this.ComboBox4.Text, false) == 0)
                {
                    Interaction.MsgBox("Error : Same Branch and destination Branch.", MsgBoxStyle.OkOnly, null);
                }
                else
                {
                    this.Cursor = Cursors.WaitCursor;
                    // Both pickers take the current time so that their formatted Text values,
                    // joined with a space, make up the generated-at line below.
                    this.generatedatpicker.Value = DateAndTime.Now;
                    this.reportgeneratedtime.Value = DateAndTime.Now;
                    pvtittle.Text = this.VoucherCmb.Text + " Report";
                    this.Text = this.VoucherCmb.Text + " Report Bill Wise";
                    pvdatebetween.Text = "Date Between : " + this.DateTimePicker1.Text + " To " + this.DateTimePicker2.Text;
                    pvrptgenat.Text = "Report Generated At : " + this.generatedatpicker.Text + " " + this.reportgeneratedtime.Text;
                    this.ReportTittleTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                    this.ReportTittleTableAdapter.Fill(this.DordaFenDBDataSet.ReportTittle);
                    // The ReportTittle rows are narrowed to the selected branch. The title, date
                    // range and generated-at text go into cells 2, 3 and 4 of the current row.
                    // Validate and EndEdit commit those edits to the DataSet before Update writes
                    // them to the database.
                    this.ReportTittleBindingSource.Filter = "RptBranch = '" + this.ComboBox1.Text.Replace("'", "''") + "'";
                    this.ReportTittleDataGridView.CurrentRow.Cells[2].Value = pvtittle.Text;
                    this.ReportTittleDataGridView.CurrentRow.Cells[3].Value = pvdatebetween.Text;
                    this.ReportTittleDataGridView.CurrentRow.Cells[4].Value = pvrptgenat.Text;
                    this.Validate();
                    this.ReportTittleBindingSource.EndEdit();
                    this.ReportTittleTableAdapter.Update(this.DordaFenDBDataSet);
                    this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                    // The adapter query already limits rows to this voucher and to the range
                    // between the two pickers. The BindingSource filter below then narrows them
                    // further by the on-screen choices.
                    this.TransactionSingleTBLTableAdapter.FillByMSVoucherNameDateRange(this.DordaFenDBDataSet.TransactionSingleTBL, this.VoucherCmb.Text, Conversions.ToString(this.DateTimePicker1.Value), Conversions.ToString(this.DateTimePicker2.Value));
                    this.CompanyTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                    this.CompanyTBLTableAdapter.Fill(this.DordaFenDBDataSet.CompanyTBL);
                    // The company rows are narrowed to ComboBox1's branch even when all branches
                    // are reported, so the company and title rows always come from one branch.
                    this.CompanyTBLBindingSource.Filter = "ComBranch = '" + this.ComboBox1.Text.Replace("'", "''") + "'";
                    this.ReportTittleBindingSource.Filter = "RptBranch = '" + this.ComboBox1.Text.Replace("'", "''") + "'";
                    // Four filter strings cover two switches. With allbranchcheck cleared, the
                    // filter adds MSBranch equal to ComboBox1. With StatusCombo non-empty, it adds
                    // an exact MSProcessStatus match. Single quotes in every value are doubled, so
                    // a name like O'Neil stays inside its quoted literal.
                    if (!this.allbranchcheck.Checked)
                        if (Operators.CompareString(this.StatusCombo.Text, "", false) == 0)
                            this.TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + this.DateTimePicker1.Text + "'and MSDate <='" + this.DateTimePicker2.Text + "'and MSVoucherName ='" + this.VoucherCmb.Text.Replace("'", "''") + "'and MSBranch ='" + this.ComboBox1.Text.Replace("'", "''") + "'and MSModeOfPayment Like '%" + this.ComboBox5.Text.Replace("'", "''") + "'and MSUser Like '%" + this.ComboBox3.Text.Replace("'", "''") + "'and MSParyt Like '%" + this.PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + this.EmployeeConsoleCmb.Text.Replace("'", "''") + "%'";
                        else
                        {
                            // Like '%x' matches values that end in the text, while MSEmployee
                            // alone has % on both sides and matches the text anywhere. For
                            // example, with ComboBox5 set to Cash the mode test becomes
                            // MSModeOfPayment Like '%Cash'.
                            this.TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + this.DateTimePicker1.Text + "'and MSDate <='" + this.DateTimePicker2.Text + "'and MSVoucherName ='" + this.VoucherCmb.Text.Replace("'", "''") + "'and MSBranch ='" + this.ComboBox1.Text.Replace("'", "''") + "'and MSModeOfPayment Like '%" + this.ComboBox5.Text.Replace("'", "''") + "'and MSProcessStatus ='" + this.StatusCombo.Text.Replace("'", "''") + "'and MSUser Like '%" + this.ComboBox3.Text.Replace("'", "''") + "'and MSParyt Like '%" + this.PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + this.EmployeeConsoleCmb.Text.Replace("'", "''") + "%'";
                        }
                    // The all-branch versions are the same strings with the MSBranch test left
                    // out, so rows from every branch pass.
                    if (this.allbranchcheck.Checked)
                        if (Operators.CompareString(this.StatusCombo.Text, "", false) == 0)
                            this.TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + this.DateTimePicker1.Text + "'and MSDate <='" + this.DateTimePicker2.Text + "'and MSVoucherName ='" + this.VoucherCmb.Text.Replace("'", "''") + "'and MSModeOfPayment Like '%" + this.ComboBox5.Text.Replace("'", "''") + "'and MSUser Like '%" + this.ComboBox3.Text.Replace("'", "''") + "'and MSParyt Like '%" + this.PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + this.EmployeeConsoleCmb.Text.Replace("'", "''") + "%'";
                        else
                        {
                            this.TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + this.DateTimePicker1.Text + "'and MSDate <='" + this.DateTimePicker2.Text + "'and MSVoucherName ='" + this.VoucherCmb.Text.Replace("'", "''") + "'and MSModeOfPayment Like '%" + this.ComboBox5.Text.Replace("'", "''") + "'and MSProcessStatus ='" + this.StatusCombo.Text.Replace("'", "''") + "'and MSUser Like '%" + this.ComboBox3.Text.Replace("'", "''") + "'and MSParyt Like '%" + this.PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + this.EmployeeConsoleCmb.Text.Replace("'", "''") + "%'";
                        }
                    this.TransactionSingleTBLDataGridView.Visible = true;
                    this.ReportViewer1.Visible = false;
                    this.TransactionSingleTBLDataGridView.Dock = DockStyle.Fill;
                    this.Panel9.Visible = true;
                    this.Panel6.Visible = true;
                    this.logopnl.Visible = false;
                    pvdatebetween.Visible = true;
                    pvrptgenat.Visible = true;
                    this.Panel3.Visible = false;
                    this.Panel12.Visible = true;
                    // Each total starts as the string 0 and adds one grid column over the rows
                    // left after filtering. Operators.AddObject adds numerically when one side is
                    // a string and the other a number, so 0 plus 12.5 gives 12.5, and adding 7.5
                    // gives 20. With no rows, RowCount - 1 is -1, the loop body never runs and the
                    // total stays 0.
                    string grandTotalSum = Conversions.ToString(0);
                    int grandTotalLast = checked(this.TransactionSingleTBLDataGridView.RowCount - 1);
                    for (int index = 0; index <= grandTotalLast; index = checked(index + 1))
                        grandTotalSum = Conversions.ToString(Operators.AddObject(grandTotalSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[13].Value));
                    this.grandtotaltxt.Text = grandTotalSum;

                    // These sums address cells by position, so changing the grid's column order
                    // moves each total onto a different column. The grand total reads column 13
                    // and discount reads column 14.
                    string discountSum = Conversions.ToString(0);
                    int discountLast = checked(this.TransactionSingleTBLDataGridView.RowCount - 1);
                    for (int index = 0; index <= discountLast; index = checked(index + 1))
                        discountSum = Conversions.ToString(Operators.AddObject(discountSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[14].Value));
                    this.discoundtxt.Text = discountSum;

                    // Taxable, non-taxable and tax come from columns 15, 16 and 17, right after
                    // discount.
                    string taxableSum = Conversions.ToString(0);
                    int taxableLast = checked(this.TransactionSingleTBLDataGridView.RowCount - 1);
                    for (int index = 0; index <= taxableLast; index = checked(index + 1))
                        taxableSum = Conversions.ToString(Operators.AddObject(taxableSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[15].Value));
                    this.taxabletxt.Text = taxableSum;

                    string nonTaxableSum = Conversions.ToString(0);
                    int nonTaxableLast = checked(this.TransactionSingleTBLDataGridView.RowCount - 1);
                    for (int index = 0; index <= nonTaxableLast; index = checked(index + 1))
                        nonTaxableSum = Conversions.ToString(Operators.AddObject(nonTaxableSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[16].Value));
                    this.nontaxabletxt.Text = nonTaxableSum;

                    string taxSum = Conversions.ToString(0);
                    int taxLast = checked(this.TransactionSingleTBLDataGridView.RowCount - 1);
                    for (int index = 0; index <= taxLast; index = checked(index + 1))
                        taxSum = Conversions.ToString(Operators.AddObject(taxSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[17].Value));
                    this.taxtxt.Text = taxSum;

                    string netSum = Conversions.ToString(0);
                    int netLast = checked(this.TransactionSingleTBLDataGridView.RowCount - 1);
                    for (int index = 0; index <= netLast; index = checked(index + 1))
                        netSum = Conversions.ToString(Operators.AddObject(netSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[18].Value));
                    this.netamt.Text = netSum;

                    // Cash, bank and credit come from columns 21, 23 and 25, and the extra account
                    // from column 28. The columns between them are not summed.
                    string cashSum = Conversions.ToString(0);
                    int cashLast = checked(this.TransactionSingleTBLDataGridView.RowCount - 1);
                    for (int index = 0; index <= cashLast; index = checked(index + 1))
                        cashSum = Conversions.ToString(Operators.AddObject(cashSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[21].Value));
                    this.cashamt.Text = cashSum;

                    string bankSum = Conversions.ToString(0);
                    int bankLast = checked(this.TransactionSingleTBLDataGridView.RowCount - 1);
                    for (int index = 0; index <= bankLast; index = checked(index + 1))
                        bankSum = Conversions.ToString(Operators.AddObject(bankSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[23].Value));
                    this.bankamt.Text = bankSum;

                    string creditSum = Conversions.ToString(0);
                    int creditLast = checked(this.TransactionSingleTBLDataGridView.RowCount - 1);
                    for (int index = 0; index <= creditLast; index = checked(index + 1))
                        creditSum = Conversions.ToString(Operators.AddObject(creditSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[25].Value));
                    this.creditamt.Text = creditSum;

                    string extraAccountSum = Conversions.ToString(0);
                    int extraAccountLast = checked(this.TransactionSingleTBLDataGridView.RowCount - 1);
                    for (int index = 0; index <= extraAccountLast; index = checked(index + 1))
                        extraAccountSum = Conversions.ToString(Operators.AddObject(extraAccountSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[28].Value));
                    this.extraaccamt.Text = extraAccountSum;

                    // The tax parts come from columns 32 to 35. All four of these sums are also
                    // added into totalgst below.
                    string sgstSum = Conversions.ToString(0);
                    int sgstLast = checked(this.TransactionSingleTBLDataGridView.RowCount - 1);
                    for (int index = 0; index <= sgstLast; index = checked(index + 1))
                        sgstSum = Conversions.ToString(Operators.AddObject(sgstSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[32].Value));
                    this.sgst.Text = sgstSum;

                    string cgstSum = Conversions.ToString(0);
                    int cgstLast = checked(this.TransactionSingleTBLDataGridView.RowCount - 1);
                    for (int index = 0; index <= cgstLast; index = checked(index + 1))
                        cgstSum = Conversions.ToString(Operators.AddObject(cgstSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[33].Value));
                    this.cgst.Text = cgstSum;

                    string igstSum = Conversions.ToString(0);
                    int igstLast = checked(this.TransactionSingleTBLDataGridView.RowCount - 1);
                    for (int index = 0; index <= igstLast; index = checked(index + 1))
                        igstSum = Conversions.ToString(Operators.AddObject(igstSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[34].Value));
                    this.igsttxt.Text = igstSum;

                    string cessSum = Conversions.ToString(0);
                    int cessLast = checked(this.TransactionSingleTBLDataGridView.RowCount - 1);
                    for (int index = 0; index <= cessLast; index = checked(index + 1))
                        cessSum = Conversions.ToString(Operators.AddObject(cessSum, this.TransactionSingleTBLDataGridView.Rows[index].Cells[35].Value));
                    this.cesstxt.Text = cessSum;

                    // totalgst adds the four unformatted tax sums with Conversion.Val, which reads
                    // the leading number in each text. It runs before the formatting below, so no
                    // group separators reach Val.
                    this.totalgst.Text = Conversions.ToString(Conversion.Val(this.sgst.Text) + Conversion.Val(this.cgst.Text) + Conversion.Val(this.igsttxt.Text) + Conversion.Val(this.cesstxt.Text));

                    // DesVal wraps the main window's decimal format, such as n2, into a composite
                    // format like {0:n2}. The n formats insert group separators, so each total is
                    // formatted and then has its commas removed. For example, 1234.5 with n2
                    // becomes 1,234.50 and then 1234.50 where the current culture groups digits
                    // with commas.
                    var DesVal = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                    this.grandtotaltxt.Text = string.Format(DesVal, Conversions.ToDouble(this.grandtotaltxt.Text));
                    this.grandtotaltxt.Text = this.grandtotaltxt.Text.Replace(",", string.Empty);
                    this.discoundtxt.Text = string.Format(DesVal, Conversions.ToDouble(this.discoundtxt.Text));
                    this.discoundtxt.Text = this.discoundtxt.Text.Replace(",", string.Empty);
                    this.taxabletxt.Text = string.Format(DesVal, Conversions.ToDouble(this.taxabletxt.Text));
                    this.taxabletxt.Text = this.taxabletxt.Text.Replace(",", string.Empty);
                    this.nontaxabletxt.Text = string.Format(DesVal, Conversions.ToDouble(this.nontaxabletxt.Text));
                    this.nontaxabletxt.Text = this.nontaxabletxt.Text.Replace(",", string.Empty);
                    this.taxtxt.Text = string.Format(DesVal, Conversions.ToDouble(this.taxtxt.Text));
                    this.taxtxt.Text = this.taxtxt.Text.Replace(",", string.Empty);
                    this.netamt.Text = string.Format(DesVal, Conversions.ToDouble(this.netamt.Text));
                    this.netamt.Text = this.netamt.Text.Replace(",", string.Empty);
                    this.cashamt.Text = string.Format(DesVal, Conversions.ToDouble(this.cashamt.Text));
                    this.cashamt.Text = this.cashamt.Text.Replace(",", string.Empty);
                    this.bankamt.Text = string.Format(DesVal, Conversions.ToDouble(this.bankamt.Text));
                    this.bankamt.Text = this.bankamt.Text.Replace(",", string.Empty);
                    this.creditamt.Text = string.Format(DesVal, Conversions.ToDouble(this.creditamt.Text));
                    this.creditamt.Text = this.creditamt.Text.Replace(",", string.Empty);
                    this.extraaccamt.Text = string.Format(DesVal, Conversions.ToDouble(this.extraaccamt.Text));
                    this.extraaccamt.Text = this.extraaccamt.Text.Replace(",", string.Empty);
                    this.sgst.Text = string.Format(DesVal, Conversions.ToDouble(this.sgst.Text));
                    this.sgst.Text = this.sgst.Text.Replace(",", string.Empty);
                    this.cgst.Text = string.Format(DesVal, Conversions.ToDouble(this.cgst.Text));
                    this.cgst.Text = this.cgst.Text.Replace(",", string.Empty);
                    this.igsttxt.Text = string.Format(DesVal, Conversions.ToDouble(this.igsttxt.Text));
                    this.igsttxt.Text = this.igsttxt.Text.Replace(",", string.Empty);
                    this.cesstxt.Text = string.Format(DesVal, Conversions.ToDouble(this.cesstxt.Text));
                    this.cesstxt.Text = this.cesstxt.Text.Replace(",", string.Empty);
                    this.totalgst.Text = string.Format(DesVal, Conversions.ToDouble(this.totalgst.Text));
                    this.totalgst.Text = this.totalgst.Text.Replace(",", string.Empty);

                    // ColumnsBtn_Click receives this click's sender and arguments. The wait cursor
                    // set before the heavy work is restored only after that call returns.
                    this.ColumnsBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                    this.Cursor = Cursors.Default;
                }
            }
        }

        /// <summary>
        /// Hiding the branch combo matches the generate filter, which drops the MSBranch test when
        /// this box is checked. ComboBox1 still supplies the branch for the company and
        /// report-title rows.
        /// </summary>
        private void allbranchcheck_CheckedChanged(object sender, EventArgs e)
        {
            if (this.allbranchcheck.Checked)
                this.ComboBox1.Visible = false;
            else
            {
                this.ComboBox1.Visible = true;
            }
        }

        /// <summary>
        /// Runs the same voucher and date-range query with the values typed into the toolbar text
        /// boxes, passed as plain strings. Any exception is shown in a message box instead of being
        /// raised.
        /// </summary>
        private void FillByMSVoucherNameDateRangeToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                this.TransactionSingleTBLTableAdapter.FillByMSVoucherNameDateRange(this.DordaFenDBDataSet.TransactionSingleTBL, this.MSVoucherNameToolStripTextBox.Text, this.MSDateToolStripTextBox.Text, this.MSDate2ToolStripTextBox.Text);
            }
            catch (Exception exception1)
            {
                ProjectData.SetProjectError(exception1);
                Exception exception = exception1;
                int num = (int)MessageBox.Show(exception.Message, "", MessageBoxButtons.OK);
                ProjectData.ClearProjectError();
            }
        }

        private void Panel1_Paint(object sender, PaintEventArgs e)
        {
        }

        private void TransactionSingleTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }
    }
}
